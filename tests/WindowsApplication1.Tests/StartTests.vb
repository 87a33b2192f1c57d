''' <summary>
''' Checks Form1's starting state as soon as it is shown: the viewer sits directly on the form,
''' every named group box is visible, and the format, alignment and back-style lists hold their
''' items.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Form1OpensWithTheViewerItsGroupsAndFilledLists()
        Using form As Form1 = OpenForm()
            Assert.True(form.Visible)
            Assert.True(form.TiffViewer1.Visible)
            Assert.Same(form, form.TiffViewer1.Parent)
            For Each name As String In New String() {"Image File", "Zoom", "Rotate and Flip", "Change Color", "Resize", "Draw Text", "Print", "Clipboard/HBITMAP/PictureBox", "Alignment", "Border", "Color", "Mouse Position", "Resolution (dpi)", "Mouse Down to Get Pixel Color"}
                Assert.Contains(form.Controls.OfType(Of GroupBox)(), Function(g) g.Text = name AndAlso g.Visible)
            Next
            Assert.Equal({"BMP", "GIF", "PNG", "JPEG", "TIFF"}, form.cboFormat.Items.Cast(Of String)())
            Assert.Equal(0, form.cboFormat.SelectedIndex)
            Assert.Equal(9, form.cboAlign.Items.Count)
            Assert.Equal("Bottom Right", form.cboAlign.Items(8))
            ' The alignment and back-style selections start at the viewer's own values, so the
            ' lists match the viewer.
            Assert.Equal(form.TiffViewer1.Alignment, form.cboAlign.SelectedIndex)
            Assert.Equal({"Transparent", "Opaque"}, form.cboBackStyle.Items.Cast(Of String)())
            Assert.Equal(form.TiffViewer1.BackStyle, form.cboBackStyle.SelectedIndex)
        End Using
    End Sub

End Class
