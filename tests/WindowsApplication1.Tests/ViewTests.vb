''' <summary>
''' Tests the viewer's zoom buttons, mouse-position boxes, drag scrolling, and painting of
''' alignment, back style and border. They drive the form through FormDriver: button clicks, mouse
''' events raised directly on the viewer, and checks of pixels from DrawToBitmap or from the screen.
''' Each cmdZoomIn click doubles the ratio and each cmdZoomOut click halves it. The reported mouse
''' position is the screen point minus the image's offset, divided by the ratio.
''' </summary>
Public Class ViewTests

    <Fact>
    Public Sub ZoomButtonsSetTheRatioAndScrollBarsShowWhenLarger()
        Using form As Form1 = OpenWithImage(100, 50, Color.Red)
            Dim viewer As AxTIFFVIEWERLib.AxTiffViewer = form.TiffViewer1
            form.cmdZoomIn.PerformClick()
            Assert.Equal(2, viewer.ZoomRatio)
            form.cmdZoomOut.PerformClick()
            form.cmdZoomOut.PerformClick()
            ' From 2, two halvings give 0.5.
            Assert.Equal(0.5, viewer.ZoomRatio)
            form.cmdZoomToFit.PerformClick()
            Dim width As Integer = viewer.Width, height As Integer = viewer.Height
            ' Fitting the 100 x 50 image takes the smaller of the two ratios, so no scroll bar is
            ' needed.
            Assert.Equal(Math.Min(width / 100, height / 50), viewer.ZoomRatio, 6)
            Assert.False(viewer.HorizontalScroll.Visible Or viewer.VerticalScroll.Visible)
            form.cmdZoomByWidth.PerformClick()
            Assert.Equal(width / 100, viewer.ZoomRatio, 6)
            form.cmdZoomByHeight.PerformClick()
            ' Fitting by height leaves room for the horizontal scroll bar, since the width is then
            ' larger than the viewer.
            Assert.Equal((height - SystemInformation.HorizontalScrollBarHeight) / 50, viewer.ZoomRatio, 6)
            Assert.True(viewer.HorizontalScroll.Visible)
            For i As Integer = 1 To 30
                form.cmdZoomIn.PerformClick()
            Next
            ' The image is painted once at 2^30 times its size, to check that painting still works
            ' at an extreme ratio.
            Painted(viewer).Dispose()
            For i As Integer = 1 To 60
                form.cmdZoomOut.PerformClick()
            Next
            MouseAt(viewer, "Move", 300, 300)
            ' After 60 halvings the image is tiny, yet (300, 300) still maps to a column past 100,
            ' so the position is not limited to the image.
            Assert.True(CInt(form.txtMousePosX.Text) > 100)
        End Using
    End Sub

    <Fact>
    Public Sub MousePositionIsTheImagePixelWithZoomAndAlignment()
        Using form As Form1 = OpenWithImage(40, 20, Color.Red)
            form.cmdZoomIn.PerformClick()
            Dim client As Size = form.TiffViewer1.ClientSize
            form.cboAlign.SelectedIndex = 4
            ' At ratio 2 the 40 x 20 image is 80 x 40 and centred, so 11 and 3 pixels into it give
            ' column 11 \ 2 = 5 and row 3 \ 2 = 1.
            MouseAt(form.TiffViewer1, "Move", (client.Width - 80) \ 2 + 11, (client.Height - 40) \ 2 + 3)
            Assert.Equal({"5", "1"}, {form.txtMousePosX.Text, form.txtMousePosY.Text})
            form.cboAlign.SelectedIndex = 8
            ' Aligned bottom right, the image's left edge is at client.Width - 80, so x =
            ' client.Width - 79 is column 0, and the bottom row (client.Height - 1) is image row
            ' 39 \ 2 = 19.
            MouseAt(form.TiffViewer1, "Move", client.Width - 79, client.Height - 1)
            Assert.Equal({"0", "19"}, {form.txtMousePosX.Text, form.txtMousePosY.Text})
        End Using
    End Sub

    <Fact>
    Public Sub DragScrollsOnlyInMovementMode()
        Using form As Form1 = OpenWithImage(100, 100, Color.Red)
            Dim viewer As AxTIFFVIEWERLib.AxTiffViewer = form.TiffViewer1
            For i As Integer = 1 To 3
                form.cmdZoomIn.PerformClick()
            Next
            MouseAt(viewer, "Down", 300, 300)
            MouseAt(viewer, "Move", 250, 260)
            ' Without movement mode the drag leaves the scroll position at the origin.
            Assert.Equal(Point.Empty, viewer.AutoScrollPosition)
            MouseAt(viewer, "Up", 250, 260)
            form.chkMovementMode.Checked = True
            MouseAt(viewer, "Down", 300, 300)
            MouseAt(viewer, "Move", 250, 260)
            ' The content moves with the mouse by (-50, -40). At ratio 8 the mouse at (250, 260)
            ' then lands on image point (250 + 50) / 8 = 37.5 and (260 + 40) / 8 = 37.5, both
            ' reported as 37.
            Assert.Equal(New Point(-50, -40), viewer.AutoScrollPosition)
            Assert.Equal({"37", "37"}, {form.txtMousePosX.Text, form.txtMousePosY.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AlignmentBackStyleAndBorderChangeWhatIsPainted()
        Using form As Form1 = OpenWithImage(10, 10, Color.Red)
            Dim viewer As AxTIFFVIEWERLib.AxTiffViewer = form.TiffViewer1
            Assert.Equal(Color.Red.ToArgb(), Painted(viewer).GetPixel(5, 5).ToArgb())
            form.cboAlign.SelectedIndex = 8
            PickColor(form, form.cmdBackColor, Color.Blue)
            Using shown As Bitmap = Painted(viewer)
                Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(viewer.Width - 5, viewer.Height - 5).ToArgb())
                Assert.Equal(Color.Blue.ToArgb(), shown.GetPixel(5, 5).ToArgb())
            End Using
            ' Index 0 is Transparent, so the form's own back colour shows where the image does not
            ' cover the viewer.
            form.cboBackStyle.SelectedIndex = 0
            Assert.Equal(form.BackColor.ToArgb(), Painted(viewer).GetPixel(5, 5).ToArgb())
            PickColor(form, form.cmdBorderColor, Color.Lime)
            form.txtBorderWidth.Text = "3"
            form.chkShowBorder.Checked = True
            Using shown As Bitmap = Painted(viewer)
                Assert.Equal(Color.Lime.ToArgb(), shown.GetPixel(2, 200).ToArgb())
                Assert.Equal(Color.Lime.ToArgb(), shown.GetPixel(200, viewer.Height - 3).ToArgb())
                ' A 3-pixel border fills columns 0 to 2 and the bottom three rows, and column 3
                ' already shows the background.
                Assert.Equal(form.BackColor.ToArgb(), shown.GetPixel(3, 200).ToArgb())
            End Using
            For i As Integer = 1 To 6
                form.cmdZoomIn.PerformClick()
            Next
            Settle()
            ' The vertical bar is taken from the Mono ScrollableControl field and paged down
            ' directly, as a click on its track would do.
            Dim bar As Object = GetType(ScrollableControl).GetField("vscrollbar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(viewer)
            GetType(ScrollBar).GetMethod("LargeIncrement", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, Nothing)
            ' After paging down and then wheeling, screen rows 0 to 2 still show lime, so the
            ' border stays fixed while the content scrolls.
            Assert.Equal({0, 1, 2}, LimeRowsOnScreen(viewer))
            MouseAt(viewer, "Wheel", 100, 100, MouseButtons.None, 120)
            Assert.Equal({0, 1, 2}, LimeRowsOnScreen(viewer))
        End Using
    End Sub

    ' The rows of the viewer, above its horizontal scroll bar, that show lime at x = 200 on the screen.
    Private Shared Function LimeRowsOnScreen(ByVal viewer As Control) As Integer()
        Settle()
        ' The strip is one column wide and stops above the horizontal scroll bar, so only the
        ' viewer's own rows are checked.
        Using screen As New Bitmap(1, viewer.Height - SystemInformation.HorizontalScrollBarHeight)
            Using g As Graphics = Graphics.FromImage(screen)
                g.CopyFromScreen(viewer.PointToScreen(New Point(200, 0)), Point.Empty, screen.Size)
            End Using
            Return Enumerable.Range(0, screen.Height).Where(Function(y) screen.GetPixel(0, y).ToArgb() = Color.Lime.ToArgb()).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub ABadBorderWidthIsNamedAndNotUsed()
        Using form As Form1 = OpenForm()
            Dim message As String = Nothing
            ' The message box opens modally while the text is being set, so the timer must already
            ' be running to answer it.
            Using timer As Timer = WhenDialogOpens(Sub(dialog) message = Accept(dialog))
                form.txtBorderWidth.Text = "0"
            End Using
            Assert.Contains("Border Width", message)
            ' The rejected 0 is not applied, and the viewer keeps a border width of 1.
            Assert.Equal(1, form.TiffViewer1.BorderWidth)
        End Using
    End Sub

End Class
