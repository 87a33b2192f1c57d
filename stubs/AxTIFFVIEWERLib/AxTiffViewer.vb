' Stand-in for the TiffViewer ActiveX control and its AxHost wrapper (AxTIFFVIEWERLib.AxTiffViewer).
' Mono has no COM and its AxHost cannot create a window, so this plain control takes their place:
' it holds the image as a Bitmap and does the work with System.Drawing. It has only the members
' that Form1 calls, under the names and signatures of TIFFVIEWERLib._DTiffViewer.
Public Class AxTiffViewer
    Inherits System.Windows.Forms.ScrollableControl
    Implements System.ComponentModel.ISupportInitialize

    ' The saved state of the native control; kept, not used.
    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

End Class
