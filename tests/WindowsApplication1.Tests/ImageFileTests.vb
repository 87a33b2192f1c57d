Imports System.Drawing.Imaging

''' <summary>
''' Opens, refuses and saves image files through Form1's Browse and Save buttons, and reads the
''' saved files back to check their format, size, pixels and compression.
''' </summary>
Public Class ImageFileTests

    <Fact>
    Public Sub BrowseOpensTheImageAndShowsItsSizeAndResolution()
        Dim path As String = MakeImage(7, 5, Color.Red, Sub(bmp) bmp.SetResolution(150, 300))
        Using form As Form1 = OpenForm()
            ' Browse returns Nothing when no message box follows the file dialog.
            Assert.Null(Browse(form, path))
            Assert.Equal(path, form.Text1.Text)
            ' BMP is the starting format, so the output path is the input path with a .bmp
            ' extension.
            Assert.Equal(System.IO.Path.ChangeExtension(path, ".bmp"), form.Text2.Text)
            ' The resolutions differ, so a swap of the horizontal and vertical boxes would fail
            ' this check.
            Assert.Equal({"7", "5", "150", "300"}, {form.txtWidth.Text, form.txtHeight.Text, form.txtHResolution.Text, form.txtVResolution.Text})
            Assert.False(form.cmdUndo.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BrowseRefusesAFileThatIsNoImage()
        ' The file has a .txt extension and holds only text, so it cannot be read as an image.
        Dim path As String = System.IO.Path.ChangeExtension(MakeImage(2, 2, Color.Red), ".txt")
        System.IO.File.WriteAllText(path, "not an image")
        Using form As Form1 = OpenForm()
            ' The message names the refused file; nothing is loaded, and the viewer's width stays
            ' 0.
            Assert.Contains(path, Browse(form, path))
            Assert.Equal("", form.Text1.Text)
            Assert.Equal(0, form.TiffViewer1.GetWidth())
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesBmpGifAndPngThatReadBack()
        Using form As Form1 = OpenWithImage(6, 4, Color.Blue)
            For Each format As ImageFormat In {ImageFormat.Bmp, ImageFormat.Gif, ImageFormat.Png}
                ' The array follows cboFormat's order (BMP, GIF, PNG), so each format's index is
                ' also its list index.
                form.cboFormat.SelectedIndex = Array.IndexOf({ImageFormat.Bmp, ImageFormat.Gif, ImageFormat.Png}, format)
                Assert.Null(ClickForMessage(form.cmdSave))
                Using saved As Image = Image.FromFile(form.Text2.Text)
                    ' The encoder GUID of the decoded file shows its real format, whatever its
                    ' extension.
                    Assert.Equal(format.Guid, saved.RawFormat.Guid)
                    Assert.Equal(New Size(6, 4), saved.Size)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SaveTiffUsesTheCheckedCompression()
        Using form As Form1 = OpenWithImage(9, 3, Color.White, Sub(bmp) bmp.SetPixel(1, 1, Color.Black))
            form.cboFormat.SelectedIndex = 4
            Dim options() As RadioButton = {form.Option1, form.Option2, form.Option3, form.Option4, form.Option5}
            ' These are the TIFF compression codes expected for Option1 to Option5, in that order.
            Dim tags() As Short = {5, 3, 4, 2, 1}
            For i As Integer = 0 To 4
                options(i).Checked = True
                Assert.Null(ClickForMessage(form.cmdSave))
                Using saved As New Bitmap(form.Text2.Text)
                    ' Property 0x103 is the TIFF Compression tag; its first two bytes are read as
                    ' a Short.
                    Assert.Equal(tags(i), BitConverter.ToInt16(saved.GetPropertyItem(&H103).Value, 0))
                    Assert.Equal(Color.Black.ToArgb(), saved.GetPixel(1, 1).ToArgb())
                    ' The black pixel and its white neighbour must survive every compression
                    ' scheme.
                    Assert.Equal(Color.White.ToArgb(), saved.GetPixel(2, 1).ToArgb())
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SaveJpegAtALowerQualityGivesASmallerFile()
        ' The fixed seed makes the noise repeatable, and noise keeps JPEG from compressing both
        ' qualities to nearly the same size.
        Dim noise As New Random(1)
        Using form As Form1 = OpenWithImage(64, 64, Color.White, Sub(bmp)
                                                                     For x As Integer = 0 To 63
                                                                         For y As Integer = 0 To 63
                                                                             bmp.SetPixel(x, y, Color.FromArgb(noise.Next(256), noise.Next(256), noise.Next(256)))
                                                                         Next
                                                                     Next
                                                                 End Sub)
            form.cboFormat.SelectedIndex = 3
            Dim sizes As New List(Of Long)
            For Each quality As String In {"90", "10"}
                form.txtJPGQuality.Text = quality
                Assert.Null(ClickForMessage(form.cmdSave))
                sizes.Add(New System.IO.FileInfo(form.Text2.Text).Length)
            Next
            ' The failure message lists both sizes.
            Assert.True(sizes(1) < sizes(0), String.Join(" ", sizes))
        End Using
    End Sub

    <Fact>
    Public Sub SaveChecksItsInputAndTheJpegQuality()
        Using form As Form1 = OpenForm()
            ' Saving before any image is opened gives a message about the input.
            Assert.Contains("input", ClickForMessage(form.cmdSave))
            Browse(form, MakeImage(4, 4, Color.Green))
            form.cboFormat.SelectedIndex = 3
            ' The bad values are too large, negative, empty and non-numeric; each must give a JPG
            ' Quality message and leave no file.
            For Each bad As String In {"150", "-1", "", "abc"}
                form.txtJPGQuality.Text = bad
                Assert.Contains("JPG Quality", ClickForMessage(form.cmdSave))
                Assert.False(System.IO.File.Exists(form.Text2.Text))
            Next
        End Using
    End Sub

End Class
