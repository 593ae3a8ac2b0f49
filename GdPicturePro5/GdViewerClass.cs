/*
 * Declares a managed class bound to a COM control. Every member is a virtual extern with no
 * managed body, so the runtime forwards each call to the COM object and copies arguments across
 * and results back. The class keeps no managed state of its own. Any state shared between calls
 * lives in the COM object, and so does any required call order. Each member carries a DispId, and
 * the ids run one after another in declaration order. Late-bound IDispatch callers reach members
 * by those ids alone, so changing one sends their calls to a different member.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace GdPicturePro5
{
    /// <summary>
    /// ComImport makes creating an instance of this class create the COM coclass whose CLSID is the
    /// Guid below, not an ordinary managed object. The ComSourceInterfaces string is a
    /// null-separated list of event interface names. It names __GdViewer as the source interface
    /// that the runtime connects to for events. ClassInterfaceType.None stops the runtime
    /// generating an extra class interface, so members are reached through the implemented
    /// interfaces. FControl marks the type as a control in its type library.
    /// </summary>
    [ComImport]
    [ComSourceInterfaces("GdPicturePro5.__GdViewer\0\0")]
    [TypeLibType(TypeLibTypeFlags.FControl)]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("96663DB2-110C-45A2-8B0E-9616ECB11697")]
    public class GdViewerClass : _GdViewer, GdViewer, __GdViewer_Event
    {
        /// <summary>
        /// InternalCall on an extern member means the runtime handles the call and no managed body
        /// runs. A failing HRESULT from the COM side therefore surfaces as an exception, not as a
        /// return value. This holds for every member below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        public virtual extern void Terminate();

        /// <summary>
        /// The returned GdPictureStatus is the method's result value, separate from the HRESULT. A
        /// status other than success does not throw, so callers have to inspect it themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        public virtual extern GdPictureStatus DisplayNextFrame();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        public virtual extern GdPictureStatus DisplayPreviousFrame();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        public virtual extern GdPictureStatus DisplayFirstFrame();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        public virtual extern GdPictureStatus DisplayLastFrame();

        /// <summary>
        /// Nothing on the managed side checks nFrame. An out-of-range value goes straight to the
        /// COM object, and any rejection comes back in the returned status or as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        public virtual extern GdPictureStatus DisplayFrame([In] int nFrame);

        /// <summary>
        /// The picture goes by ref as a COM interface pointer, so the caller's variable may refer
        /// to a different object after the call. The argument must be an assignable variable, not
        /// an expression.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        public virtual extern GdPictureStatus DisplayFromStdPicture([In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oStdPicture);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        public virtual extern void CloseImage();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        public virtual extern void CloseImageEx();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        public virtual extern void ImageClosed();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        public virtual extern bool isRectDrawed();

        /// <summary>
        /// All four arguments are in/out refs. C# requires each to be definitely assigned before
        /// the call. Their values are sent to the COM side, and whatever it writes is copied back
        /// into the caller's variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809404)]
        public virtual extern void GetDisplayedArea([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);

        /// <summary>
        /// Same four-ref pattern as GetDisplayedArea but with float values. It is a separate COM
        /// entry point, not a conversion of the int results done on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        public virtual extern void GetDisplayedAreaMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);

        /// <summary>
        /// Returns four values in one COM round trip through refs. GetRectX, GetRectY,
        /// GetRectHeight and GetRectWidth below each cost a separate call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        public virtual extern void GetRectValues([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        public virtual extern int GetRectX();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809408)]
        public virtual extern int GetRectY();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        public virtual extern int GetRectHeight();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        public virtual extern int GetRectWidth();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        public virtual extern void GetRectValuesMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        public virtual extern void SetRectValuesMM([In] float nLeft, [In] float nTop, [In] float nWidth, [In] float nHeight);

        /// <summary>
        /// The Object-suffixed getter and setter are separate COM entry points from GetRectValues
        /// and SetRectValues, though they take the same int shapes. Which coordinates each pair
        /// works in is decided inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        public virtual extern void GetRectValuesObject([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);

        /// <summary>
        /// The four ints pass by value with no managed check for negative or zero sizes. Any
        /// validation happens on the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        public virtual extern void SetRectValues([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        public virtual extern void SetRectValuesObject([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        public virtual extern GdPictureStatus PlayGif();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        public virtual extern void StopGif();

        /// <summary>
        /// The stream is typed object and marshaled as a bare IUnknown pointer, so the compiler
        /// accepts any object. A managed object is wrapped for COM, and the COM side asks it for
        /// whatever interface it needs. A mismatch therefore shows up only at run time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        public virtual extern GdPictureStatus DisplayFromStream([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809419)]
        public virtual extern GdPictureStatus DisplayFromStreamICM([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        public virtual extern void DisplayFromURLStop();

        /// <summary>
        /// sLogin, sPassword and nFTPPort are marked Optional with DefaultParameterValue. C#
        /// callers may omit them, and the compiler then inserts the defaults, for example 21 for
        /// nFTPPort. Both strings travel as BSTR copies.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        public virtual extern GdPictureStatus DisplayFromFTP([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, Optional, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string sLogin, [In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string sPassword, [In, Optional, DefaultParameterValue(21)] int nFTPPort);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        public virtual extern void SetHttpTransfertBufferSize([In] int nBuffersize);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        public virtual extern void SetFtpPassiveMode([In] bool bPassiveMode);

        /// <summary>
        /// nHTTPPort is optional in the same way, so a call with only host and path passes 80.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809424)]
        public virtual extern GdPictureStatus DisplayFromURL([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, Optional, DefaultParameterValue(80)] int nHTTPPort);

        /// <summary>
        /// Unlike DisplayFromFile, this returns a plain int, not GdPictureStatus. The array goes by
        /// ref, so the caller must pass an array variable, and that variable may hold a different
        /// array after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809425)]
        public virtual extern int DisplayFromByteArray([In, Out] ref System.Array arBytes);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809426)]
        public virtual extern int DisplayFromByteArrayICM([In, Out] ref System.Array arBytes);

        /// <summary>
        /// The marshaler copies the path into a newly allocated BSTR for the call and frees it
        /// afterwards. The COM side never holds the managed string itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809427)]
        public virtual extern GdPictureStatus DisplayFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809428)]
        public virtual extern GdPictureStatus DisplayFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809429)]
        public virtual extern GdPictureStatus DisplayFromPdfFile([In, MarshalAs(UnmanagedType.BStr)] string sPdfFilePath, [In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string sPassword);

        /// <summary>
        /// The image id is a plain int. GetNativeImage and SetNativeImage below use the same int
        /// type, so values move between them with no conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        public virtual extern GdPictureStatus DisplayFromGdPictureImage([In] int nImageID);

        /// <summary>
        /// Bitmap handles travel as 32-bit ints here and in GetHBitmap and DeleteHBitmap below, not
        /// as IntPtr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809431)]
        public virtual extern GdPictureStatus DisplayFromHBitmap([In] int nHbitmap);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809432)]
        public virtual extern GdPictureStatus DisplayFromClipboardData();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        public virtual extern GdPictureStatus DisplayFromGdiDib([In] int nGdiDibRef);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        public virtual extern GdPictureStatus ZoomIN();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809435)]
        public virtual extern GdPictureStatus ZoomOUT();

        /// <summary>
        /// The zoom percentage is a float, while GetMaxZoom returns a double. Passing a GetMaxZoom
        /// result straight here needs an explicit narrowing cast in C#.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809436)]
        public virtual extern GdPictureStatus SetZoom([In] float nZoomPercent);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809437)]
        public virtual extern void ClearRect();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809438)]
        public virtual extern GdPictureStatus SetZoom100();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        public virtual extern GdPictureStatus SetZoomFitControl();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809440)]
        public virtual extern GdPictureStatus SetZoomWidthControl();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809441)]
        public virtual extern GdPictureStatus SetZoomHeightControl();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809442)]
        public virtual extern GdPictureStatus SetZoomControl();

        /// <summary>
        /// By default the bool result crosses as a VARIANT_BOOL, which the marshaler turns into
        /// true or false. The key travels as a BSTR copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809443)]
        public virtual extern bool SetLicenseNumber([In, MarshalAs(UnmanagedType.BStr)] string sKey);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809444)]
        public virtual extern void Copy2Clipboard();

        /// <summary>
        /// Source position and size pass by value with no managed bounds check against the image.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809445)]
        public virtual extern void CopyRegion2Clipboard([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809446)]
        public virtual extern int GetTotalFrame();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809447)]
        public virtual extern GdPictureStatus Redraw();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809448)]
        public virtual extern GdPictureStatus Rotate90();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809449)]
        public virtual extern GdPictureStatus Rotate180();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809450)]
        public virtual extern GdPictureStatus Rotate270();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809451)]
        public virtual extern GdPictureStatus FlipX();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809452)]
        public virtual extern GdPictureStatus FlipX90();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809453)]
        public virtual extern GdPictureStatus FlipX180();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809454)]
        public virtual extern GdPictureStatus FlipX270();

        /// <summary>
        /// The colour is a single packed int, not a Color value. The caller must pack it in the
        /// layout the COM side expects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        public virtual extern void SetBackGroundColor([In] int nRGBColor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809456)]
        public virtual extern int GetNativeImage();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809457)]
        public virtual extern GdPictureStatus SetNativeImage([In] int nImageID);

        /// <summary>
        /// The max-position getters and the position setters below are separate COM calls. The
        /// managed side never clamps a new position to the max, so any range handling happens in
        /// the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809458)]
        public virtual extern int GetHScrollBarMaxPosition();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809459)]
        public virtual extern int GetVScrollBarMaxPosition();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809460)]
        public virtual extern int GetHScrollBarPosition();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809461)]
        public virtual extern int GetVScrollBarPosition();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        public virtual extern void SetHScrollBarPosition([In] int nNewHPosition);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        public virtual extern void SetVScrollBarPosition([In] int nNewVPosition);

        /// <summary>
        /// Sends both positions in one COM round trip. Calling SetHScrollBarPosition and then
        /// SetVScrollBarPosition takes two calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809464)]
        public virtual extern void SetHVScrollBarPosition([In] int nNewHPosition, [In] int nNewVPosition);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809465)]
        public virtual extern GdPictureStatus ZoomRect();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809466)]
        public virtual extern GdPictureStatus ZoomArea([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809467)]
        public virtual extern void PrintSetAutoRotation([In] bool bAutoRotation);

        /// <summary>
        /// Width and height go as floats by value. Their unit and valid range are decided on the
        /// COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809468)]
        public virtual extern void PrintSetUserPaperSize([In] float nPaperWidth, [In] float nPaperHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809469)]
        public virtual extern bool PrintSetPaperBin([In] int nPaperBin);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809470)]
        public virtual extern int PrintGetPaperBin();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809471)]
        public virtual extern float PrintGetPaperHeight();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        public virtual extern float PrintGetPaperWidth();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        public virtual extern int PrintGetImageAlignment();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        public virtual extern void PrintSetImageAlignment([In] int nImageAlignment);

        /// <summary>
        /// Orientation is a 16-bit short, unlike the int taken by the other print setters. An int
        /// value needs an explicit cast, and values outside the short range cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809475)]
        public virtual extern void PrintSetOrientation([In] short nOrientation);

        /// <summary>
        /// Quality goes in and out as the PrintQuality enum. Colour mode, duplex mode, paper bin,
        /// paper size and image alignment use raw ints with no managed range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809476)]
        public virtual extern PrintQuality PrintGetQuality();

        /// <summary>
        /// The marshaler converts the returned BSTR to a managed string and frees the BSTR. The
        /// caller gets an ordinary string that needs no cleanup.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809477)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PrintGetDocumentName();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809478)]
        public virtual extern void PrintSetDocumentName([In, MarshalAs(UnmanagedType.BStr)] string sDocumentName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809479)]
        public virtual extern void PrintSetQuality([In] PrintQuality nQuality);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809480)]
        public virtual extern int PrintGetColorMode();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809481)]
        public virtual extern void PrintSetColorMode([In] int nColorMode);

        /// <summary>
        /// The copy count passes unchecked, so zero or negative values reach the COM object as they
        /// are.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        public virtual extern void PrintSetCopies([In] int nCopies);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        public virtual extern int PrintGetCopies();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809484)]
        public virtual extern PrinterStatus PrintGetStat();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809485)]
        public virtual extern void PrintSetDuplexMode([In] int nDuplexMode);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809486)]
        public virtual extern int PrintGetDuplexMode();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809487)]
        public virtual extern bool PrintSetActivePrinter([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);

        /// <summary>
        /// Both bounds pass by value unchecked. Whether nTo may be below nFrom is up to the COM
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809488)]
        public virtual extern void PrintSetFromToPage([In] int nFrom, [In] int nTo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809489)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PrintGetActivePrinter();

        /// <summary>
        /// Two float refs, assigned before the call, are overwritten with the values the COM side
        /// writes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809490)]
        public virtual extern void PrintGetMargins([In, Out] ref float nLeftMargin, [In, Out] ref float nTopMargin);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        public virtual extern int PrintGetPrintersCount();

        /// <summary>
        /// Nothing on the managed side checks nPrinterNo against the result of
        /// PrintGetPrintersCount. An out-of-range index is handled, or rejected with an exception,
        /// inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PrintGetPrinterName([In] int nPrinterNo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        public virtual extern void PrintSetStdPaperSize([In] int nPaperSize);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        public virtual extern int PrintGetPaperSize();

        /// <summary>
        /// The Dialog variants return a bool, while PrintImage, PrintImageFit and PrintImageBySize
        /// return nothing. Those three can report a failed call only through an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        public virtual extern bool PrintImageDialog();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        public virtual extern bool PrintImageDialogFit();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809497)]
        public virtual extern bool PrintImageDialogBySize([In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809498)]
        public virtual extern void PrintImage();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809499)]
        public virtual extern void PrintImageFit();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809500)]
        public virtual extern void PrintImageBySize([In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809501)]
        public virtual extern bool PrintImage2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);

        /// <summary>
        /// Takes a printer name and four float placement values in one call. The name crosses as a
        /// BSTR copy, and the floats go by value with no managed checks.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        public virtual extern bool PrintImageBySize2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName, [In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809503)]
        public virtual extern void CenterOnRect();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809504)]
        public virtual extern int GetMouseX();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809505)]
        public virtual extern int GetMouseY();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809506)]
        public virtual extern int GetImageTop();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        public virtual extern int GetImageLeft();

        /// <summary>
        /// Returns a double, while SetZoom takes a float. Comparing or passing the two needs
        /// explicit conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        public virtual extern double GetMaxZoom();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809509)]
        public virtual extern int GetLicenseMode();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809510)]
        public virtual extern double GetVersion();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809511)]
        public virtual extern void Clear();

        /// <summary>
        /// ExifTagGetName, ExifTagGetValue and ExifTagGetID below take an int index. The IPTC
        /// getters follow the same pattern, and no managed code checks any index against these
        /// counts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809512)]
        public virtual extern int ExifTagCount();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809513)]
        public virtual extern int IPTCTagCount();

        /// <summary>
        /// The tag name comes back as a BSTR, which the marshaler converts and frees, as with every
        /// string return here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809514)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ExifTagGetName([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809515)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ExifTagGetValue([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809516)]
        public virtual extern int ExifTagGetID([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809517)]
        public virtual extern int IPTCTagGetID([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809518)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string IPTCTagGetValueString([In] int nTagNo);

        /// <summary>
        /// The object coordinates pass by value, and the image coordinates come back through the
        /// two refs. C# needs those assigned before the call, and the values written by the COM
        /// side replace them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809519)]
        public virtual extern void CoordObjectToImage([In] int nObjectX, [In] int nObjectY, [In, Out] ref int nImageX, [In, Out] ref int nImageY);

        /// <summary>
        /// Inverse direction of CoordObjectToImage, with the same shape: image coordinates go in by
        /// value and object coordinates return through the refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809520)]
        public virtual extern void CoordImageToObject([In] int nImageX, [In] int nImageY, [In, Out] ref int nObjectX, [In, Out] ref int nObjectY);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        public virtual extern void Refresh();

        /// <summary>
        /// The menu index is not checked on the managed side, and the caption is sent as a BSTR
        /// copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        public virtual extern void SetItemMenuCaption([In] int nIdxMenu, [In, MarshalAs(UnmanagedType.BStr)] string sNewMenuCaption);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809523)]
        public virtual extern void SetItemMenuEnabled([In] int nIdxMenu, [In] bool bEnabled);

        /// <summary>
        /// Both size getters return float, unlike the int pixel getters such as GetImageTop and
        /// GetImageLeft.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809524)]
        public virtual extern float GetHeightMM();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        public virtual extern float GetWidthMM();

        /// <summary>
        /// Returns the handle as an int. This class has no finalizer or dispose logic, so nothing
        /// on the managed side releases the handle automatically. DeleteHBitmap below accepts the
        /// same int type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809526)]
        public virtual extern int GetHBitmap();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        public virtual extern void DeleteHBitmap([In] int nHbitmap);

        /// <summary>
        /// Returns a GdPictureStatus like the loading and zoom calls, but takes no arguments. Any
        /// value it reports comes from state held in the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809528)]
        public virtual extern GdPictureStatus GetStat();

        /// <summary>
        /// The icon path crosses as a BSTR copy. Whether the file exists is checked only by the COM
        /// side, if at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809529)]
        public virtual extern void SetMouseIcon([In, MarshalAs(UnmanagedType.BStr)] string sIconPath);
    }
}
