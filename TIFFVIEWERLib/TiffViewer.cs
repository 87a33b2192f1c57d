namespace TIFFVIEWERLib
{
  using System.Runtime.InteropServices;
  
  
  /// <summary>
  /// Coclass interface of the TiffViewer control.</summary>
  [System.Runtime.InteropServices.ComImportAttribute()]
  [System.Runtime.InteropServices.GuidAttribute("3C06F849-2B55-491F-B421-E1E2948329D1")]
  [System.Runtime.InteropServices.CoClassAttribute(typeof(TIFFVIEWERLib.TiffViewerClass))]
  public interface TiffViewer : TIFFVIEWERLib._DTiffViewer, TIFFVIEWERLib._DTiffViewerEvents_Event
  {
  }
  
  /// <summary>
  /// Event interface of the TiffViewer control.</summary>
  [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4112)))]
  [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
  public interface _DTiffViewerEvents
  {
  }
  
  /// <summary>
  /// Event interface of the TiffViewer control as .NET events.</summary>
  [System.Runtime.InteropServices.ComVisibleAttribute(false)]
  public interface _DTiffViewerEvents_Event
  {
  }
}
