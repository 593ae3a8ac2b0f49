/*
 * Declares a managed view of a COM image-viewer control's dual interface, so .NET code can load
 * images from files, streams, byte arrays, URLs, FTP and GDI handles, then zoom, scroll, rotate,
 * select rectangles, print and read tag metadata through one object reference. No member has a
 * managed body: the runtime forwards each call to the COM object and converts arguments using the
 * marshaling attributes. Results come back in three ways: a GdPictureStatus return, a plain int,
 * bool, float or string return, or values written into ref parameters. The binding depends on the
 * Guid, the DispIds and the order of declaration all matching the COM type library.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// The Guid must equal the interface ID the COM object answers to, or the runtime's cast to
    /// this interface fails. FDual means callers can bind either through vtable slots, which follow
    /// declaration order, or through IDispatch using the DispIds. Inserting, removing or reordering
    /// members therefore shifts every later slot. FHidden only hides the interface from type
    /// browsers, and FNonExtensible says the dispatch side exposes no members beyond those
    /// described.
    /// </summary>
    [Guid("078AFE0C-6893-4113-8B88-34D98B55D61F")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface _GdViewer
    {
        /// <summary>
        /// MethodImplOptions.InternalCall with MethodCodeType.Runtime is how a ComImport interface
        /// marks members the CLR implements itself, as a call into the COM object, so none of these
        /// declarations may be given a managed body.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030031)]
        void Terminate();
        /// <summary>
        /// The four frame-stepping calls take no arguments, so which frame comes next is kept
        /// inside the COM object and not passed by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030032)]
        GdPictureStatus DisplayNextFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030033)]
        GdPictureStatus DisplayPreviousFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030034)]
        GdPictureStatus DisplayFirstFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030035)]
        GdPictureStatus DisplayLastFrame();
        /// <summary>
        /// nFrame is an index into the frames counted by GetTotalFrame; this signature does not fix
        /// whether the first frame is 0 or 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030036)]
        GdPictureStatus DisplayFrame([In] int nFrame);
        /// <summary>
        /// The interface pointer is marshaled in both directions, so the COM side may hand back a
        /// different StdPicture object than the one passed, and the caller's variable is
        /// overwritten on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030037)]
        GdPictureStatus DisplayFromStdPicture([MarshalAs(UnmanagedType.Interface), In, Out] ref StdPicture oStdPicture);
        /// <summary>
        /// CloseImage, CloseImageEx and ImageClosed are all parameterless and void, so any failure
        /// while closing cannot be reported through a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030038)]
        void CloseImage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030039)]
        void CloseImageEx();
        [DispId(0x6003003a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImageClosed();
        /// <summary>
        /// The bool return crosses COM as a VARIANT_BOOL and is converted back to a managed bool by
        /// the interop layer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003b)]
        bool isRectDrawed();
        /// <summary>
        /// All four arguments are [In, Out] refs: the caller must pass assignable variables, their
        /// starting values are sent across, and the control writes the current displayed area back
        /// into them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003c)]
        void GetDisplayedArea([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
        /// <summary>
        /// Same shape as GetDisplayedArea but with float refs, so callers must declare float
        /// variables; passing the int versions will not compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003d)]
        void GetDisplayedAreaMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);
        /// <summary>
        /// Returns all four rectangle values in one round trip; GetRectX, GetRectY, GetRectHeight
        /// and GetRectWidth each return one of them, costing one COM call apiece.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003e)]
        void GetRectValues([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003f)]
        int GetRectX();
        /// <summary>
        /// Note the DispId order here is height before width; the declaration order must stay as
        /// written to keep vtable slots aligned.
        /// </summary>
        [DispId(0x60030040), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetRectY();
        [DispId(0x60030041), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetRectHeight();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030042)]
        int GetRectWidth();
        /// <summary>
        /// Float counterpart of GetRectValues; SetRectValuesMM takes the same four quantities by
        /// value to write them back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030043)]
        void GetRectValuesMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030044)]
        void SetRectValuesMM([In] float nLeft, [In] float nTop, [In] float nWidth, [In] float nHeight);
        /// <summary>
        /// The Object variants pair as get and set just like GetRectValues and SetRectValues, but
        /// read and write a separate set of four ints.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GetRectValuesObject([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
        /// <summary>
        /// Takes its four values by value, so nothing is written back; read them again with
        /// GetRectValues to see what the control kept.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030046)]
        void SetRectValues([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030047)]
        void SetRectValuesObject([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// PlayGif reports a GdPictureStatus while StopGif returns nothing, so only starting
        /// playback can signal failure.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030048)]
        GdPictureStatus PlayGif();
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void StopGif();
        /// <summary>
        /// The stream is marshaled as a raw IUnknown pointer, so any object the runtime can expose
        /// to COM is accepted at compile time; no managed type check narrows it.
        /// </summary>
        [DispId(0x6003004a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus DisplayFromStream([MarshalAs(UnmanagedType.IUnknown), In] object oStream);
        /// <summary>
        /// Same marshaling as DisplayFromStream; only the member, and therefore the DispId and
        /// vtable slot, differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003004b)]
        GdPictureStatus DisplayFromStreamICM([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);
        /// <summary>
        /// Parameterless and void, so it gives no indication whether a URL load was in progress.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003004c)]
        void DisplayFromURLStop();
        /// <summary>
        /// Host, path, login and password all cross as BSTRs. The last three parameters are
        /// optional: omitted login and password take the empty-string default and the port defaults
        /// to 0x15, decimal 21, the usual FTP control port.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003004d)]
        GdPictureStatus DisplayFromFTP([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string sLogin, [MarshalAs(UnmanagedType.BStr), Optional, In, DefaultParameterValue("")] string sPassword, [Optional, DefaultParameterValue(0x15), In] int nFTPPort);
        /// <summary>
        /// Plain int passed by value; the signature sets no range, so any limits are enforced, if
        /// at all, on the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003004e)]
        void SetHttpTransfertBufferSize([In] int nBuffersize);
        /// <summary>
        /// Affects later FTP transfers only through state held in the COM object, so it must be
        /// called before DisplayFromFTP to matter for that call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003004f)]
        void SetFtpPassiveMode([In] bool bPassiveMode);
        /// <summary>
        /// The port is optional and defaults to 80 when a caller omits it, so DisplayFromURL(host,
        /// path) is a legal two-argument call from C#.
        /// </summary>
        [DispId(0x60030050), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus DisplayFromURL([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [Optional, In, DefaultParameterValue(80)] int nHTTPPort);
        /// <summary>
        /// A System.Array passed by ref is marshaled as a SAFEARRAY in both directions, so the
        /// callee may replace the array. Unlike most Display calls this returns a plain int, not
        /// GdPictureStatus.
        /// </summary>
        [DispId(0x60030051), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int DisplayFromByteArray([In, Out] ref Array arBytes);
        [DispId(0x60030052), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int DisplayFromByteArrayICM([In, Out] ref Array arBytes);
        /// <summary>
        /// The path is sent as a BSTR; a relative path is resolved by the COM process, not by any
        /// managed working-directory logic.
        /// </summary>
        [DispId(0x60030053), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus DisplayFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x60030054), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus DisplayFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// The password is optional with an empty-string default, so DisplayFromPdfFile can be
        /// called with just the path.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030055)]
        GdPictureStatus DisplayFromPdfFile([In, MarshalAs(UnmanagedType.BStr)] string sPdfFilePath, [In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string sPassword);
        /// <summary>
        /// nImageID is the same int type GetNativeImage returns and SetNativeImage takes, so an
        /// identifier read from one can be handed to the others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030056)]
        GdPictureStatus DisplayFromGdPictureImage([In] int nImageID);
        /// <summary>
        /// The bitmap handle travels as a 32-bit int, matching the int that GetHBitmap returns and
        /// DeleteHBitmap takes.
        /// </summary>
        [DispId(0x60030057), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus DisplayFromHBitmap([In] int nHbitmap);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030058)]
        GdPictureStatus DisplayFromClipboardData();
        /// <summary>
        /// nGdiDibRef is passed by value as an int; nothing on this side checks that it refers to a
        /// live DIB.
        /// </summary>
        [DispId(0x60030059), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus DisplayFromGdiDib([In] int nGdiDibRef);
        /// <summary>
        /// ZoomIN and ZoomOUT take no step size, so the increment is decided by the COM object.
        /// </summary>
        [DispId(0x6003005a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus ZoomIN();
        [DispId(0x6003005b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus ZoomOUT();
        /// <summary>
        /// nZoomPercent is a float percentage, so fractional values such as 12.5 can be passed;
        /// GetMaxZoom reports the upper limit as a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003005c)]
        GdPictureStatus SetZoom([In] float nZoomPercent);
        [DispId(0x6003005d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ClearRect();
        [DispId(0x6003005e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus SetZoom100();
        /// <summary>
        /// The SetZoom* fit variants are parameterless and all return GdPictureStatus, so the
        /// control's own size decides the resulting zoom.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003005f)]
        GdPictureStatus SetZoomFitControl();
        [DispId(0x60030060), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus SetZoomWidthControl();
        [DispId(0x60030061), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus SetZoomHeightControl();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030062)]
        GdPictureStatus SetZoomControl();
        /// <summary>
        /// The key is sent as a BSTR and the outcome comes back as a bool; GetLicenseMode reads the
        /// resulting mode as an int.
        /// </summary>
        [DispId(0x60030063), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetLicenseNumber([MarshalAs(UnmanagedType.BStr), In] string sKey);
        [DispId(0x60030064), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Copy2Clipboard();
        /// <summary>
        /// Source region is given as left, top, width and height by value; Copy2Clipboard is the
        /// parameterless whole-image form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030065)]
        void CopyRegion2Clipboard([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// Gives the frame count that bounds DisplayFrame's nFrame and the frame-stepping calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030066)]
        int GetTotalFrame();
        /// <summary>
        /// Returns a status, unlike Refresh and Clear which are void, so only Redraw can report a
        /// failure to the caller.
        /// </summary>
        [DispId(0x60030067), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus Redraw();
        /// <summary>
        /// The rotation and flip calls take no arguments; each fixed angle has its own member and
        /// DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030068)]
        GdPictureStatus Rotate90();
        [DispId(0x60030069), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus Rotate180();
        [DispId(0x6003006a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus Rotate270();
        [DispId(0x6003006b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus FlipX();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003006c)]
        GdPictureStatus FlipX90();
        [DispId(0x6003006d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus FlipX180();
        [DispId(0x6003006e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus FlipX270();
        /// <summary>
        /// The colour is one packed int passed by value; the signature does not say which byte
        /// holds which channel.
        /// </summary>
        [DispId(0x6003006f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetBackGroundColor([In] int nRGBColor);
        /// <summary>
        /// GetNativeImage and SetNativeImage pair around the int image identifier also used by
        /// DisplayFromGdPictureImage.
        /// </summary>
        [DispId(0x60030070), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetNativeImage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030071)]
        GdPictureStatus SetNativeImage([In] int nImageID);
        /// <summary>
        /// The Max getters give the upper bound for the positions later passed to
        /// SetHScrollBarPosition and SetVScrollBarPosition.
        /// </summary>
        [DispId(0x60030072), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetHScrollBarMaxPosition();
        [DispId(0x60030073), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetVScrollBarMaxPosition();
        [DispId(0x60030074), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetHScrollBarPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030075)]
        int GetVScrollBarPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030076)]
        void SetHScrollBarPosition([In] int nNewHPosition);
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetVScrollBarPosition([In] int nNewVPosition);
        /// <summary>
        /// Sets both positions in one COM call instead of two separate calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030078)]
        void SetHVScrollBarPosition([In] int nNewHPosition, [In] int nNewVPosition);
        /// <summary>
        /// ZoomRect takes no arguments, while ZoomArea below takes explicit left, top, width and
        /// height ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030079)]
        GdPictureStatus ZoomRect();
        [DispId(0x6003007a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        GdPictureStatus ZoomArea([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// The print settings below only change state held by the COM object; they take effect on a
        /// later PrintImage or PrintImageDialog call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003007b)]
        void PrintSetAutoRotation([In] bool bAutoRotation);
        /// <summary>
        /// Paper width and height are floats by value; PrintGetPaperWidth and PrintGetPaperHeight
        /// read them back as floats.
        /// </summary>
        [DispId(0x6003007c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetUserPaperSize([In] float nPaperWidth, [In] float nPaperHeight);
        /// <summary>
        /// Returns a bool, so an unsupported bin can be reported, unlike most void PrintSet calls.
        /// </summary>
        [DispId(0x6003007d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintSetPaperBin([In] int nPaperBin);
        [DispId(0x6003007e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PrintGetPaperBin();
        [DispId(0x6003007f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float PrintGetPaperHeight();
        [DispId(0x60030080), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float PrintGetPaperWidth();
        [DispId(0x60030081), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PrintGetImageAlignment();
        [DispId(0x60030082), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetImageAlignment([In] int nImageAlignment);
        /// <summary>
        /// Orientation is the only print setting taken as a short (16-bit) rather than an int.
        /// </summary>
        [DispId(0x60030083), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetOrientation([In] short nOrientation);
        /// <summary>
        /// PrintQuality is an enum and crosses COM as its underlying integral value;
        /// PrintSetQuality takes the same type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030084)]
        PrintQuality PrintGetQuality();
        /// <summary>
        /// The returned BSTR is converted to a managed string by the interop layer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030085)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetDocumentName();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030086)]
        void PrintSetDocumentName([In, MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        [DispId(0x60030087), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetQuality([In] PrintQuality nQuality);
        [DispId(0x60030088), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PrintGetColorMode();
        [DispId(0x60030089), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetColorMode([In] int nColorMode);
        /// <summary>
        /// Copies go in as an int by value, with PrintGetCopies reading the current value back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003008a)]
        void PrintSetCopies([In] int nCopies);
        [DispId(0x6003008b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PrintGetCopies();
        /// <summary>
        /// PrinterStatus is a separate enum from GdPictureStatus, so print status and display
        /// status are checked with different types.
        /// </summary>
        [DispId(0x6003008c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        PrinterStatus PrintGetStat();
        [DispId(0x6003008d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetDuplexMode([In] int nDuplexMode);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003008e)]
        int PrintGetDuplexMode();
        /// <summary>
        /// Returns a bool, so choosing a printer name that cannot be selected can be detected;
        /// PrintGetActivePrinter reads the current name back as a string.
        /// </summary>
        [DispId(0x6003008f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintSetActivePrinter([MarshalAs(UnmanagedType.BStr), In] string sPrinterName);
        /// <summary>
        /// Page range is two ints by value; nothing in the signature requires nFrom to be at most
        /// nTo.
        /// </summary>
        [DispId(0x60030090), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetFromToPage([In] int nFrom, [In] int nTo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030091)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetActivePrinter();
        /// <summary>
        /// Both margins are [In, Out] float refs that the COM side overwrites with the current
        /// values.
        /// </summary>
        [DispId(0x60030092), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintGetMargins([In, Out] ref float nLeftMargin, [In, Out] ref float nTopMargin);
        /// <summary>
        /// PrintGetPrintersCount and PrintGetPrinterName together enumerate printers; the signature
        /// does not fix whether nPrinterNo starts at 0 or 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030093)]
        int PrintGetPrintersCount();
        [DispId(0x60030094), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetPrinterName([In] int nPrinterNo);
        /// <summary>
        /// PrintSetStdPaperSize takes an int code while PrintSetUserPaperSize takes explicit float
        /// dimensions; PrintGetPaperSize returns the int form.
        /// </summary>
        [DispId(0x60030095), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintSetStdPaperSize([In] int nPaperSize);
        [DispId(0x60030096), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PrintGetPaperSize();
        /// <summary>
        /// The Dialog variants return bool, so the caller learns whether printing went ahead; the
        /// non-dialog PrintImage forms below are void.
        /// </summary>
        [DispId(0x60030097), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintImageDialog();
        [DispId(0x60030098), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintImageDialogFit();
        /// <summary>
        /// Destination X, Y, width and height are all floats by value; PrintImageBySize takes the
        /// same four values without the bool result.
        /// </summary>
        [DispId(0x60030099), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintImageDialogBySize([In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003009a)]
        void PrintImage();
        [DispId(0x6003009b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PrintImageFit();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003009c)]
        void PrintImageBySize([In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
        /// <summary>
        /// The 2Printer variants name the target printer per call as a BSTR and return bool for the
        /// outcome.
        /// </summary>
        [DispId(0x6003009d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintImage2Printer([MarshalAs(UnmanagedType.BStr), In] string sPrinterName);
        [DispId(0x6003009e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PrintImageBySize2Printer([MarshalAs(UnmanagedType.BStr), In] string sPrinterName, [In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
        [DispId(0x6003009f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CenterOnRect();
        /// <summary>
        /// GetMouseX, GetMouseY, GetImageTop and GetImageLeft each return a single int in its own
        /// COM call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300a0)]
        int GetMouseX();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300a1)]
        int GetMouseY();
        [DispId(0x600300a2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetImageTop();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300a3)]
        int GetImageLeft();
        /// <summary>
        /// Returned as a double, unlike the float SetZoom takes, so comparing the two needs a
        /// conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300a4)]
        double GetMaxZoom();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300a5)]
        int GetLicenseMode();
        /// <summary>
        /// The version comes back as a double, not a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300a6)]
        double GetVersion();
        [DispId(0x600300a7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear();
        /// <summary>
        /// ExifTagCount and IPTCTagCount give the count bounding nTagNo in the matching Get calls;
        /// the index base is not fixed by these signatures.
        /// </summary>
        [DispId(0x600300a8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ExifTagCount();
        [DispId(0x600300a9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int IPTCTagCount();
        /// <summary>
        /// Tag names and values come back as BSTR strings, while ExifTagGetID returns the numeric
        /// tag identifier for the same nTagNo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300aa)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetName([In] int nTagNo);
        [DispId(0x600300ab), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetValue([In] int nTagNo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300ac)]
        int ExifTagGetID([In] int nTagNo);
        [DispId(0x600300ad), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int IPTCTagGetID([In] int nTagNo);
        /// <summary>
        /// IPTC tags expose only an ID and a string value here, with no name getter as Exif has.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300ae)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueString([In] int nTagNo);
        /// <summary>
        /// Object coordinates go in by value and the image coordinates are written into the two ref
        /// ints; CoordImageToObject is the reverse mapping.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300af)]
        void CoordObjectToImage([In] int nObjectX, [In] int nObjectY, [In, Out] ref int nImageX, [In, Out] ref int nImageY);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b0)]
        void CoordImageToObject([In] int nImageX, [In] int nImageY, [In, Out] ref int nObjectX, [In, Out] ref int nObjectY);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b1)]
        void Refresh();
        /// <summary>
        /// nIdxMenu selects the menu item; caption and enabled state are set with separate calls
        /// that share the same index.
        /// </summary>
        [DispId(0x600300b2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetItemMenuCaption([In] int nIdxMenu, [In, MarshalAs(UnmanagedType.BStr)] string sNewMenuCaption);
        [DispId(0x600300b3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetItemMenuEnabled([In] int nIdxMenu, [In] bool bEnabled);
        /// <summary>
        /// Height and width in millimetres come back as floats, one COM call each.
        /// </summary>
        [DispId(0x600300b4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float GetHeightMM();
        [DispId(0x600300b5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float GetWidthMM();
        /// <summary>
        /// GetHBitmap and DeleteHBitmap share the int handle type, so a handle obtained from one
        /// can be passed to the other.
        /// </summary>
        [DispId(0x600300b6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetHBitmap();
        [DispId(0x600300b7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DeleteHBitmap([In] int nHbitmap);
        /// <summary>
        /// Returns a GdPictureStatus with no arguments, so callers of the void members can query an
        /// outcome afterwards through this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b8)]
        GdPictureStatus GetStat();
        /// <summary>
        /// The icon path is sent as a BSTR and, as with the other file paths, is resolved by the
        /// COM process.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b9)]
        void SetMouseIcon([In, MarshalAs(UnmanagedType.BStr)] string sIconPath);
    }
}
