Public Class SelectionClipboardTests

    <Fact>
    Public Sub MouseDownShowsThePixelColourUnderTheMouse()
        ' At the doubled zoom, with the image drawn from the top-left corner, pixel (1, 1) covers
        ' (2..3, 2..3), so (3, 3) lands on it; 1971210 is 10 + 20 × 256 + 30 × 65536, the three
        ' channels packed low byte first.
        Using form As Form1 = OpenWithImage(3, 3, Color.White, Sub(bmp) bmp.SetPixel(1, 1, Color.FromArgb(10, 20, 30)))
            form.cmdZoomIn.PerformClick()
            MouseAt(form.TiffViewer1, "Down", 3, 3)
            Assert.Equal({"1971210", "10", "20", "30"}, {form.txtPixelColor.Text, form.txtR.Text, form.txtG.Text, form.txtB.Text})
            MouseAt(form.TiffViewer1, "Up", 3, 3)
            ' (100, 100) is outside the 6 x 6 zoomed image, so all four boxes show -1.
            MouseAt(form.TiffViewer1, "Down", 100, 100)
            Assert.Equal({"-1", "-1", "-1", "-1"}, {form.txtPixelColor.Text, form.txtR.Text, form.txtG.Text, form.txtB.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ADragInSelectionModeIsCopiedAndPasted()
        Using form As Form1 = OpenWithImage(20, 10, Color.White, Sub(bmp) bmp.SetPixel(2, 1, Color.Red))
            Dim viewer As AxTIFFVIEWERLib.AxTiffViewer = form.TiffViewer1
            PickColor(form, form.cmdForeColor, Color.Lime)
            form.chkSelectionMode.Checked = True
            form.chkMovementMode.Checked = True
            ' Movement mode is also on, yet the drag still selects rather than scrolls: the pasted
            ' result is the 5 x 4 area from (2, 1) to (7, 5).
            MouseAt(viewer, "Down", 2, 1)
            MouseAt(viewer, "Move", 7, 5)
            MouseAt(viewer, "Up", 7, 5)
            ' The selection outline is drawn in the fore colour picked above, so a pixel on its
            ' top edge shows lime.
            Assert.Equal(Color.Lime.ToArgb(), Painted(viewer).GetPixel(4, 1).ToArgb())
            form.Button1.PerformClick()
            form.Button3.PerformClick()
            Assert.True(form.cmdUndo.Enabled)
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(5, 4), shown.Size)
                Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(0, 0).ToArgb())
                Assert.Equal(Color.White.ToArgb(), shown.GetPixel(1, 0).ToArgb())
            End Using
            ' A drag with no height selects nothing, so the following paste leaves the 5-column
            ' image as it was.
            MouseAt(viewer, "Down", 0, 1)
            MouseAt(viewer, "Move", 3, 1)
            MouseAt(viewer, "Up", 3, 1)
            form.Button1.PerformClick()
            form.Button3.PerformClick()
            Assert.Equal(5, viewer.GetWidth())
        End Using
    End Sub

    <Fact>
    Public Sub CopyThenPasteAfterAnEditBringsBackTheCopiedImage()
        Using form As Form1 = OpenWithImage(4, 2, Color.White, Sub(bmp) bmp.SetPixel(0, 0, Color.Red))
            form.Button2.PerformClick()
            form.cmdRotate90.PerformClick()
            ' The paste brings back the 4 x 2 image copied before the rotation; undo then restores
            ' the rotated 2 x 4 image rather than the original.
            form.Button3.PerformClick()
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(4, 2), shown.Size)
                Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(0, 0).ToArgb())
            End Using
            form.cmdUndo.PerformClick()
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(2, 4), shown.Size)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PasteWithNoImageOnTheClipboardChangesNothing()
        Using form As Form1 = OpenWithImage(4, 2, Color.White)
            ' With only text on the clipboard, the paste leaves undo disabled and the size
            ' unchanged.
            Clipboard.SetText("no image")
            form.Button3.PerformClick()
            Assert.False(form.cmdUndo.Enabled)
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(4, 2), shown.Size)
            End Using
        End Using
    End Sub

End Class
