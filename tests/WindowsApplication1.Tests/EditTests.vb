''' <summary>
''' Drives Form1's edit buttons on small generated images and checks the bitmap that Saved returns,
''' pixel by pixel. Most tests click cmdOriginal between steps so that each edit starts from the
''' opened file. The Undo button's Enabled state stands in for the count of edits that can be taken
''' back.
''' </summary>
Public Class EditTests

    ' A white 4 x 2 image with a red top-left pixel.
    Private Shared Function OpenMarked() As Form1
        ' A 4 x 2 image is not square, so a rotation shows in the size. The single red corner
        ' lands on a different pixel after each turn or flip.
        Return OpenWithImage(4, 2, Color.White, Sub(bmp) bmp.SetPixel(0, 0, Color.Red))
    End Function

    ''' <summary>
    ''' Scans column by column and returns the first pure red pixel. It returns (-1, -1) when there
    ''' is none, so a lost mark fails the equality assert instead of throwing.
    ''' </summary>
    Private Shared Function RedPixel(ByVal bmp As Bitmap) As Point
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then Return New Point(x, y)
            Next
        Next
        Return New Point(-1, -1)
    End Function

    <Fact>
    Public Sub RotationsAndFlipsMoveTheMarkedPixel()
        Using form As Form1 = OpenMarked()
            ' Worked example: turning 4 x 2 clockwise by 90 sends (x, y) to (height - 1 - y, x),
            ' so (0, 0) becomes (1, 0) in a 2 x 4 image. By 270 it goes to (y, width - 1 - x) =
            ' (0, 3). By 180 it goes to (3, 1).
            Dim cases = {Tuple.Create(form.cmdRotate90, New Size(2, 4), New Point(1, 0)),
                         Tuple.Create(form.cmdRotate180, New Size(4, 2), New Point(3, 1)),
                         Tuple.Create(form.cmdRotate270, New Size(2, 4), New Point(0, 3)),
                         Tuple.Create(form.cmdHFlip, New Size(4, 2), New Point(3, 0)),
                         Tuple.Create(form.cmdVFlip, New Size(4, 2), New Point(0, 1))}
            For Each c In cases
                ' Without this reset, each case would turn the previous case's result and the
                ' expected points would not hold.
                form.cmdOriginal.PerformClick()
                c.Item1.PerformClick()
                Using shown As Bitmap = Saved(form)
                    Assert.Equal(c.Item2, shown.Size)
                    Assert.Equal(c.Item3, RedPixel(shown))
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RotateByAngleGrowsTheCanvasWithWhiteCorners()
        Using form As Form1 = OpenWithImage(10, 10, Color.Red)
            form.txtAngle.Text = "45"
            form.cmdRotateByAngle.PerformClick()
            Using shown As Bitmap = Saved(form)
                ' Worked example: 10 cos 45 + 10 sin 45 is about 14.14, and CInt gives 14. Corner
                ' (0, 0) lies outside the turned square, so it stays white. (7, 1) sits just
                ' inside its top vertex.
                Assert.Equal(New Size(14, 14), shown.Size)
                Assert.Equal(Color.White.ToArgb(), shown.GetPixel(0, 0).ToArgb())
                Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(7, 7).ToArgb())
                Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(7, 1).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GrayScaleAndBlackWhiteFollowTheLuminance()
        Using form As Form1 = OpenWithImage(2, 1, Color.FromArgb(200, 100, 50), Sub(bmp) bmp.SetPixel(1, 0, Color.FromArgb(100, 200, 150)))
            form.cmdGrayScale.PerformClick()
            Using shown As Bitmap = Saved(form)
                ' Worked example: 0.299 * 200 + 0.587 * 100 + 0.114 * 50 = 124.2, which rounds to
                ' 124. 0.299 * 100 + 0.587 * 200 + 0.114 * 150 = 164.4, which rounds to 164.
                Assert.Equal(Color.FromArgb(124, 124, 124).ToArgb(), shown.GetPixel(0, 0).ToArgb())
                Assert.Equal(Color.FromArgb(164, 164, 164).ToArgb(), shown.GetPixel(1, 0).ToArgb())
            End Using
            form.cmdOriginal.PerformClick()
            form.cmdBlackWhite.PerformClick()
            Using shown As Bitmap = Saved(form)
                ' The threshold is 128, so a luminance of 124 becomes black and 164 becomes white.
                Assert.Equal(Color.Black.ToArgb(), shown.GetPixel(0, 0).ToArgb())
                Assert.Equal(Color.White.ToArgb(), shown.GetPixel(1, 0).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ResizeGivesTheTypedSize()
        Using form As Form1 = OpenMarked()
            form.txtWidth.Text = "8"
            form.txtHeight.Text = "3"
            form.cmdResize.PerformClick()
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(8, 3), shown.Size)
            End Using
            form.cboFormat.SelectedIndex = 2
            ' The file named in Text2 is read back, and both far corners must be fully opaque.
            ' Resize pads the edges so that resampling does not blend them with transparency.
            Assert.Null(ClickForMessage(form.cmdSave))
            Using shown As New Bitmap(form.Text2.Text)
                Assert.Equal({255, 255}, {shown.GetPixel(0, 0).A, shown.GetPixel(7, 1).A})
            End Using
        End Using
    End Sub

    Private Shared Function ColouredPixels(ByVal bmp As Bitmap) As List(Of Point)
        Dim found As New List(Of Point)
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                Dim c As Color = bmp.GetPixel(x, y)
                ' Keeps only strongly red pixels, so pale anti-aliased edges on the white ground
                ' do not count.
                If c.R > 128 AndAlso c.G < 100 AndAlso c.B < 100 Then found.Add(New Point(x, y))
            Next
        Next
        Return found
    End Function

    <Fact>
    Public Sub DrawTextDrawsAtThePositionInTheChosenColourAndTurned()
        Using form As Form1 = OpenWithImage(80, 80, Color.White)
            PickColor(form, form.cmdTextColor, Color.Red)
            form.txtFontSize.Text = "12"
            form.txtDrawPosX.Text = "40"
            form.txtDrawPosY.Text = "10"
            ' Typing no text gives no message and makes no edit, so Undo stays disabled.
            Assert.Null(ClickForMessage(form.cmdDrawText, Typing("")))
            Assert.False(form.cmdUndo.Enabled)
            ClickForMessage(form.cmdDrawText, Typing("Hi"))
            Using shown As Bitmap = Saved(form)
                Dim drawn As List(Of Point) = ColouredPixels(shown)
                Assert.NotEmpty(drawn)
                ' The text's top left is image pixel (40, 10), so every red pixel lies at or right
                ' of x 40 and below y 10. Thirty rows leave room for 12-point text.
                Assert.All(drawn, Sub(p) Assert.True(p.X >= 40 AndAlso p.Y >= 10 AndAlso p.Y < 40, p.ToString()))
            End Using
            form.cmdOriginal.PerformClick()
            form.txtTextAngle.Text = "90"
            ClickForMessage(form.cmdDrawRotateText, Typing("Hi"))
            Using shown As Bitmap = Saved(form)
                Dim drawn As List(Of Point) = ColouredPixels(shown)
                Assert.NotEmpty(drawn)
                ' Turning clockwise by 90 about (40, 10) sends the text's right-and-down extent to
                ' left-and-down. So the pixels lie at or left of x 40 and at or below y 10.
                Assert.All(drawn, Sub(p) Assert.True(p.X <= 40 AndAlso p.X > 10 AndAlso p.Y >= 10, p.ToString()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UndoTakesBackTheLastEditAndIsEnabledOnlyWhileThereIsOne()
        Using form As Form1 = OpenMarked()
            Assert.False(form.cmdUndo.Enabled)
            form.cmdRotate90.PerformClick()
            form.cmdHFlip.PerformClick()
            Assert.True(form.cmdUndo.Enabled)
            ' The first Undo takes back only the flip. The 90-degree turn remains, with red at (1,
            ' 0), and Undo stays enabled for it.
            form.cmdUndo.PerformClick()
            Assert.True(form.cmdUndo.Enabled)
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Point(1, 0), RedPixel(shown))
            End Using
            form.cmdUndo.PerformClick()
            Assert.False(form.cmdUndo.Enabled)
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(4, 2), shown.Size)
                Assert.Equal(New Point(0, 0), RedPixel(shown))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub BackToOriginalDropsAllChanges()
        Using form As Form1 = OpenMarked()
            form.cmdRotate90.PerformClick()
            form.cmdGrayScale.PerformClick()
            form.cmdOriginal.PerformClick()
            Assert.False(form.cmdUndo.Enabled)
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(4, 2), shown.Size)
                Assert.Equal(New Point(0, 0), RedPixel(shown))
            End Using
            form.cmdRotate90.PerformClick()
            ' With the file gone, cmdOriginal cannot reload it. The edited image and its undo
            ' entry stay, so Undo is still enabled.
            System.IO.File.Delete(form.Text1.Text)
            form.cmdOriginal.PerformClick()
            Assert.True(form.cmdUndo.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ABadNumberIsNamedAndChangesNothing()
        Using form As Form1 = OpenMarked()
            form.txtAngle.Text = "abc"
            ' Each bad value brings a message naming its field. None of them edits the image, so
            ' Undo stays disabled and the size stays 4 x 2.
            Assert.Contains("Angle", ClickForMessage(form.cmdRotateByAngle))
            form.txtWidth.Text = "0"
            Assert.Contains("Width", ClickForMessage(form.cmdResize))
            form.txtFontSize.Text = ""
            Assert.Contains("Font Size", ClickForMessage(form.cmdDrawText))
            Assert.False(form.cmdUndo.Enabled)
            Using shown As Bitmap = Saved(form)
                Assert.Equal(New Size(4, 2), shown.Size)
            End Using
        End Using
    End Sub

End Class
