Public Class StartTests

    <Fact>
    Public Sub Form1OpensWithTheViewerAndItsGroups()
        Using form As Form1 = OpenForm()
            Assert.True(form.Visible)
            Assert.True(form.TiffViewer1.Visible)
            Assert.Same(form, form.TiffViewer1.Parent)
            For Each name As String In New String() {"Image File", "Zoom", "Rotate and Flip", "Change Color", "Resize", "Draw Text", "Print", "Clipboard/HBITMAP/PictureBox", "Alignment", "Border", "Color", "Mouse Position", "Resolution (dpi)", "Mouse Down to Get Pixel Color"}
                Assert.Contains(form.Controls.OfType(Of GroupBox)(), Function(g) g.Text = name AndAlso g.Visible)
            Next
        End Using
    End Sub

End Class
