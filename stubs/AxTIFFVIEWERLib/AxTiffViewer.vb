' Stand-in for the TiffViewer ActiveX control and its AxHost wrapper (AxTIFFVIEWERLib.AxTiffViewer).
' Mono has no COM and its AxHost cannot create a window, so this plain control takes their place:
' it holds the image as a Bitmap and does the work with System.Drawing (TIFF writing with
' BitMiracle.LibTiff.NET). It has only the members that Form1 calls, under the names and
' signatures of TIFFVIEWERLib._DTiffViewer, and the control's own properties that Form1 sets.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports BitMiracle.LibTiff.Classic

Public Class AxTiffViewer
    Inherits System.Windows.Forms.ScrollableControl
    Implements System.ComponentModel.ISupportInitialize

    Private picture As Bitmap

    ' The selected rectangle, in image pixels; empty when there is none.
    Private selection As Rectangle

    ' The images before each edit, the last one last.
    Private ReadOnly undoImages As New List(Of Bitmap)

    ' The saved state of the native control; kept, not used.
    Public Property OcxState As System.Windows.Forms.AxHost.State

    ' Quality of SaveAsJpeg, 0 to 100.
    Public Property JpegQuality As Short = 75

    ' Compression of SaveAsTiff, as the TIFF tag value: 1 none, 2 CCITT RLE, 3 CCITT3, 4 CCITT4, 5 LZW.
    Public Property TiffCompression As Short = 5

    ' The colour of DrawText and DrawRotateText, which draw in the control's Font.
    Public Property TextColor As Color = Color.Black

    ' 1 shows the image at 100 %.
    Public Property ZoomRatio As Double = 1

    ' Dragging moves the image when scroll bars show.
    Public Property MovementMode As Boolean

    ' Dragging marks the selection, drawn in ForeColor (before MovementMode when both are on).
    Public Property SelectionMode As Boolean

    ' Where an image smaller than the control sits: left/center/right by Alignment Mod 3,
    ' top/middle/bottom by Alignment \ 3.
    Public Property Alignment As Short
        Get
            Return alignmentValue
        End Get
        Set(ByVal value As Short)
            alignmentValue = value
            Invalidate()
        End Set
    End Property
    Private alignmentValue As Short

    ' Around the image: 0 transparent (the parent's background colour), 1 opaque (BackColor).
    Public Property BackStyle As Short
        Get
            Return backStyleValue
        End Get
        Set(ByVal value As Short)
            backStyleValue = value
            Invalidate()
        End Set
    End Property
    Private backStyleValue As Short = 1

    ' A frame of BorderWidth pixels in BorderColor inside the control's edge.
    Public Property ShowBorder As Boolean
        Get
            Return showBorderValue
        End Get
        Set(ByVal value As Boolean)
            showBorderValue = value
            Invalidate()
        End Set
    End Property
    Private showBorderValue As Boolean

    Public Property BorderColor As Color
        Get
            Return borderColorValue
        End Get
        Set(ByVal value As Color)
            borderColorValue = value
            Invalidate()
        End Set
    End Property
    Private borderColorValue As Color = Color.Black

    Public Property BorderWidth As Integer
        Get
            Return borderWidthValue
        End Get
        Set(ByVal value As Integer)
            borderWidthValue = value
            Invalidate()
        End Set
    End Property
    Private borderWidthValue As Integer = 1

    ' The last mouse position, and the mouse and scroll positions where the button went down.
    Private mouse, dragFrom, scrollFrom As Point

    Public Sub New()
        DoubleBuffered = True
        ResizeRedraw = True
        AutoScroll = True
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    ' True when the file can be read as an image.
    Public Function CheckValidFormat(ByVal FilePath As String) As Boolean
        Try
            Using Image.FromFile(FilePath)
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function

    ' Shows the image in the file; an unreadable file leaves the control as it was.
    Public Sub LoadImage(ByVal FilePath As String)
        Dim source As Image
        Try
            source = Image.FromFile(FilePath)
        Catch
            Return
        End Try
        Using source
            picture = New Bitmap(source)
            picture.SetResolution(source.HorizontalResolution, source.VerticalResolution)
        End Using
        undoImages.Clear()
        selection = Rectangle.Empty
        Zoom()
    End Sub

    Public Function GetWidth() As Integer
        If picture Is Nothing Then Return 0
        Return picture.Width
    End Function

    Public Function GetHeight() As Integer
        If picture Is Nothing Then Return 0
        Return picture.Height
    End Function

    Public Function GetHResolution() As Integer
        If picture Is Nothing Then Return 0
        Return CInt(picture.HorizontalResolution)
    End Function

    Public Function GetVResolution() As Integer
        If picture Is Nothing Then Return 0
        Return CInt(picture.VerticalResolution)
    End Function

    ' Shows the image at ZoomRatio (kept from 1/1024 to 1024, where sizes and positions fit an
    ' Integer), with scroll bars when it is larger than the control.
    Public Sub Zoom()
        ZoomRatio = Math.Max(1 / 1024, Math.Min(ZoomRatio, 1024))
        AutoScrollMinSize = If(picture Is Nothing, Size.Empty, ImageBounds().Size)
        Invalidate()
    End Sub

    Public Sub ZoomToFit()
        If picture Is Nothing Then Return
        ZoomRatio = Math.Min(Width / picture.Width, Height / picture.Height)
        Zoom()
    End Sub

    ' Fits the width; when the height then overflows, the vertical scroll bar takes its room.
    Public Sub ZoomToFitByWidth()
        If picture Is Nothing Then Return
        ZoomRatio = Width / picture.Width
        If picture.Height * ZoomRatio > Height Then ZoomRatio = (Width - SystemInformation.VerticalScrollBarWidth) / picture.Width
        Zoom()
    End Sub

    Public Sub ZoomToFitByHeight()
        If picture Is Nothing Then Return
        ZoomRatio = Height / picture.Height
        If picture.Width * ZoomRatio > Width Then ZoomRatio = (Height - SystemInformation.HorizontalScrollBarHeight) / picture.Height
        Zoom()
    End Sub

    ' Where the zoomed image stands in the control: aligned when smaller, else scrolled.
    Private Function ImageBounds() As Rectangle
        Dim size As New Size(CInt(picture.Width * ZoomRatio), CInt(picture.Height * ZoomRatio))
        Dim x As Integer = If(size.Width < ClientSize.Width, (ClientSize.Width - size.Width) * (Alignment Mod 3) \ 2, AutoScrollPosition.X)
        Dim y As Integer = If(size.Height < ClientSize.Height, (ClientSize.Height - size.Height) * (Alignment \ 3) \ 2, AutoScrollPosition.Y)
        Return New Rectangle(New Point(x, y), size)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(If(BackStyle = 0 AndAlso Parent IsNot Nothing, Parent.BackColor, BackColor))
        If picture IsNot Nothing Then
            e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
            e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
            Dim bounds As Rectangle = ImageBounds()
            e.Graphics.DrawImage(picture, bounds)
            If Not selection.IsEmpty Then
                Using pen As New Pen(ForeColor)
                    e.Graphics.DrawRectangle(pen, CSng(bounds.X + selection.X * ZoomRatio), CSng(bounds.Y + selection.Y * ZoomRatio), CSng(selection.Width * ZoomRatio), CSng(selection.Height * ZoomRatio))
                End Using
            End If
        End If
        If ShowBorder Then
            Using pen As New Pen(BorderColor)
                For i As Integer = 0 To BorderWidth - 1
                    e.Graphics.DrawRectangle(pen, i, i, ClientSize.Width - 1 - 2 * i, ClientSize.Height - 1 - 2 * i)
                Next
            End Using
        End If
        MyBase.OnPaint(e)
    End Sub

    ' Scrolling, by scroll bar or wheel, moves what was painted, the border too: paint it all again.
    Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
        Invalidate()
        MyBase.OnScroll(se)
    End Sub

    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
        MyBase.OnMouseWheel(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        mouse = e.Location
        dragFrom = e.Location
        scrollFrom = New Point(-AutoScrollPosition.X, -AutoScrollPosition.Y)
        If e.Button = MouseButtons.Left AndAlso SelectionMode Then
            selection = Rectangle.Empty
            Invalidate()
        End If
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        mouse = e.Location
        If e.Button = MouseButtons.Left AndAlso SelectionMode AndAlso picture IsNot Nothing Then
            Dim a As Point = ImagePoint(dragFrom), b As Point = ImagePoint(e.Location)
            selection = Rectangle.Intersect(Rectangle.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X), Math.Max(a.Y, b.Y)), New Rectangle(Point.Empty, picture.Size))
            Invalidate()
        ElseIf e.Button = MouseButtons.Left AndAlso MovementMode Then
            AutoScrollPosition = New Point(scrollFrom.X - (e.X - dragFrom.X), scrollFrom.Y - (e.Y - dragFrom.Y))
            Invalidate()
        End If
        MyBase.OnMouseMove(e)
    End Sub

    ' The image pixel at point p of the control.
    Private Function ImagePoint(ByVal p As Point) As Point
        Dim bounds As Rectangle = ImageBounds()
        Return New Point(CInt(Math.Floor((p.X - bounds.X) / ZoomRatio)), CInt(Math.Floor((p.Y - bounds.Y) / ZoomRatio)))
    End Function

    ' The image pixel under the mouse; -1 with no image.
    Public Function GetMouseXpos() As Double
        If picture Is Nothing Then Return -1
        Return ImagePoint(mouse).X
    End Function

    Public Function GetMouseYpos() As Double
        If picture Is Nothing Then Return -1
        Return ImagePoint(mouse).Y
    End Function

    ' The pixel's colour as R + 256 G + 65536 B; -1 outside the image.
    Public Function GetPixelColor(ByVal X As Integer, ByVal Y As Integer) As Integer
        If picture Is Nothing OrElse X < 0 OrElse Y < 0 OrElse X >= picture.Width OrElse Y >= picture.Height Then Return -1
        Dim c As Color = picture.GetPixel(X, Y)
        Return c.R + 256 * c.G + 65536 * c.B
    End Function

    Public Function GetPixelRed(ByVal X As Integer, ByVal Y As Integer) As Integer
        Return ColorPart(GetPixelColor(X, Y), 0)
    End Function

    Public Function GetPixelGreen(ByVal X As Integer, ByVal Y As Integer) As Integer
        Return ColorPart(GetPixelColor(X, Y), 8)
    End Function

    Public Function GetPixelBlue(ByVal X As Integer, ByVal Y As Integer) As Integer
        Return ColorPart(GetPixelColor(X, Y), 16)
    End Function

    Private Shared Function ColorPart(ByVal rgb As Integer, ByVal shift As Integer) As Integer
        If rgb < 0 Then Return -1
        Return (rgb >> shift) And &HFF
    End Function

    ' Images travel on the clipboard under this format name (the one Mono carries within a program).
    Private Const ClipboardFormat As String = "System.Drawing.Bitmap"

    Public Sub CopyToClipboard()
        If picture Is Nothing Then Return
        Clipboard.SetData(ClipboardFormat, New Bitmap(picture))
    End Sub

    Public Sub CopySelectionToClipboard()
        If picture Is Nothing OrElse selection.Width = 0 OrElse selection.Height = 0 Then Return
        Clipboard.SetData(ClipboardFormat, picture.Clone(selection, PixelFormat.Format32bppArgb))
    End Sub

    ' The clipboard's image becomes the image, as an edit; nothing when it holds none.
    Public Sub PasteFromClipboard()
        Dim pasted As Image = TryCast(Clipboard.GetData(ClipboardFormat), Image)
        If pasted Is Nothing Then Return
        Replace(New Bitmap(pasted))
    End Sub

    Public Function SaveAsBmp(ByVal FilePath As String) As Boolean
        Return Save(FilePath, ImageFormat.Bmp, Nothing)
    End Function

    Public Function SaveAsGif(ByVal FilePath As String) As Boolean
        Return Save(FilePath, ImageFormat.Gif, Nothing)
    End Function

    Public Function SaveAsPng(ByVal FilePath As String) As Boolean
        Return Save(FilePath, ImageFormat.Png, Nothing)
    End Function

    Public Function SaveAsJpeg(ByVal FilePath As String) As Boolean
        Dim parameters As New EncoderParameters(1)
        parameters.Param(0) = New EncoderParameter(Encoder.Quality, CLng(JpegQuality))
        Return Save(FilePath, ImageFormat.Jpeg, parameters)
    End Function

    Private Function Save(ByVal FilePath As String, ByVal format As ImageFormat, ByVal parameters As EncoderParameters) As Boolean
        If picture Is Nothing Then Return False
        Try
            If parameters Is Nothing Then
                picture.Save(FilePath, format)
            Else
                picture.Save(FilePath, ImageCodecInfo.GetImageEncoders().First(Function(c) c.FormatID = format.Guid), parameters)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    ' Writes the image with TiffCompression: the CCITT schemes (2, 3, 4) as 1-bit black and white,
    ' the others as 24-bit RGB.
    Public Function SaveAsTiff(ByVal FilePath As String) As Boolean
        If picture Is Nothing Then Return False
        Dim bilevel As Boolean = TiffCompression >= Compression.CCITTRLE AndAlso TiffCompression <= Compression.CCITTFAX4
        Dim pixels() As Integer = ReadPixels(picture)
        Dim width As Integer = picture.Width
        Using tif As Tiff = Tiff.Open(FilePath, "w")
            If tif Is Nothing Then Return False
            tif.SetField(TiffTag.IMAGEWIDTH, width)
            tif.SetField(TiffTag.IMAGELENGTH, picture.Height)
            tif.SetField(TiffTag.COMPRESSION, CType(TiffCompression, Compression))
            tif.SetField(TiffTag.PLANARCONFIG, PlanarConfig.CONTIG)
            tif.SetField(TiffTag.ROWSPERSTRIP, picture.Height)
            tif.SetField(TiffTag.RESOLUTIONUNIT, ResUnit.INCH)
            tif.SetField(TiffTag.XRESOLUTION, picture.HorizontalResolution)
            tif.SetField(TiffTag.YRESOLUTION, picture.VerticalResolution)
            tif.SetField(TiffTag.BITSPERSAMPLE, If(bilevel, 1, 8))
            tif.SetField(TiffTag.SAMPLESPERPIXEL, If(bilevel, 1, 3))
            tif.SetField(TiffTag.PHOTOMETRIC, If(bilevel, Photometric.MINISWHITE, Photometric.RGB))
            Dim row(If(bilevel, (width + 7) \ 8, width * 3) - 1) As Byte
            For y As Integer = 0 To picture.Height - 1
                Array.Clear(row, 0, row.Length)
                For x As Integer = 0 To width - 1
                    Dim c As Color = Color.FromArgb(pixels(y * width + x))
                    If Not bilevel Then
                        row(x * 3) = c.R : row(x * 3 + 1) = c.G : row(x * 3 + 2) = c.B
                    ElseIf Luminance(c) < 128 Then
                        row(x \ 8) = row(x \ 8) Or CByte(&H80 >> (x Mod 8))
                    End If
                Next
                If Not tif.WriteScanline(row, y) Then Return False
            Next
        End Using
        Return True
    End Function

    Private Shared Function Luminance(ByVal c As Color) As Integer
        Return CInt(0.299 * c.R + 0.587 * c.G + 0.114 * c.B)
    End Function

    ' A bitmap of width x height with the ARGB values of pixels, row after row.
    Private Shared Function FromPixels(ByVal pixels() As Integer, ByVal width As Integer, ByVal height As Integer) As Bitmap
        Dim bmp As New Bitmap(width, height, PixelFormat.Format32bppArgb)
        Dim data As BitmapData = bmp.LockBits(New Rectangle(0, 0, width, height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
        For y As Integer = 0 To height - 1
            System.Runtime.InteropServices.Marshal.Copy(pixels, y * width, data.Scan0 + y * data.Stride, width)
        Next
        bmp.UnlockBits(data)
        Return bmp
    End Function

    ' The ARGB values of all pixels of bmp, row after row.
    Private Shared Function ReadPixels(ByVal bmp As Bitmap) As Integer()
        Dim pixels(bmp.Width * bmp.Height - 1) As Integer
        Dim data As BitmapData = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        For y As Integer = 0 To bmp.Height - 1
            System.Runtime.InteropServices.Marshal.Copy(data.Scan0 + y * data.Stride, pixels, y * bmp.Width, bmp.Width)
        Next
        bmp.UnlockBits(data)
        Return pixels
    End Function

    ' Makes edited the image, keeping the one before for Undo, and its resolution.
    Private Sub Replace(ByVal edited As Bitmap)
        If picture IsNot Nothing Then edited.SetResolution(picture.HorizontalResolution, picture.VerticalResolution)
        undoImages.Add(picture)
        picture = edited
        selection = Rectangle.Empty
        Zoom()
    End Sub

    Public Sub Undo()
        If undoImages.Count = 0 Then Return
        picture = undoImages(undoImages.Count - 1)
        undoImages.RemoveAt(undoImages.Count - 1)
        selection = Rectangle.Empty
        Zoom()
    End Sub

    ' How many edits Undo can take back.
    Public Function GetUndo() As Integer
        Return undoImages.Count
    End Function

    Private Sub Turn(ByVal how As RotateFlipType)
        If picture Is Nothing Then Return
        Dim edited As New Bitmap(picture)
        edited.RotateFlip(how)
        Replace(edited)
    End Sub

    ' Rotate90, Rotate180 and Rotate270 turn clockwise.
    Public Sub Rotate90()
        Turn(RotateFlipType.Rotate90FlipNone)
    End Sub

    Public Sub Rotate180()
        Turn(RotateFlipType.Rotate180FlipNone)
    End Sub

    Public Sub Rotate270()
        Turn(RotateFlipType.Rotate270FlipNone)
    End Sub

    ' Mirrors top to bottom when Vertically, else left to right (pixel by pixel: libgdiplus's
    ' RotateFlip does not flip).
    Public Sub Flip(ByVal Vertically As Boolean)
        If picture Is Nothing Then Return
        Dim width As Integer = picture.Width, height As Integer = picture.Height
        Dim pixels() As Integer = ReadPixels(picture)
        Dim flipped(pixels.Length - 1) As Integer
        For y As Integer = 0 To height - 1
            For x As Integer = 0 To width - 1
                flipped(y * width + x) = If(Vertically, pixels((height - 1 - y) * width + x), pixels(y * width + width - 1 - x))
            Next
        Next
        Replace(FromPixels(flipped, width, height))
    End Sub

    ' Turns clockwise by Angle degrees on a canvas grown to hold the turned image, new corners white.
    Public Sub RotateByAngle(ByVal Angle As Integer)
        If picture Is Nothing Then Return
        Dim cos As Double = Math.Abs(Math.Cos(Angle * Math.PI / 180)), sin As Double = Math.Abs(Math.Sin(Angle * Math.PI / 180))
        Dim edited As New Bitmap(CInt(picture.Width * cos + picture.Height * sin), CInt(picture.Width * sin + picture.Height * cos))
        Using g As Graphics = Graphics.FromImage(edited)
            g.Clear(Color.White)
            g.TranslateTransform(edited.Width / 2.0F, edited.Height / 2.0F)
            g.RotateTransform(Angle)
            g.DrawImage(picture, -picture.Width / 2.0F, -picture.Height / 2.0F, picture.Width, picture.Height)
        End Using
        Replace(edited)
    End Sub

    Public Sub ConvertImageToGrayScaled()
        MapColors(Function(c) Color.FromArgb(c.A, Luminance(c), Luminance(c), Luminance(c)))
    End Sub

    Public Sub ConvertImageToBlackWhite()
        MapColors(Function(c) If(Luminance(c) >= 128, Color.White, Color.Black))
    End Sub

    Private Sub MapColors(ByVal map As Func(Of Color, Color))
        If picture Is Nothing Then Return
        Dim pixels() As Integer = ReadPixels(picture)
        For i As Integer = 0 To pixels.Length - 1
            pixels(i) = map(Color.FromArgb(pixels(i))).ToArgb()
        Next
        Replace(FromPixels(pixels, picture.Width, picture.Height))
    End Sub

    ' Resamples the image to NewWidth x NewHeight, from a copy that repeats the edge pixels one
    ' pixel further out: libgdiplus blends the edges with transparency, even with a wrap mode.
    Public Shadows Sub Resize(ByVal NewWidth As Integer, ByVal NewHeight As Integer)
        If picture Is Nothing Then Return
        Dim padded As New Bitmap(picture.Width + 2, picture.Height + 2)
        Using g As Graphics = Graphics.FromImage(padded)
            g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
            g.SetClip(New Rectangle(1, 1, picture.Width, picture.Height), Drawing2D.CombineMode.Exclude)
            g.DrawImage(picture, 0, 0, padded.Width, padded.Height)
            g.ResetClip()
            g.DrawImage(picture, 1, 1, picture.Width, picture.Height)
        End Using
        Dim edited As New Bitmap(NewWidth, NewHeight)
        Using g As Graphics = Graphics.FromImage(edited)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
            g.DrawImage(padded, New Rectangle(0, 0, NewWidth, NewHeight), 1, 1, picture.Width, picture.Height, GraphicsUnit.Pixel)
        End Using
        Replace(edited)
    End Sub

    ' Draws Text into the image with its top left at image pixel (X, Y).
    Public Sub DrawText(ByVal X As Short, ByVal Y As Short, ByVal Text As String)
        DrawRotateText(X, Y, Text, 0, True)
    End Sub

    ' Draws Text turned by Degree about image pixel (X, Y), its top left.
    Public Sub DrawRotateText(ByVal X As Short, ByVal Y As Short, ByVal Text As String, ByVal Degree As Short, ByVal IsClockwise As Boolean)
        If picture Is Nothing Then Return
        Dim edited As New Bitmap(picture)
        Using g As Graphics = Graphics.FromImage(edited), brush As New SolidBrush(TextColor)
            g.TranslateTransform(X, Y)
            g.RotateTransform(If(IsClockwise, Degree, -Degree))
            g.DrawString(Text, Font, brush, 0, 0)
        End Using
        Replace(edited)
    End Sub

    ' Prints after a print dialog on the printer picked there; False when it is cancelled.
    Public Function PrintImage() As Boolean
        Return PrintWithDialog(Size.Empty)
    End Function

    ' Width and Height, here and below, are the printed size in hundredths of an inch.
    Public Function PrintImageBySize(ByVal Width As Integer, ByVal Height As Integer) As Boolean
        Return PrintWithDialog(New Size(Width, Height))
    End Function

    Public Function PrintToDefaultPrinter() As Boolean
        Return Print(New PrinterSettings, Size.Empty)
    End Function

    Public Function PrintToDefaultPrinterBySize(ByVal Width As Integer, ByVal Height As Integer) As Boolean
        Return Print(New PrinterSettings, New Size(Width, Height))
    End Function

    ' Prints to the queue PrinterName when PrintServerName is blank, else to \\PrintServerName\PrinterName.
    Public Function PrintToPrintServer(ByVal PrintServerName As String, ByVal PrinterName As String) As Boolean
        Return Print(Printer(PrintServerName, PrinterName), Size.Empty)
    End Function

    Public Function PrintToPrintServerBySize(ByVal PrintServerName As String, ByVal PrinterName As String, ByVal Width As Integer, ByVal Height As Integer) As Boolean
        Return Print(Printer(PrintServerName, PrinterName), New Size(Width, Height))
    End Function

    ' The settings of that printer; Nothing when it is not installed (Mono fails on an unknown name).
    Private Shared Function Printer(ByVal server As String, ByVal name As String) As PrinterSettings
        Dim queue As String = If(server = "", name, "\\" & server & "\" & name)
        If Not PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(queue) Then Return Nothing
        Dim settings As New PrinterSettings
        settings.PrinterName = queue
        Return settings
    End Function

    Private Function PrintWithDialog(ByVal printed As Size) As Boolean
        If picture Is Nothing Then Return False
        Using dialog As New PrintDialog
            dialog.PrinterSettings = New PrinterSettings
            If dialog.ShowDialog() <> DialogResult.OK Then Return False
            Return Print(dialog.PrinterSettings, printed)
        End Using
    End Function

    ' Prints the image at its top left margin, printed large, or when printed is empty as large as
    ' the margins allow keeping its aspect; False when the printer is not there or printing fails.
    Private Function Print(ByVal settings As PrinterSettings, ByVal printed As Size) As Boolean
        If picture Is Nothing OrElse settings Is Nothing OrElse Not settings.IsValid Then Return False
        Try
            Using document As New PrintDocument
                document.PrinterSettings = settings
                document.PrintController = New StandardPrintController
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                   Dim area As Rectangle = e.MarginBounds
                                                   If printed.IsEmpty Then
                                                       Dim scale As Double = Math.Min(area.Width / picture.Width, area.Height / picture.Height)
                                                       printed = New Size(CInt(picture.Width * scale), CInt(picture.Height * scale))
                                                   End If
                                                   e.Graphics.DrawImage(picture, New Rectangle(area.Location, printed))
                                               End Sub
                document.Print()
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function

End Class
