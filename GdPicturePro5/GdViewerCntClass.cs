/*
 * Wraps a native COM viewer control as a runtime-callable wrapper. Every method is an extern
 * InternalCall stub with no managed body, so the CLR forwards each call to the native object and
 * marshals arguments as the attributes direct. The methods fall into a few groups: loading an
 * image from a file, stream, byte array, URL, FTP, handle or clipboard; moving between frames;
 * zooming and scrolling; a selection rectangle; print settings and print jobs; and reading
 * metadata tags. The class declares no fields, so the loaded image, zoom, rectangle and print
 * settings all live in the native object. Each call therefore acts on whatever earlier calls left
 * there.
 */
namespace GdPicturePro5
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;

  /// <summary>
  /// ComImport with this Guid makes `new GdViewerCntClass()` create the native object through COM
  /// activation rather than run a managed constructor. ClassInterfaceType.None stops the runtime
  /// from generating a class interface, so callers reach the object through the three listed
  /// interfaces. ComSourceInterfaces takes a null-separated list of event interface names, and the
  /// trailing double null ends that list after one name. FControl marks the type library entry as a
  /// control.
  /// </summary>
  [ComImport, Guid("586F435F-8E3E-41B0-8B6C-88C8759B435A"), TypeLibType(TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("GdPicturePro5.__GdViewerCnt\0\0")]
  public class GdViewerCntClass : _GdViewerCnt, GdViewerCnt, __GdViewerCnt_Event {
    /// <summary>
    /// Each member carries a DispId so late-bound IDispatch callers reach the same native entry as
    /// early-bound interface calls. The ids rise by one in declaration order from here to
    /// SetMouseIcon. Moving or inserting a member must keep each id with its own method, or
    /// dispatch calls would land on the wrong native entry.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809393)]
    public virtual extern void Terminate();
    /// <summary>
    /// The frame calls report their outcome as a GdPictureStatus value that the caller must
    /// inspect. A failing HRESULT from the COM layer itself reaches managed code as a COMException,
    /// so callers may need to handle both.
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
    /// nFrame is passed by value as a 32-bit int. This declaration puts no range on it, so any
    /// out-of-range check happens on the native side.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809398)]
    public virtual extern GdPictureStatus DisplayFrame([In] int nFrame);
    /// <summary>
    /// The picture goes by reference with In and Out. The runtime marshals the interface pointer in
    /// and copies the pointer it gets back into the caller's variable, which may then refer to a
    /// different object. The argument must therefore be an assignable variable.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809399)]
    public virtual extern GdPictureStatus DisplayFromStdPicture([MarshalAs(UnmanagedType.Interface)][In, Out] ref stdole.StdPicture oStdPicture);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809400)]
    public virtual extern void CloseImage();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809401)]
    public virtual extern void CloseImageEx();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809402)]
    public virtual extern void ImageClosed();
    /// <summary>
    /// A bool return on a COM method marshals as VARIANT_BOOL by default. The runtime converts that
    /// value to a managed true or false.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809403)]
    public virtual extern bool isRectDrawed();
    /// <summary>
    /// All four ref ints are In and Out, so the values the caller holds before the call are sent
    /// across as well. Callers initialise them, for example to 0, and read the written-back values
    /// afterwards. If the call returns 10, 20, 300 and 200, the caller's nLeft, nTop, nWidth and
    /// nHeight hold exactly those numbers.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809404)]
    public virtual extern void GetDisplayedArea([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
    /// <summary>
    /// Same four-out pattern as GetDisplayedArea, but with single-precision floats, so results
    /// carry fractional parts instead of whole numbers.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809405)]
    public virtual extern void GetDisplayedAreaMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809406)]
    public virtual extern void GetRectValues([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
    /// <summary>
    /// Each single-value getter is a separate trip through COM. Reading all four values through
    /// GetRectValues costs one call instead of four.
    /// </summary>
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
    /// <summary>
    /// Unlike the getters, the setters take their four values by value and In only, so nothing is
    /// written back to the caller.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809412)]
    public virtual extern void SetRectValuesMM([In] float nLeft, [In] float nTop, [In] float nWidth, [In] float nHeight);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809413)]
    public virtual extern void GetRectValuesObject([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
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
    /// The stream argument marshals as IUnknown. A COM object passes its own interface pointer
    /// through, while a managed object is wrapped in a COM-callable wrapper first. The native side
    /// then queries that pointer for the interface it needs.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809418)]
    public virtual extern GdPictureStatus DisplayFromStream([MarshalAs(UnmanagedType.IUnknown)][In] object oStream);
    /// <summary>
    /// Same signature and marshaling as DisplayFromStream, so the two can be swapped without
    /// changing how the argument is prepared.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809419)]
    public virtual extern GdPictureStatus DisplayFromStreamICM([MarshalAs(UnmanagedType.IUnknown)][In] object oStream);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809420)]
    public virtual extern void DisplayFromURLStop();
    /// <summary>
    /// C# copies optional-parameter defaults into each call site. A caller that omits the last
    /// three arguments sends two empty BSTRs and 21, the standard FTP control port. Changing these
    /// defaults affects a caller only once it is rebuilt against the new declaration.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809421)]
    public virtual extern GdPictureStatus DisplayFromFTP([MarshalAs(UnmanagedType.BStr)][In] string sHost, [MarshalAs(UnmanagedType.BStr)][In] string sPath, [MarshalAs(UnmanagedType.BStr)][In] string sLogin = "", [MarshalAs(UnmanagedType.BStr)][In] string sPassword = "", [In] int nFTPPort = 21);
    /// <summary>
    /// The buffer size is sent as a raw 32-bit int. Any limits on it are applied on the native
    /// side.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809422)]
    public virtual extern void SetHttpTransfertBufferSize([In] int nBuffersize);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809423)]
    public virtual extern void SetFtpPassiveMode([In] bool bPassiveMode);
    /// <summary>
    /// Host and path travel as separate BSTRs rather than one URL string. The port defaults to 80,
    /// the standard HTTP port, and that default is copied into each caller in the same way as
    /// DisplayFromFTP's defaults.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809424)]
    public virtual extern GdPictureStatus DisplayFromURL([MarshalAs(UnmanagedType.BStr)][In] string sHost, [MarshalAs(UnmanagedType.BStr)][In] string sPath, [In] int nHTTPPort = 80);
    /// <summary>
    /// A System.Array parameter marshals as a SAFEARRAY. Because the parameter is ref with In and
    /// Out, the runtime builds a SAFEARRAY from the caller's array and, on return, converts the
    /// returned SAFEARRAY back into a managed array. The caller's variable may then hold a
    /// different array instance than it passed in.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809425)]
    public virtual extern int DisplayFromByteArray([In, Out] ref Array arBytes);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809426)]
    public virtual extern int DisplayFromByteArrayICM([In, Out] ref Array arBytes);
    /// <summary>
    /// The path is copied into a newly allocated BSTR for the call. The caller's string is not
    /// changed.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809427)]
    public virtual extern GdPictureStatus DisplayFromFile([MarshalAs(UnmanagedType.BStr)][In] string sFilePath);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809428)]
    public virtual extern GdPictureStatus DisplayFromFileICM([MarshalAs(UnmanagedType.BStr)][In] string sFilePath);
    /// <summary>
    /// Omitting the password passes an empty BSTR, not a null pointer. C# turns the "" default into
    /// a real empty string at the call site.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809429)]
    public virtual extern GdPictureStatus DisplayFromPdfFile([MarshalAs(UnmanagedType.BStr)][In] string sPdfFilePath, [MarshalAs(UnmanagedType.BStr)][In] string sPassword = "");
    /// <summary>
    /// Image identifiers and GDI handles in this class travel as plain 32-bit ints. The caller
    /// passes the numeric value it got from elsewhere, and only the native side interprets it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809430)]
    public virtual extern GdPictureStatus DisplayFromGdPictureImage([In] int nImageID);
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
    /// The zoom takes a float while GetMaxZoom returns a double. A caller that clamps to that
    /// maximum must cast the double down before passing it here.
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
    /// The key is copied into a BSTR, and the VARIANT_BOOL result comes back as a managed bool.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809443)]
    public virtual extern bool SetLicenseNumber([MarshalAs(UnmanagedType.BStr)][In] string sKey);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809444)]
    public virtual extern void Copy2Clipboard();
    /// <summary>
    /// The four region values go by value, so nothing is written back to the caller. Their units
    /// and any clipping to the image are decided natively.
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
    /// The colour is a single packed 32-bit int, and the marshaler passes it through unchanged.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809455)]
    public virtual extern void SetBackGroundColor([In] int nRGBColor);
    /// <summary>
    /// GetNativeImage returns an int identifier of the same type that SetNativeImage and
    /// DisplayFromGdPictureImage accept. A value read from one can be handed to the others without
    /// conversion.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809456)]
    public virtual extern int GetNativeImage();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809457)]
    public virtual extern GdPictureStatus SetNativeImage([In] int nImageID);
    /// <summary>
    /// Maximum and current positions come from separate getters, one call each. To move both axes,
    /// SetHVScrollBarPosition does it in a single call instead of two.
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
    /// The orientation is a short and marshals as a 16-bit integer. A caller holding an int needs
    /// an explicit cast.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809475)]
    public virtual extern void PrintSetOrientation([In] short nOrientation);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809476)]
    public virtual extern PrintQuality PrintGetQuality();
    /// <summary>
    /// The return attribute tells the marshaler to read a BSTR, turn it into a managed string and
    /// free the native copy. The caller receives an ordinary string.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809477)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string PrintGetDocumentName();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809478)]
    public virtual extern void PrintSetDocumentName([MarshalAs(UnmanagedType.BStr)][In] string sDocumentName);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809479)]
    public virtual extern void PrintSetQuality([In] PrintQuality nQuality);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809480)]
    public virtual extern int PrintGetColorMode();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809481)]
    public virtual extern void PrintSetColorMode([In] int nColorMode);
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
    public virtual extern bool PrintSetActivePrinter([MarshalAs(UnmanagedType.BStr)][In] string sPrinterName);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809488)]
    public virtual extern void PrintSetFromToPage([In] int nFrom, [In] int nTo);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809489)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string PrintGetActivePrinter();
    /// <summary>
    /// Both margins are In and Out floats, so the caller's starting values go across and the
    /// results are written back into the same variables.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809490)]
    public virtual extern void PrintGetMargins([In, Out] ref float nLeftMargin, [In, Out] ref float nTopMargin);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809491)]
    public virtual extern int PrintGetPrintersCount();
    /// <summary>
    /// The printer number is passed straight through as an int. The count from
    /// PrintGetPrintersCount is the natural bound for a loop, but this declaration does not say
    /// whether numbering starts at zero or one.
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
    /// The dialog variants return a VARIANT_BOOL converted to bool, while PrintImage, PrintImageFit
    /// and PrintImageBySize return nothing. Only the dialog and named-printer forms give the caller
    /// a success flag to check.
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
    /// <summary>
    /// This form, unlike PrintSetActivePrinter followed by PrintImage, takes the printer name as a
    /// BSTR argument on the same call.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809501)]
    public virtual extern bool PrintImage2Printer([MarshalAs(UnmanagedType.BStr)][In] string sPrinterName);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809502)]
    public virtual extern bool PrintImageBySize2Printer([MarshalAs(UnmanagedType.BStr)][In] string sPrinterName, [In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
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
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809512)]
    public virtual extern int ExifTagCount();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809513)]
    public virtual extern int IPTCTagCount();
    /// <summary>
    /// Tag lookups take the same nTagNo index as ExifTagGetValue and ExifTagGetID. Each tag needs
    /// one call per attribute, and each string result is a freshly converted managed string.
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
    /// The inputs go by value and the outputs by reference. Because the outputs are marked In and
    /// Out, the caller's prior values are also sent, and the caller reads the converted coordinates
    /// from those same variables after the call.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809519)]
    public virtual extern void CoordObjectToImage([In] int nObjectX, [In] int nObjectY, [In, Out] ref int nImageX, [In, Out] ref int nImageY);
    /// <summary>
    /// This is the reverse direction with the same marshaling pattern. Image coordinates go in by
    /// value, and object coordinates come back through the two ref ints.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809520)]
    public virtual extern void CoordImageToObject([In] int nImageX, [In] int nImageY, [In, Out] ref int nObjectX, [In, Out] ref int nObjectY);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809521)]
    public virtual extern void Refresh();
    /// <summary>
    /// The menu index is passed unchanged and the caption is copied into a BSTR. The index range is
    /// decided natively.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809522)]
    public virtual extern void SetItemMenuCaption([In] int nIdxMenu, [MarshalAs(UnmanagedType.BStr)][In] string sNewMenuCaption);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809523)]
    public virtual extern void SetItemMenuEnabled([In] int nIdxMenu, [In] bool bEnabled);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809524)]
    public virtual extern float GetHeightMM();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809525)]
    public virtual extern float GetWidthMM();
    /// <summary>
    /// The handle is returned as an int, the same type DeleteHBitmap takes. A value from GetHBitmap
    /// can be passed straight back to it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809526)]
    public virtual extern int GetHBitmap();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809527)]
    public virtual extern void DeleteHBitmap([In] int nHbitmap);
    /// <summary>
    /// GetStat returns the same GdPictureStatus type the display and zoom calls return, read as a
    /// separate query rather than as a call result.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809528)]
    public virtual extern GdPictureStatus GetStat();
    /// <summary>
    /// The icon path is copied into a BSTR. Whether the file exists is checked only by the native
    /// side.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809529)]
    public virtual extern void SetMouseIcon([MarshalAs(UnmanagedType.BStr)][In] string sIconPath);
  }
}
