' Stand-in for the TiffViewer ActiveX control and its AxHost wrapper (AxTIFFVIEWERLib.AxTiffViewer).
' Mono has no COM and its AxHost cannot create a window, so this plain control takes their place:
' it holds the image as a Bitmap and does the work with System.Drawing (TIFF writing with
' BitMiracle.LibTiff.NET). It has only the members that Form1 calls, under the names and
' signatures of TIFFVIEWERLib._DTiffViewer, and the control's own properties that Form1 sets.
Imports System.Drawing.Imaging
Imports BitMiracle.LibTiff.Classic

Public Class AxTiffViewer
    Inherits System.Windows.Forms.ScrollableControl
    Implements System.ComponentModel.ISupportInitialize

    Private picture As Bitmap

    ' The saved state of the native control; kept, not used.
    Public Property OcxState As System.Windows.Forms.AxHost.State

    ' Quality of SaveAsJpeg, 0 to 100.
    Public Property JpegQuality As Short = 75

    ' Compression of SaveAsTiff, as the TIFF tag value: 1 none, 2 CCITT RLE, 3 CCITT3, 4 CCITT4, 5 LZW.
    Public Property TiffCompression As Short = 5

    ' 1 shows the image at 100 %.
    Public Property ZoomRatio As Double = 1

    ' Dragging moves the image when scroll bars show.
    Public Property MovementMode As Boolean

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
        If Not CheckValidFormat(FilePath) Then Return
        Using source As Image = Image.FromFile(FilePath)
            picture = New Bitmap(source)
            picture.SetResolution(source.HorizontalResolution, source.VerticalResolution)
        End Using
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

    ' Shows the image at ZoomRatio, with scroll bars when it is larger than the control.
    Public Sub Zoom()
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
            e.Graphics.DrawImage(picture, ImageBounds())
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

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        mouse = e.Location
        dragFrom = e.Location
        scrollFrom = New Point(-AutoScrollPosition.X, -AutoScrollPosition.Y)
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        mouse = e.Location
        If e.Button = MouseButtons.Left AndAlso MovementMode Then
            AutoScrollPosition = New Point(scrollFrom.X - (e.X - dragFrom.X), scrollFrom.Y - (e.Y - dragFrom.Y))
            Invalidate()
        End If
        MyBase.OnMouseMove(e)
    End Sub

    ' The image pixel under the mouse; -1 with no image.
    Public Function GetMouseXpos() As Double
        If picture Is Nothing Then Return -1
        Return Math.Floor((mouse.X - ImageBounds().X) / ZoomRatio)
    End Function

    Public Function GetMouseYpos() As Double
        If picture Is Nothing Then Return -1
        Return Math.Floor((mouse.Y - ImageBounds().Y) / ZoomRatio)
    End Function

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
        Dim bilevel As Boolean = TiffCompression >= 2 AndAlso TiffCompression <= 4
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

End Class
