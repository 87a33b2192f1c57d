namespace TIFFVIEWERLib
{
  using System;
  using System.Runtime.InteropServices;
  
  
  /// <summary>
  /// Dispatch interface for DTiffViewer Control.</summary>
  [System.Runtime.InteropServices.ComImportAttribute()]
  [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4112)))]
  [System.Runtime.InteropServices.GuidAttribute("3C06F849-2B55-491F-B421-E1E2948329D1")]
  [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
  public interface _DTiffViewer
  {
    
    /// <summary>
    /// Get the original image width</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(21)]
    int GetWidth();
    
    /// <summary>
    /// Get the original image height</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(22)]
    int GetHeight();
    
    /// <summary>
    /// Move X Position</summary>
    /// <param name="X">X Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(23)]
    void MoveXTo(int X);
    
    /// <summary>
    /// Move To Specified Position</summary>
    /// <param name="X">X Position in Pixel</param>
    /// <param name="Y">Y Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(24)]
    void MoveTo(int X, int Y);
    
    /// <summary>
    /// Move Y Position</summary>
    /// <param name="Y">Y Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(25)]
    void MoveYTo(int Y);
    
    /// <summary>
    /// Zoom Image</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(26)]
    void Zoom();
    
    /// <summary>
    /// Zoom Image By Original Size</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(27)]
    void ZoomByOriginal();
    
    /// <summary>
    /// Fit Image To Window</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(28)]
    void ZoomToFit();
    
    /// <summary>
    /// Resize Image</summary>
    /// <param name="NewWidth">Pass a WidthValue to this parameter to resize the image to the specified width.</param>
    /// <param name="NewHeight">Pass a HeightValue to this parameter to resize the image to the specified height.</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(29)]
    void Resize(int NewWidth, int NewHeight);
    
    /// <summary>
    /// Rotate 90 Degree Clockwise</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(30)]
    void Rotate90();
    
    /// <summary>
    /// Rotate 180 Degree Clockwise</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(31)]
    void Rotate180();
    
    /// <summary>
    /// Rotate 270 Degree Clockwise</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(32)]
    void Rotate270();
    
    /// <summary>
    /// Flip Image</summary>
    /// <param name="Vertically">True/False</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(33)]
    void Flip(bool Vertically);
    
    /// <summary>
    /// Print Image As Large As Possible</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(34)]
    bool PrintImage();
    
    /// <summary>
    /// Print Image By Specified Width And Height</summary>
    /// <param name="Width">Printed Width In Unit</param>
    /// <param name="Height">Printed Height In Unit</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(35)]
    bool PrintImageBySize(int Width, int Height);
    
    /// <summary>
    /// Save Image As BMP</summary>
    /// <param name="FilePath">BMP File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(36)]
    bool SaveAsBmp([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Save Image As GIF</summary>
    /// <param name="FilePath">GIF File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(37)]
    bool SaveAsGif([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Save Image As PNG</summary>
    /// <param name="FilePath">PNG File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(38)]
    bool SaveAsPng([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Convert Image To Gray Scaled</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(39)]
    void ConvertImageToGrayScaled();
    
    /// <summary>
    /// Convert Image To Black & White</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(40)]
    void ConvertImageToBlackWhite();
    
    /// <summary>
    /// Shift X Pixels</summary>
    /// <param name="X">Shifted X axis pixels(+/-)</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(41)]
    void ShiftX(int X);
    
    /// <summary>
    /// Shift Y Pixels</summary>
    /// <param name="Y">Shifted Y axis pixels(+/-)</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(42)]
    void ShiftY(int Y);
    
    /// <summary>
    /// Convert TIFF To BMP</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">BMP Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(43)]
    bool ConvertToBmp([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Convert TIFF To GIF</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">GIF Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(44)]
    bool ConvertToGif([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Convert TIFF To PNG</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">PNG Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(45)]
    bool ConvertToPng([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Get Pixel Color At Specified Position</summary>
    /// <param name="X">X Position in Pixel</param>
    /// <param name="Y">Y Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(46)]
    int GetPixelColor(int X, int Y);
    
    /// <summary>
    /// Get Pixel Color At Specified Position</summary>
    /// <param name="X">X Position in Pixel</param>
    /// <param name="Y">Y Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(47)]
    int GetPixelRed(int X, int Y);
    
    /// <summary>
    /// Get Pixel Color At Specified Position</summary>
    /// <param name="X">X Position in Pixel</param>
    /// <param name="Y">Y Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(48)]
    int GetPixelGreen(int X, int Y);
    
    /// <summary>
    /// Get Pixel Color At Specified Position</summary>
    /// <param name="X">X Position in Pixel</param>
    /// <param name="Y">Y Position in Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(49)]
    int GetPixelBlue(int X, int Y);
    
    /// <summary>
    /// Draw Text To Specified Position</summary>
    /// <param name="X">X Position in Pixel</param>
    /// <param name="Y">Y Position in Pixel</param>
    /// <param name="Text">Text To Draw</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(50)]
    void DrawText(short X, short Y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);
    
    /// <summary>
    /// Convert TIFF to EMF</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">EMF Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(51)]
    bool ConvertToEmf([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Convert TIFF To WMF</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">WMF Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(52)]
    bool ConvertToWmf([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Crop Image</summary>
    /// <param name="Left">Left Position In Pixel</param>
    /// <param name="Top">Top Position In Pixel</param>
    /// <param name="Width">Width To Crop In Pixel</param>
    /// <param name="Height">Height To Crop In Pixel</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(53)]
    void Crop(int Left, int Top, int Width, int Height);
    
    /// <summary>
    /// Save TIFF As EMF</summary>
    /// <param name="FilePath">EMF Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(54)]
    bool SaveAsEmf([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Save TIFF As WMF</summary>
    /// <param name="FilePath">WMF Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(55)]
    bool SaveAsWmf([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Get left position of current image in DTiffViewer.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(56)]
    double GetImageXpos();
    
    /// <summary>
    /// Get top position of current image in DTiffViewer</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(57)]
    double GetImageYpos();
    
    /// <summary>
    /// Get the mouse left position in pixels.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(58)]
    double GetMouseXpos();
    
    /// <summary>
    /// Get the text font count.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(59)]
    int GetTextFontCount();
    
    /// <summary>
    /// Get text font from index</summary>
    /// <param name="Index">the index of the font</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(60)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTextFont(short Index);
    
    /// <summary>
    /// Get the mouse top position in pixels.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(61)]
    double GetMouseYpos();
    
    /// <summary>
    /// Draw Water Mark Text</summary>
    /// <param name="X">Specified x</param>
    /// <param name="Y">Specified y</param>
    /// <param name="Text">Text</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(62)]
    void DrawWaterMarkText(int X, int Y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);
    
    /// <summary>
    /// Draw Outline Text</summary>
    /// <param name="X">Specified x</param>
    /// <param name="Y">Specified y</param>
    /// <param name="Text">Text to draw</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(63)]
    void DrawOutlineText(int X, int Y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);
    
    /// <summary>
    /// Draw Fill Outline Text</summary>
    /// <param name="X">Specified x</param>
    /// <param name="Y">Specified y</param>
    /// <param name="Text">Text</param>
    /// <param name="FillColor">Fill color</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(64)]
    void DrawFillOutlineText(int X, int Y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, int FillColor);
    
    /// <summary>
    /// Draw Shadow Text</summary>
    /// <param name="X">Specified x</param>
    /// <param name="Y">Specified y</param>
    /// <param name="Text">Text</param>
    /// <param name="ShadowColor">Shadow color</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(65)]
    void DrawShadowText(int X, int Y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, int ShadowColor);
    
    /// <summary>
    /// Undo last change</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(66)]
    void Undo();
    
    /// <summary>
    /// Get last change undo</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(67)]
    int GetUndo();
    
    /// <summary>
    /// Get left position of the selected rectangle.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(68)]
    int GetSelectionLeft();
    
    /// <summary>
    /// Get the top position of the selected rectangle.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(69)]
    int GetSelectionTop();
    
    /// <summary>
    /// Get the width of the selected rectangle.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(70)]
    int GetSelectionWidth();
    
    /// <summary>
    /// Get the height of the selected rectangle.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(71)]
    int GetSelectionHeight();
    
    /// <summary>
    /// Fit image to window by width.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(72)]
    void ZoomToFitByWidth();
    
    /// <summary>
    /// Fit image to window by height.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(73)]
    void ZoomToFitByHeight();
    
    /// <summary>
    /// Copy image to clipboard</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(74)]
    void CopyToClipboard();
    
    /// <summary>
    /// Copy selected region image to clipboard</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(75)]
    void CopySelectionToClipboard();
    
    /// <summary>
    /// Get the scroll bar position</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(76)]
    int GetVertScrollBarPos();
    
    /// <summary>
    /// Get the horizon scroll bar position</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(77)]
    int GetHorzScrollBarPos();
    
    /// <summary>
    /// Save the scroll bar position</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(78)]
    void SaveScrollBarPos();
    
    /// <summary>
    /// Reset the scroll bar position</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(79)]
    void RestoreScrollBarPos();
    
    /// <summary>
    /// Set the specific position of the scroll bar position</summary>
    /// <param name="X">X position</param>
    /// <param name="Y">Y position</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(80)]
    void SetScrollBarPos(int X, int Y);
    
    /// <summary>
    /// Export Tiff Page to a certain image format file.</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">DestinationPath</param>
    /// <param name="Type"> Image Type</param>
    /// <param name="Page">Page Number</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(81)]
    bool ExportTiffPage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Type, int Page);
    
    /// <summary>
    /// Get Tiff Thumbnail by page index</summary>
    /// <param name="Page">Page Index</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(82)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffThumbnailName(int Page);
    
    /// <summary>
    /// Get Tiff Thumbnail Count</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(83)]
    int GetTiffThumbnailCount();
    
    /// <summary>
    /// Get Tiff Page Count</summary>
    /// <param name="FilePath">File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(84)]
    int GetTiffPageCount([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Create Tiff Thumbnail</summary>
    /// <param name="FilePath">File Path</param>
    /// <param name="Width">Thumbnail Width</param>
    /// <param name="Height">Thumbnail Height</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(85)]
    bool CreateTiffThumbnail([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath, int Width, int Height);
    
    /// <summary>
    /// Convert TIFF To JPEG</summary>
    /// <param name="SourcePath">TIFF Source File Path</param>
    /// <param name="DestinationPath">JPEG Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(86)]
    bool ConvertToJpeg([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Convert Other Image Format To TIFF</summary>
    /// <param name="SourcePath">Source File Path</param>
    /// <param name="DestinationPath">Tiff File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(87)]
    bool ConvertToTiff([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SourcePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DestinationPath);
    
    /// <summary>
    /// Save Current Image As JPEG</summary>
    /// <param name="FilePath">Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(88)]
    bool SaveAsJpeg([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Save Current Image As TIFF</summary>
    /// <param name="FilePath">Destination File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(89)]
    bool SaveAsTiff([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Clear Current Image</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(90)]
    void ClearImage();
    
    /// <summary>
    /// Get Current Image Width</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(91)]
    int GetCurrentImageWidth();
    
    /// <summary>
    /// Get Current Image Height</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(92)]
    int GetCurrentImageHeight();
    
    /// <summary>
    /// Get Exif DateTime Digitized</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(93)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifDateTimeDigitized();
    
    /// <summary>
    /// Get Exif DateTime Original</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(94)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifDateTimeOrig();
    
    /// <summary>
    /// Get Exif Exposure Bias</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(95)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifExposureBias();
    
    /// <summary>
    /// Get Exif Exposure Program</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(96)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifExposureProg();
    
    /// <summary>
    /// Get Exif Exposure Time</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(97)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifExposureTime();
    
    /// <summary>
    /// Get Exif Flash</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(98)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifFlash();
    
    /// <summary>
    /// Get Exif Focal Length</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(99)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifFocalLength();
    
    /// <summary>
    /// Get Exif ISO Speed</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(100)]
    short GetExifISOSpeed();
    
    /// <summary>
    /// Get Exif Light Source</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(101)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifLightSource();
    
    /// <summary>
    /// Get Exif Max Aperture</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(102)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifMaxAperture();
    
    /// <summary>
    /// Get Exif Metering Mode</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(103)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifMeteringMode();
    
    /// <summary>
    /// Get Exif User Comment</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(104)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifUserComment();
    
    /// <summary>
    /// Get Exif Color Space</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(105)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifColorSpace();
    
    /// <summary>
    /// Get Exif F Number</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(106)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifFNumber();
    
    /// <summary>
    /// Get Exif FPX Version</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(107)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifFPXVer();
    
    /// <summary>
    /// Get Exif Scene Type</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(108)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifSceneType();
    
    /// <summary>
    /// Get Tiff Artist</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(109)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffArtist();
    
    /// <summary>
    /// Get Tiff Copyright</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(110)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffCopyright();
    
    /// <summary>
    /// Get Tiff DateTime</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(111)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffDateTime();
    
    /// <summary>
    /// Get Tiff Description</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(112)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffDescription();
    
    /// <summary>
    /// Get Tiff Document Name</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(113)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffDocumentName();
    
    /// <summary>
    /// Get Tiff Equip Make</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(114)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffEquipMake();
    
    /// <summary>
    /// Get Tiff Equip Model</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(115)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffEquipModel();
    
    /// <summary>
    /// Get Tiff Host Computer</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(116)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffHostComputer();
    
    /// <summary>
    /// Get Tiff Software Used</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(117)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffSoftwareUsed();
    
    /// <summary>
    /// Get Tiff Bits Per Sample</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(118)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffBitsPerSample();
    
    /// <summary>
    /// Get Tiff Fill Order</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(119)]
    short GetTiffFillOrder();
    
    /// <summary>
    /// Get Tiff Image Height</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(120)]
    int GetTiffImageHeight();
    
    /// <summary>
    /// Get Tiff Image Width</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(121)]
    int GetTiffImageWidth();
    
    /// <summary>
    /// Get Tiff Orientation</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(122)]
    short GetTiffOrientation();
    
    /// <summary>
    /// Get Tiff Predictor</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(123)]
    short GetTiffPredictor();
    
    /// <summary>
    /// Get Tiff Page Name</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(124)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffPageName();
    
    /// <summary>
    /// Get Tiff Planar Config</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(125)]
    short GetTiffPlanarConfig();
    
    /// <summary>
    /// Get Tiff Resolution Unit</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(126)]
    short GetTiffResolutionUnit();
    
    /// <summary>
    /// Get Tiff Rows Per Strip</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(127)]
    int GetTiffRowsPerStrip();
    
    /// <summary>
    /// Get Tiff Samples Per Pixel</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(128)]
    int GetTiffSamplesPerPixel();
    
    /// <summary>
    /// Get Tiff Subfile Type</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(129)]
    int GetTiffSubfileType();
    
    /// <summary>
    /// Get Tiff X Position</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(130)]
    int GetTiffXPos();
    
    /// <summary>
    /// Get Tiff X Resolution</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(131)]
    int GetTiffXResolution();
    
    /// <summary>
    /// Get Tiff Y Position</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(132)]
    int GetTiffYPos();
    
    /// <summary>
    /// Get Tiff Y Resolution</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(133)]
    int GetTiffYResolution();
    
    /// <summary>
    /// Get Exif File Source</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(134)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifFileSource();
    
    /// <summary>
    /// Set Tiff Artist</summary>
    /// <param name="Artist">Set TIFF Artist</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(135)]
    void SetTiffArtist([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Artist);
    
    /// <summary>
    /// Set Tiff Copyright</summary>
    /// <param name="Copyright">Set TIFF Copyright</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(136)]
    void SetTiffCopyright([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Copyright);
    
    /// <summary>
    /// Set Tiff Description</summary>
    /// <param name="Description">Set TIFF Description</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(137)]
    void SetTiffDescription([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Description);
    
    /// <summary>
    /// Set Tiff Document Name</summary>
    /// <param name="DocumentName">Set TIFF Document Name</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(138)]
    void SetTiffDocumentName([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DocumentName);
    
    /// <summary>
    /// Set Tiff Equip Make</summary>
    /// <param name="EquipMake">Set Tiff Equip Make</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(139)]
    void SetTiffEquipMake([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string EquipMake);
    
    /// <summary>
    /// Set Tiff Equip Model</summary>
    /// <param name="EquipModel">Tiff Equip Model</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(140)]
    void SetTiffEquipModel([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string EquipModel);
    
    /// <summary>
    /// Set Tiff Host Computer</summary>
    /// <param name="HostComputer">Tiff Host Computer</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(141)]
    void SetTiffHostComputer([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string HostComputer);
    
    /// <summary>
    /// Set Tiff Software Used</summary>
    /// <param name="SoftwareUsed">Tiff Software Used</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(142)]
    void SetTiffSoftwareUsed([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SoftwareUsed);
    
    /// <summary>
    /// Set Tiff Date Time</summary>
    /// <param name="DateTime">Tiff Date Time</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(143)]
    void SetTiffDateTime([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DateTime);
    
    /// <summary>
    /// Get Exif Ver</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(144)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetExifVer();
    
    /// <summary>
    /// Get Tiff Page Number</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(145)]
    int GetTiffPageNumber();
    
    /// <summary>
    /// Get Tiff Compression</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(146)]
    int GetTiffCompression();
    
    /// <summary>
    /// Get Tiff Photometric</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(147)]
    short GetTiffPhotoMetric();
    
    /// <summary>
    /// Load From File</summary>
    /// <param name="FilePath">Source File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(148)]
    void LoadImage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Adjust Image Fit To Control Window</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(149)]
    void FitToWindow();
    
    /// <summary>
    /// Print To Default Printer</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(150)]
    bool PrintToDefaultPrinter();
    
    /// <summary>
    /// Load Image With Specified Ratio</summary>
    /// <param name="FilePath">Source File Path</param>
    /// <param name="Ratio">Ratio: 1/2, 1/4, or 1/8</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(151)]
    void LoadImageWithRatio([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath, short Ratio);
    
    /// <summary>
    /// Print To Default Printer By Specified Size</summary>
    /// <param name="Width">Printed Width In Unit</param>
    /// <param name="Height">Printed Height In Unit</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(152)]
    bool PrintToDefaultPrinterBySize(int Width, int Height);
    
    /// <summary>
    /// Load TIFF From File</summary>
    /// <param name="FilePath">Source File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(153)]
    void LoadTIF([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Resize Image</summary>
    /// <param name="NewWidth">Pass a WidthValue to this parameter to resize the image to the specified width.</param>
    /// <param name="NewHeight">Pass a HeightValue to this parameter to resize the image to the specified height.</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(154)]
    void VFPResize(int NewWidth, int NewHeight);
    
    /// <summary>
    /// Check Whether The File Is Valid</summary>
    /// <param name="FilePath">Source File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(155)]
    bool CheckValidFormat([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath);
    
    /// <summary>
    /// Load Tiff Page For DIB By Page Index</summary>
    /// <param name="FilePath">Image path</param>
    /// <param name="Page">Specified Page Number</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(156)]
    void LoadTiffPage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath, int Page);
    
    /// <summary>
    /// Load Tiff Page For DIB By Page Index</summary>
    /// <param name="FilePath">Image path</param>
    /// <param name="Page">Specified Page Number</param>
    /// <param name="Ratio">Ratio: 1/2, 1/4, or 1/8</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(157)]
    void LoadTiffPageWithRatio([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath, int Page, short Ratio);
    
    /// <summary>
    /// Rotate image by specified angle.</summary>
    /// <param name="Angle">Angle degree</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(158)]
    void RotateByAngle(int Angle);
    
    /// <summary>
    /// Load image from url</summary>
    /// <param name="Url">URL Address</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(159)]
    void LoadImageFromUrl([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Url);
    
    /// <summary>
    /// Load tiff page from url</summary>
    /// <param name="Url">URL Address</param>
    /// <param name="Page">Page Number</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(160)]
    void LoadTiffPageFromUrl([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Url, int Page);
    
    /// <summary>
    /// Login ftp server</summary>
    /// <param name="ServerName">FTP Server Name</param>
    /// <param name="UserName">User Name</param>
    /// <param name="Password">Password</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(161)]
    short FtpLogin([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ServerName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string UserName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Password);
    
    /// <summary>
    /// Logoff ftp server</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(162)]
    short FtpLogoff();
    
    /// <summary>
    /// Load image from ftp server</summary>
    /// <param name="RemoteFilePath">Remote File Path</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(163)]
    void LoadImageFromFtp([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string RemoteFilePath);
    
    /// <summary>
    /// Set image resolution.</summary>
    /// <param name="HResolution">Horizontal Resolution</param>
    /// <param name="VResolution">Vertical Resolution</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(164)]
    void SetResolution(int HResolution, int VResolution);
    
    /// <summary>
    /// Get horizontal resolution</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(165)]
    int GetHResolution();
    
    /// <summary>
    /// Get vertical resolution</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(166)]
    int GetVResolution();
    
    /// <summary>
    /// Draw rotate text</summary>
    /// <param name="X">X Position</param>
    /// <param name="Y">Y Position</param>
    /// <param name="Text">Text To Draw</param>
    /// <param name="Degree">Degree</param>
    /// <param name="IsClockwise">True:Clockwise False:Counterclockwise</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(167)]
    void DrawRotateText(short X, short Y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, short Degree, bool IsClockwise);
    
    /// <summary>
    /// Get tiff page count from url</summary>
    /// <param name="Url">Url Address</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(168)]
    int GetTiffPageCountFromUrl([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Url);
    
    /// <summary>
    /// Get current page number</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(169)]
    int GetCurrentPageNumber();
    
    /// <summary>
    /// Print image to print server with default setting.</summary>
    /// <param name="PrintServerName">Print server name</param>
    /// <param name="PrinterName">Printer name</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(170)]
    bool PrintToPrintServer([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PrintServerName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PrinterName);
    
    /// <summary>
    /// Print image to print server with specified size.</summary>
    /// <param name="PrintServerName">Print server name</param>
    /// <param name="PrinterName">Printer name</param>
    /// <param name="Width">Print width</param>
    /// <param name="Height">Print height</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(171)]
    bool PrintToPrintServerBySize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PrintServerName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PrinterName, int Width, int Height);
    
    /// <summary>
    /// Paste from clipboard</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(172)]
    void PasteFromClipboard();
    
    /// <summary>
    /// Copy image to HBITMAP</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(173)]
    int CopyToHBITMAP();
    
    /// <summary>
    /// Copy selected region to HBITMAP</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(174)]
    int CopySelectionToHBITMAP();
    
    /// <summary>
    /// Set title of the picture</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(175)]
    void SetTiffTitle([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Title);
    
    /// <summary>
    /// Get title of the picture</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(176)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffTitle();
    
    /// <summary>
    /// Load the image from database's field</summary>
    /// <param name="Field">Database Field</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(177)]
    void LoadImageFromDb([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object Field);
    
    /// <summary>
    /// Save the image file to database's field.</summary>
    /// <param name="FilePath">Image Path</param>
    /// <param name="Field">Database Field</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(178)]
    bool SaveImageToDb([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] object Field);
    
    /// <summary>
    /// Noisy the image</summary>
    /// <param name="Value">Noisy value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(179)]
    void Noisy(short Value);
    
    /// <summary>
    /// Draw the image as oilpaint</summary>
    /// <param name="Value">oilpaint value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(180)]
    void OilPaint(short Value);
    
    /// <summary>
    /// Draw the image as splashed</summary>
    /// <param name="Value">splash value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(181)]
    void Splash(short Value);
    
    /// <summary>
    /// Posterize the image</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(182)]
    void Posterize(short Value);
    
    /// <summary>
    /// Convert image to 3D grid</summary>
    /// <param name="Size">Value</param>
    /// <param name="Depth">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(183)]
    void Grid3D(short Size, short Depth);
    
    /// <summary>
    /// Shift the image X position</summary>
    /// <param name="Value">Moving Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(184)]
    void Shift(short Value);
    
    /// <summary>
    /// Change the Image As lens effect.</summary>
    /// <param name="Value">returning zoom size by pixels</param>
    /// <param name="KeepBack">KeepBack</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(185)]
    void Lens(double Value, bool KeepBack);
    
    /// <summary>
    /// Change the Image As Cylinder effect.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(186)]
    void Cylinder();
    
    /// <summary>
    /// Adjust the image by whirl and pinch.</summary>
    /// <param name="Whirl">whirl value</param>
    /// <param name="Pinch">pinch value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(187)]
    void WhirlPinch(double Whirl, double Pinch);
    
    /// <summary>
    /// Change image be fractal features.</summary>
    /// <param name="Value">fractal value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(188)]
    void FractalTrace(short Value);
    
    /// <summary>
    /// Reproduce the image by 3-color</summary>
    /// <param name="Value">value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(189)]
    void Illusion(short Value);
    
    /// <summary>
    /// Change the image to Ripple effects.</summary>
    /// <param name="WaveLength">Wave Length value</param>
    /// <param name="Amplitude">Amplitude value</param>
    /// <param name="IsSine">True:for Sine False: for Cosine</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(190)]
    void Ripple(short WaveLength, short Amplitude, bool IsSine);
    
    /// <summary>
    /// Change the image to Wave effects.</summary>
    /// <param name="WaveLength">Wave Length value</param>
    /// <param name="Amplitude">Amplitude value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(191)]
    void Wave(short WaveLength, short Amplitude);
    
    /// <summary>
    /// Change the image to Lens Flare effects.</summary>
    /// <param name="X">X Position</param>
    /// <param name="Y">Y Position</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(192)]
    void LensFlare(int X, int Y);
    
    /// <summary>
    /// Change the image to be TileReflection features.</summary>
    /// <param name="Angle">Angle value</param>
    /// <param name="SquareSize">Square Size</param>
    /// <param name="Curvature">Curvature value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(193)]
    void TileReflection(short Angle, short SquareSize, short Curvature);
    
    /// <summary>
    /// Make the half tone effect to image.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(194)]
    void Halftone();
    
    /// <summary>
    /// Detect the edges of the image.</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(195)]
    void EdgeDetect(short Value);
    
    /// <summary>
    /// Add Lamination of the image.</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(196)]
    void Solarize(short Value);
    
    /// <summary>
    /// Draw video effects.</summary>
    /// <param name="Type">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(197)]
    void Video(short Type);
    
    /// <summary>
    /// Change the image to Inner Bevel features</summary>
    /// <param name="Width">Width value</param>
    /// <param name="Smooth">Smooth value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(198)]
    void InnerBevel(short Width, short Smooth);
    
    /// <summary>
    /// Apply Blur effect to image by zoom type.</summary>
    /// <param name="Value">Zoom value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(199)]
    void BlurZoom(short Value);
    
    /// <summary>
    /// Make the blur effect to the image by radial.</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(200)]
    void BlurRadial(short Value);
    
    /// <summary>
    /// Change the image to guassian to bluring effect.</summary>
    /// <param name="Horizontal">Horizontal Value</param>
    /// <param name="Vertical">Vertical Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(201)]
    void BlurGauss(short Horizontal, short Vertical);
    
    /// <summary>
    /// Use box to change the image to blur.</summary>
    /// <param name="Value">Value</param>
    /// <param name="CopyEdge">True:Copy False:Not Copy</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(202)]
    void BlurBox(short Value, bool CopyEdge);
    
    /// <summary>
    /// Blur image by motion.</summary>
    /// <param name="Value">Value</param>
    /// <param name="DirectionLeft">True:Left False:Right</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(203)]
    void BlurMotion(short Value, bool DirectionLeft);
    
    /// <summary>
    /// Sharp Image</summary>
    /// <param name="Value">sharp value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(204)]
    void Sharp(short Value);
    
    /// <summary>
    /// Make the mosaic feature to the image.</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(205)]
    void Mosaic(short Value);
    
    /// <summary>
    /// Change image to high contrast mode automatically.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(206)]
    void AutoContrast();
    
    /// <summary>
    /// Change image by color enhance.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(207)]
    void AutoColorEnhance();
    
    /// <summary>
    /// Add Blind effect for the image.</summary>
    /// <param name="Vertical">True:Vertical False:Horizon</param>
    /// <param name="Width">Blind Width</param>
    /// <param name="Opacity">Blind Opacity</param>
    /// <param name="BlindColor">Blind Color</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(208)]
    void Blind(bool Vertical, short Width, short Opacity, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint BlindColor);
    
    /// <summary>
    /// Add Gamma effect for the image.</summary>
    /// <param name="Value">Value</param>
    /// <param name="Type">Color Type(0:Red,1:Green,2:Blue)</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(209)]
    void Gamma(double Value, short Type);
    
    /// <summary>
    /// Adjust image to change contrast mode.</summary>
    /// <param name="Value">Value</param>
    /// <param name="Type">Color Type(0:Red,1:Green,2:Blue)</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(210)]
    void Contrast(short Value, short Type);
    
    /// <summary>
    /// Adjust image to change Brightness mode.</summary>
    /// <param name="Value">Value</param>
    /// <param name="Type">Color Type(0:Red,1:Green,2:Blue)</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(211)]
    void Brightness(short Value, short Type);
    
    /// <summary>
    /// Change image to decrease hue and saturation mode</summary>
    /// <param name="Hue">Value</param>
    /// <param name="Saturation">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(212)]
    void HueSaturation(short Hue, short Saturation);
    
    /// <summary>
    /// Change image as Emboss effect.</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(213)]
    void Emboss(short Value);
    
    /// <summary>
    /// Use Median filter effect to the image.</summary>
    /// <param name="Value">Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(214)]
    void MedianFilter(short Value);
    
    /// <summary>
    /// Change image color level effect.</summary>
    /// <param name="Auto">True:Automatic False:Custom</param>
    /// <param name="Low">Low Value</param>
    /// <param name="High">High Value</param>
    /// <param name="Type">Color Type(0:Red,1:Green,2:Blue,3:Luminance)</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(215)]
    void ColorLevel(bool Auto, short Low, short High, short Type);
    
    /// <summary>
    /// Change image to ColorTone</summary>
    /// <param name="ColorTone">ColorTone</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(216)]
    void ColorTone([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint ColorTone);
    
    /// <summary>
    /// Change the image by adjusting color balance effect.</summary>
    /// <param name="PreLum">True:Preserve Luminance False:Not PreLum</param>
    /// <param name="Type">Color Type(0:Red,1:Green,2:Blue)</param>
    /// <param name="Red">Red Value</param>
    /// <param name="Green">Green Value</param>
    /// <param name="Blue">Blue Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(217)]
    void ColorBalance(bool PreLum, short Type, short Red, short Green, short Blue);
    
    /// <summary>
    /// Change the image as ribbon effect.</summary>
    /// <param name="Swing">Swing Value</param>
    /// <param name="Frequency">Frequency Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(218)]
    void Ribbon(short Swing, short Frequency);
    
    /// <summary>
    /// Change image as soft glow effect.</summary>
    /// <param name="Radius">Radius</param>
    /// <param name="Brightness">Brightness</param>
    /// <param name="Contrast">Contrast</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(219)]
    void SoftGlow(short Radius, short Brightness, short Contrast);
    
    /// <summary>
    /// Set blue color to specified value</summary>
    /// <param name="Blue">Blue Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(220)]
    void SetBlue(short Blue);
    
    /// <summary>
    /// Set red color to specified value</summary>
    /// <param name="Red">Red Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(221)]
    void SetRed(short Red);
    
    /// <summary>
    /// Set green color to specified value</summary>
    /// <param name="Green">Green Value</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(222)]
    void SetGreen(short Green);
    
    /// <summary>
    /// Set threshold of the image conductor.</summary>
    /// <param name="Threshold">Threshold</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(223)]
    void SetThreshold(double Threshold);
    
    /// <summary>
    /// Invert the color of the image.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(224)]
    void Invert();
    
    /// <summary>
    /// Convert image to 8-bit grayscaled</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(225)]
    void ConvertImageTo8BitGray();
    
    /// <summary>
    /// Convert image to 16-bit</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(226)]
    void ConvertImageTo16Bit();
    
    /// <summary>
    /// Convert image to 24 bit</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(227)]
    void ConvertImageTo24Bit();
    
    /// <summary>
    /// Convert image to 32-Bit</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(228)]
    void ConvertImageTo32Bit();
    
    /// <summary>
    /// Get BPP</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(229)]
    short GetBpp();
    
    /// <summary>
    /// Print Image By Specified Width And Height(Unit by inch)</summary>
    /// <param name="Width">Printed Width In Inch</param>
    /// <param name="Height">Printed Height In Inch</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(230)]
    bool PrintImageByInch(double Width, double Height);
    
    /// <summary>
    /// Print To Default Printer By Specified Size(Unit by inch)</summary>
    /// <param name="Width">Printed Width In Inch</param>
    /// <param name="Height">Printed Height In Inch</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(231)]
    bool PrintToDefaultPrinterByInch(double Width, double Height);
    
    /// <summary>
    /// Check whether control has image</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(232)]
    bool HaveImage();
    
    /// <summary>
    /// Print Image By Specified Width And Height(Unit by cm)</summary>
    /// <param name="Width">Printed Width In Cm</param>
    /// <param name="Height">Printed Height In Cm</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(233)]
    bool PrintImageByCm(double Width, double Height);
    
    /// <summary>
    /// Create new image</summary>
    /// <param name="Width">Image Width</param>
    /// <param name="Height">Image Height</param>
    /// <param name="Dpi">Image DPI</param>
    /// <param name="BackColor">Image Background Color</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(234)]
    void NewImage(short Width, short Height, short Dpi, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint BackColor);
    
    /// <summary>
    /// Recolor the specified color</summary>
    /// <param name="OriginalColor">OriginalColor</param>
    /// <param name="NewColor">NewColor</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(235)]
    void Recolor(int OriginalColor, int NewColor);
    
    /// <summary>
    /// Print To Default Printer By Specified Size(Unit by Cm)</summary>
    /// <param name="Width">Printed Width In Cm</param>
    /// <param name="Height">Printed Height In Cm</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(236)]
    bool PrintToDefaultPrinterByCm(double Width, double Height);
    
    /// <summary>
    /// Get Tiff Thumbnail by page index</summary>
    /// <param name="Page">Page Index</param>
    /// <param name="SpecifyFolder">Specified Folder</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(237)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    string GetTiffThumbnailNameWithFolder(int Page, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SpecifyFolder);
    
    /// <summary>
    /// Create Tiff Thumbnail</summary>
    /// <param name="FilePath">File Path</param>
    /// <param name="Width">Thumbnail Width</param>
    /// <param name="Height">Thumbnail Height</param>
    /// <param name="SpecifyFolder">Specified Folder</param>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(238)]
    bool CreateTiffThumbnailWithFolder([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FilePath, int Width, int Height, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SpecifyFolder);
    
    /// <summary>
    /// Display the About box.</summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(-552)]
    void AboutBox();
  }
}
