namespace GdPicturePro5
{
    using System.Runtime.InteropServices;

    // The coclass interfaces: each names its control's default interface and events, and the class
    // that creates it.

    [ComImport, Guid("FA9C5D3A-B693-4EFE-A4CF-7B5AC8CF25BA"), CoClass(typeof(ImagingClass))]
    public interface Imaging : _Imaging, __Imaging_Event
    {
    }

    [ComImport, Guid("078AFE0C-6893-4113-8B88-34D98B55D61F"), CoClass(typeof(GdViewerClass))]
    public interface GdViewer : _GdViewer, __GdViewer_Event
    {
    }

    [ComImport, Guid("B0DFDE80-1723-4791-AB69-E89E09188D79"), CoClass(typeof(GdViewerCntClass))]
    public interface GdViewerCnt : _GdViewerCnt, __GdViewerCnt_Event
    {
    }

    [ComImport, Guid("E06C77CD-466C-4293-8630-6CBACA630007"), CoClass(typeof(cImagingClass))]
    public interface cImaging : _cImaging
    {
    }

    /// <summary>
    /// The Imaging control's event source. It declares no events; the connection point is found
    /// by this IID.
    /// </summary>
    [ComImport, Guid("15125BEC-8483-4AE2-BFE2-7FAAF1443056"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __Imaging
    {
    }

    [ComVisible(false), ComEventInterface(typeof(__Imaging), typeof(__Imaging_EventProvider))]
    public interface __Imaging_Event
    {
    }

    [ComVisible(false)]
    public interface __GdViewer_Event
    {
    }

    [ComVisible(false)]
    public interface __GdViewerCnt_Event
    {
    }
}
