/*
 * Declares the COM interop view of a native image viewer control. Through it managed code loads
 * pictures from files, streams, byte arrays, URLs, FTP, the clipboard and native handles, pages
 * through frames, zooms and scrolls, draws a selection rectangle, prints, and reads metadata tags.
 * No member has a managed body: each call is forwarded through a runtime-callable wrapper to the
 * COM object, and the state lives in that native object. Results come back as return values,
 * status enums or ref parameters, while a failing HRESULT surfaces as a thrown exception instead.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport means no managed class implements this interface. Casting a COM object to it makes
    /// the runtime issue QueryInterface for the Guid shown, so changing the Guid makes that cast
    /// throw InvalidCastException. With no InterfaceType attribute the interface is treated as
    /// dual: declaration order fixes the vtable slots used by early-bound calls, and DispIds serve
    /// late-bound IDispatch calls. FHidden only sets the hidden flag that type-library browsers
    /// read.
    /// </summary>
    [ComImport, Guid("6D88FB62-EAAD-455F-AABD-55536920774C"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface GdViewerCnt___v0
    {
        /// <summary>
        /// The runtime treats a method named in this _VtblGap pattern as a run of skipped vtable
        /// slots. That keeps every member below at the slot offset the native object expects. It
        /// must stay first, it must never be called, and inserting or reordering members anywhere
        /// in this interface shifts every later slot and makes early-bound calls land on the wrong
        /// native function.
        /// </summary>
        void _VtblGap7_482();
        /// <summary>
        /// The DispId on a property must match the DispId on both of its accessors. All three are
        /// looked up by value for late-bound calls, so editing one alone splits the getter and
        /// setter apart.
        /// </summary>
        [DispId(1745027120)]
        MousePointers MousePointer
        {
            // InternalCall with MethodCodeType.Runtime tells the CLR to supply the accessor body
            // itself as a COM call. The same attribute pair sits on every member below, so none of
            // them may be given managed code.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027120)]
            get;
            // The [In] on the setter's value marks it as flowing into the native object only.
            // Nothing the native side does to it is copied back.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027120)]
            [param: In]
            set;
        }
        /// <summary>
        /// Uses the same get/set pattern as MousePointer. The enum value is passed as its
        /// underlying integer, so a value cast outside the enum's named members still reaches the
        /// native control unchecked.
        /// </summary>
        [DispId(1745027119)]
        ViewerBorderStyle BorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027119)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027119)]
            [param: In]
            set;
        }
        /// <summary>
        /// Returns void, so the only failure signal from this call is an exception raised for a
        /// failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809393)]
        void Terminate();
        /// <summary>
        /// Frame navigation reports success or failure through GdPictureStatus rather than by
        /// throwing, so callers must inspect the returned value. DisplayNextFrame,
        /// DisplayPreviousFrame, DisplayFirstFrame and DisplayLastFrame move relative to the
        /// control's current frame.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809394)]
        GdPictureStatus DisplayNextFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809395)]
        GdPictureStatus DisplayPreviousFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809396)]
        GdPictureStatus DisplayFirstFrame();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809397)]
        GdPictureStatus DisplayLastFrame();
        /// <summary>
        /// Takes an explicit frame number; GetTotalFrame gives the count to bound it. Whether
        /// numbering starts at zero or one is decided by the native control, not by this
        /// declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809398)]
        GdPictureStatus DisplayFrame([In] int nFrame);
        /// <summary>
        /// The value is a uint tagged with the stdole.OLE_COLOR alias so COM tools see it as an OLE
        /// color. SetBackGroundColor below takes a plain int instead, so a value moved between the
        /// two needs an explicit conversion.
        /// </summary>
        [DispId(1745027118), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027118)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027118)]
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// The StdPicture is passed by reference as an interface pointer in both directions. The
        /// caller must supply a variable, and after the call that variable may hold a different
        /// object than before.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809399)]
        GdPictureStatus DisplayFromStdPicture([In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oStdPicture);
        /// <summary>
        /// CloseImage, CloseImageEx and ImageClosed all return void, so nothing here tells the
        /// caller whether there was an image to close.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809400)]
        void CloseImage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809401)]
        void CloseImageEx();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809402)]
        void ImageClosed();
        /// <summary>
        /// On a COM interface a bool return is marshalled by default as a VARIANT_BOOL. The runtime
        /// converts it to a managed true or false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809403)]
        bool isRectDrawed();
        /// <summary>
        /// All four arguments are [In, Out] refs. C# requires each to be definitely assigned before
        /// the call, and the marshaller copies the native results back into the same variables
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809404)]
        void GetDisplayedArea([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
        /// <summary>
        /// Float counterpart of GetDisplayedArea, with the same four in-out refs. The int and float
        /// forms are separate native calls and are not converted from one another on the managed
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809405)]
        void GetDisplayedAreaMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);
        /// <summary>
        /// Returns all four rectangle values in one round trip. GetRectX, GetRectY, GetRectHeight
        /// and GetRectWidth below fetch them one at a time, with one COM call each.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809406)]
        void GetRectValues([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
        /// <summary>
        /// Each of these single-value getters is its own cross-boundary call. Reading all four this
        /// way costs four calls where GetRectValues costs one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809407)]
        int GetRectX();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809408)]
        int GetRectY();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809409)]
        int GetRectHeight();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809410)]
        int GetRectWidth();
        /// <summary>
        /// GetRectValuesMM and SetRectValuesMM form the float pair. The getter writes back through
        /// its refs, while the setter's parameters are [In] only even though they carry the same
        /// n-prefixed names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809411)]
        void GetRectValuesMM([In, Out] ref float nLeft, [In, Out] ref float nTop, [In, Out] ref float nWidth, [In, Out] ref float nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809412)]
        void SetRectValuesMM([In] float nLeft, [In] float nTop, [In] float nWidth, [In] float nHeight);
        /// <summary>
        /// GetRectValuesObject and SetRectValuesObject have the same int signature as GetRectValues
        /// and SetRectValues. They are distinct native calls, so a value read through one pair
        /// should not be assumed to equal what the other pair reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809413)]
        void GetRectValuesObject([In, Out] ref int nLeft, [In, Out] ref int nTop, [In, Out] ref int nWidth, [In, Out] ref int nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809414)]
        void SetRectValues([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809415)]
        void SetRectValuesObject([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// PlayGif returns a status but StopGif returns void. The AnimateGIF property further down
        /// is a separate setting on the same control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809416)]
        GdPictureStatus PlayGif();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809417)]
        void StopGif();
        /// <summary>
        /// MarshalAs IUnknown passes the argument as a bare IUnknown pointer. The object must
        /// therefore be a COM object or a COM-visible managed object, and which stream interface
        /// the native side then uses is not fixed by this declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809418)]
        GdPictureStatus DisplayFromStream([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809419)]
        GdPictureStatus DisplayFromStreamICM([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);
        /// <summary>
        /// Returns void, so there is no status to show whether a URL transfer was in progress.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809420)]
        void DisplayFromURLStop();
        /// <summary>
        /// sLogin and sPassword default to empty strings, and nFTPPort defaults to 21, the standard
        /// FTP port. C# compiles optional values into each call site, so changing a default here
        /// only affects callers that are recompiled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809421)]
        GdPictureStatus DisplayFromFTP([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 21);
        /// <summary>
        /// SetHttpTransfertBufferSize and SetFtpPassiveMode return void. Nothing here tells the
        /// caller whether the native side accepted the setting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809422)]
        void SetHttpTransfertBufferSize([In] int nBuffersize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809423)]
        void SetFtpPassiveMode([In] bool bPassiveMode);
        /// <summary>
        /// Host and path are passed as separate strings, not as one URL. nHTTPPort defaults to 80,
        /// the standard HTTP port, and is baked into callers that omit it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809424)]
        GdPictureStatus DisplayFromURL([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In] int nHTTPPort = 80);
        /// <summary>
        /// An Array passed by ref marshals as a SAFEARRAY in both directions, so the native side
        /// may hand back a different array in the caller's variable. This variant and
        /// DisplayFromByteArrayICM return int rather than GdPictureStatus, so comparing against the
        /// enum needs a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809425)]
        int DisplayFromByteArray([In, Out] ref Array arBytes);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809426)]
        int DisplayFromByteArrayICM([In, Out] ref Array arBytes);
        /// <summary>
        /// The path crosses as a BSTR. DisplayFromFileICM takes the same argument and is a separate
        /// native entry with its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809427)]
        GdPictureStatus DisplayFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809428)]
        GdPictureStatus DisplayFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// sPassword defaults to an empty string. As with the other optional parameters, that
        /// default is fixed into each compiled caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809429)]
        GdPictureStatus DisplayFromPdfFile([In, MarshalAs(UnmanagedType.BStr)] string sPdfFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "");
        /// <summary>
        /// Takes an integer image identifier of the same int kind that GetNativeImage returns and
        /// SetNativeImage accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809430)]
        GdPictureStatus DisplayFromGdPictureImage([In] int nImageID);
        /// <summary>
        /// The bitmap handle, and the DIB reference in DisplayFromGdiDib, are passed as 32-bit
        /// ints. Callers holding an IntPtr must convert explicitly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809431)]
        GdPictureStatus DisplayFromHBitmap([In] int nHbitmap);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809432)]
        GdPictureStatus DisplayFromClipboardData();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809433)]
        GdPictureStatus DisplayFromGdiDib([In] int nGdiDibRef);
        /// <summary>
        /// ZoomIN and ZoomOUT take no amount. ZoomStep is the only step-like setting in this
        /// interface, but these declarations do not tie the two together.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809434)]
        GdPictureStatus ZoomIN();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809435)]
        GdPictureStatus ZoomOUT();
        /// <summary>
        /// SetZoom takes a float while the Zoom property is a double. The declarations do not
        /// establish that both use the same scale, so read Zoom back rather than assuming it equals
        /// the value passed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809436)]
        GdPictureStatus SetZoom([In] float nZoomPercent);
        /// <summary>
        /// Read-only: there is no setter, so assigning it does not compile.
        /// </summary>
        [DispId(1745027117)]
        int hdc { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027117)] get; }
        /// <summary>
        /// ForceScrollBars, declared at the end, is a separate boolean with its own DispId.
        /// </summary>
        [DispId(1745027116)]
        bool ScrollBars
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027116)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027116)]
            [param: In]
            set;
        }
        /// <summary>
        /// Returns void. isRectDrawed is the call that reports whether a rectangle is present.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809437)]
        void ClearRect();
        /// <summary>
        /// Works alongside SetItemMenuCaption and SetItemMenuEnabled, which address menu items by
        /// an int index.
        /// </summary>
        [DispId(1745027115)]
        bool EnableMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027115)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027115)]
            [param: In]
            set;
        }
        [DispId(1745027114)]
        double Zoom
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027114)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027114)]
            [param: In]
            set;
        }
        /// <summary>
        /// Each fitting mode is its own parameterless call returning a status. They do not go
        /// through SetZoom.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809438)]
        GdPictureStatus SetZoom100();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809439)]
        GdPictureStatus SetZoomFitControl();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809440)]
        GdPictureStatus SetZoomWidthControl();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809441)]
        GdPictureStatus SetZoomHeightControl();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809442)]
        GdPictureStatus SetZoomControl();
        /// <summary>
        /// SetLicenseNumber returns a VARIANT_BOOL-marshalled bool for the result, while the
        /// LicenseKEY property sets a string with no result. GetLicenseMode returns a plain int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809443)]
        bool SetLicenseNumber([In, MarshalAs(UnmanagedType.BStr)] string sKey);
        /// <summary>
        /// Copy2Clipboard returns void, and so does CopyRegion2Clipboard, which takes the source
        /// rectangle as four ints. Neither reports failure except through an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809444)]
        void Copy2Clipboard();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809445)]
        void CopyRegion2Clipboard([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// The frame count comes from this method. PageCount, further down, is a separate settable
        /// property with its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809446)]
        int GetTotalFrame();
        /// <summary>
        /// Redraw returns a status, while Refresh further down returns void. They are distinct
        /// native calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809447)]
        GdPictureStatus Redraw();
        /// <summary>
        /// Rotations and flips each report through GdPictureStatus. None takes an angle argument;
        /// each fixed transform is its own entry point.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809448)]
        GdPictureStatus Rotate90();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809449)]
        GdPictureStatus Rotate180();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809450)]
        GdPictureStatus Rotate270();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809451)]
        GdPictureStatus FlipX();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809452)]
        GdPictureStatus FlipX90();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809453)]
        GdPictureStatus FlipX180();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809454)]
        GdPictureStatus FlipX270();
        /// <summary>
        /// Takes the color as a plain int, unlike the uint OLE_COLOR BackColor property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809455)]
        void SetBackGroundColor([In] int nRGBColor);
        /// <summary>
        /// ImageWidth and ImageHeight are declared with setters, so assigning them is a call into
        /// the native control, not a local field write.
        /// </summary>
        [DispId(1745027113)]
        int ImageWidth
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027113)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027113)]
            [param: In]
            set;
        }
        [DispId(1745027112)]
        int ImageHeight
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027112)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027112)]
            [param: In]
            set;
        }
        /// <summary>
        /// GetNativeImage and SetNativeImage exchange the same int identifier that
        /// DisplayFromGdPictureImage accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809456)]
        int GetNativeImage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809457)]
        GdPictureStatus SetNativeImage([In] int nImageID);
        /// <summary>
        /// Max-position and position getters return ints. The setters below take positions in the
        /// same int form, so a value read here can be passed straight back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809458)]
        int GetHScrollBarMaxPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809459)]
        int GetVScrollBarMaxPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809460)]
        int GetHScrollBarPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809461)]
        int GetVScrollBarPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809462)]
        void SetHScrollBarPosition([In] int nNewHPosition);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809463)]
        void SetVScrollBarPosition([In] int nNewVPosition);
        /// <summary>
        /// Sets both scroll positions in one COM call rather than two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809464)]
        void SetHVScrollBarPosition([In] int nNewHPosition, [In] int nNewVPosition);
        /// <summary>
        /// ZoomRect takes no arguments, while ZoomArea takes an explicit left, top, width and
        /// height.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809465)]
        GdPictureStatus ZoomRect();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809466)]
        GdPictureStatus ZoomArea([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// Print settings are split into separate setter and getter calls, most returning void. A
        /// rejected setting is not reported except where the method returns bool, as
        /// PrintSetPaperBin does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809467)]
        void PrintSetAutoRotation([In] bool bAutoRotation);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809468)]
        void PrintSetUserPaperSize([In] float nPaperWidth, [In] float nPaperHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809469)]
        bool PrintSetPaperBin([In] int nPaperBin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809470)]
        int PrintGetPaperBin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809471)]
        float PrintGetPaperHeight();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809472)]
        float PrintGetPaperWidth();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809473)]
        int PrintGetImageAlignment();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809474)]
        void PrintSetImageAlignment([In] int nImageAlignment);
        /// <summary>
        /// Orientation is a short, so values outside the 16-bit range cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809475)]
        void PrintSetOrientation([In] short nOrientation);
        /// <summary>
        /// PrintGetQuality and PrintSetQuality exchange the PrintQuality enum, while colour mode,
        /// duplex mode and paper size use plain ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809476)]
        PrintQuality PrintGetQuality();
        /// <summary>
        /// The BSTR return is copied into a managed string, and the runtime frees the native BSTR,
        /// so the caller releases nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809477)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetDocumentName();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809478)]
        void PrintSetDocumentName([In, MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809479)]
        void PrintSetQuality([In] PrintQuality nQuality);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809480)]
        int PrintGetColorMode();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809481)]
        void PrintSetColorMode([In] int nColorMode);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809482)]
        void PrintSetCopies([In] int nCopies);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809483)]
        int PrintGetCopies();
        /// <summary>
        /// Returns PrinterStatus, a separate enum from the GdPictureStatus returned by GetStat.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809484)]
        PrinterStatus PrintGetStat();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809485)]
        void PrintSetDuplexMode([In] int nDuplexMode);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809486)]
        int PrintGetDuplexMode();
        /// <summary>
        /// Returns a bool result. PrintGetPrintersCount and PrintGetPrinterName below let callers
        /// list the names this accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809487)]
        bool PrintSetActivePrinter([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809488)]
        void PrintSetFromToPage([In] int nFrom, [In] int nTo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809489)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetActivePrinter();
        /// <summary>
        /// Only two in-out refs come back, left and top. Both must be assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809490)]
        void PrintGetMargins([In, Out] ref float nLeftMargin, [In, Out] ref float nTopMargin);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809491)]
        int PrintGetPrintersCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809492)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetPrinterName([In] int nPrinterNo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809493)]
        void PrintSetStdPaperSize([In] int nPaperSize);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809494)]
        int PrintGetPaperSize();
        /// <summary>
        /// The Dialog variants return bool, while PrintImage, PrintImageFit and PrintImageBySize
        /// return void. Only the former report an outcome as a value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809495)]
        bool PrintImageDialog();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809496)]
        bool PrintImageDialogFit();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809497)]
        bool PrintImageDialogBySize([In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809498)]
        void PrintImage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809499)]
        void PrintImageFit();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809500)]
        void PrintImageBySize([In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
        /// <summary>
        /// PrintImage2Printer and PrintImageBySize2Printer take the printer name per call, unlike
        /// PrintImage, and return bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809501)]
        bool PrintImage2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809502)]
        bool PrintImageBySize2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName, [In] float nDstX, [In] float nDstY, [In] float nWidth, [In] float nHeight);
        /// <summary>
        /// Uses the ViewerMouseMode enum. GetMouseX and GetMouseY below return ints.
        /// </summary>
        [DispId(1745027111)]
        ViewerMouseMode MouseMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027111)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027111)]
            [param: In]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809503)]
        void CenterOnRect();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809504)]
        int GetMouseX();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809505)]
        int GetMouseY();
        /// <summary>
        /// A second OLE_COLOR-aliased uint, carried the same way as BackColor.
        /// </summary>
        [DispId(1745027110), ComAliasName("stdole.OLE_COLOR")]
        uint RectBorderColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027110)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027110)]
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        [DispId(1745027109)]
        int ZoomStep
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027109)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027109)]
            [param: In]
            set;
        }
        /// <summary>
        /// RectBorderSize, ScrollSmallChange and ScrollLargeChange are shorts. Assigning an int
        /// larger than 16 bits needs a cast, which truncates the value.
        /// </summary>
        [DispId(1745027108)]
        short RectBorderSize
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027108)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027108)]
            [param: In]
            set;
        }
        [DispId(1745027107)]
        bool ClipControls
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027107)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027107)]
            [param: In]
            set;
        }
        [DispId(1745027106)]
        short ScrollSmallChange
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027106)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027106)]
            [param: In]
            set;
        }
        /// <summary>
        /// GetImageTop and GetImageLeft return int positions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809506)]
        int GetImageTop();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809507)]
        int GetImageLeft();
        [DispId(1745027105)]
        short ScrollLargeChange
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027105)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027105)]
            [param: In]
            set;
        }
        /// <summary>
        /// Returns a double, the same type as the Zoom property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809508)]
        double GetMaxZoom();
        /// <summary>
        /// VerticalResolution and HorizontalResolution are float properties with setters, so
        /// assigning them crosses into the native control.
        /// </summary>
        [DispId(1745027104)]
        float VerticalResolution
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027104)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027104)]
            [param: In]
            set;
        }
        [DispId(1745027103)]
        float HorizontalResolution
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027103)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027103)]
            [param: In]
            set;
        }
        /// <summary>
        /// Returns an int only; it has no relation to LicenseKEY that this declaration shows.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809509)]
        int GetLicenseMode();
        /// <summary>
        /// PageCount and CurrentPage are both settable ints. Any range check on CurrentPage happens
        /// in the native control, not here.
        /// </summary>
        [DispId(1745027102)]
        int PageCount
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027102)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027102)]
            [param: In]
            set;
        }
        [DispId(1745027101)]
        int CurrentPage
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027101)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027101)]
            [param: In]
            set;
        }
        /// <summary>
        /// Returns the version as a double, not as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809510)]
        double GetVersion();
        /// <summary>
        /// SilentMode is a boolean setting exchanged as a VARIANT_BOOL like the other bool
        /// properties.
        /// </summary>
        [DispId(1745027100)]
        bool SilentMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027100)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027100)]
            [param: In]
            set;
        }
        /// <summary>
        /// PdfDpiRendering is an int, and PdfRenderingMode below uses the ViewerPdfRenderingMode
        /// enum. Both are independent properties.
        /// </summary>
        [DispId(1745027099)]
        int PdfDpiRendering
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027099)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027099)]
            [param: In]
            set;
        }
        /// <summary>
        /// The lowercase pdfForceTemporaryMode and ImageForceTemporaryMode are separate properties
        /// with distinct DispIds.
        /// </summary>
        [DispId(1745027098)]
        bool pdfForceTemporaryMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027098)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027098)]
            [param: In]
            set;
        }
        [DispId(1745027097)]
        bool ImageForceTemporaryMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027097)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027097)]
            [param: In]
            set;
        }
        [DispId(1745027096)]
        bool SkipImageResolution
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027096)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027096)]
            [param: In]
            set;
        }
        /// <summary>
        /// Read-only int, declared like hdc with a getter only.
        /// </summary>
        [DispId(1745027095)]
        int hwnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027095)] get; }
        /// <summary>
        /// Returns void. It is a distinct call from CloseImage and ClearRect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809511)]
        void Clear();
        [DispId(1745027094)]
        bool LockControl
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027094)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027094)]
            [param: In]
            set;
        }
        /// <summary>
        /// ZoomMode, PdfRenderingMode, RectBorderStyle and RectDrawMode each take their own enum. A
        /// value of one enum cannot be assigned to another without a cast.
        /// </summary>
        [DispId(1745027093)]
        ViewerZoomMode ZoomMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027093)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027093)]
            [param: In]
            set;
        }
        [DispId(1745027092)]
        ViewerPdfRenderingMode PdfRenderingMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027092)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027092)]
            [param: In]
            set;
        }
        [DispId(1745027091)]
        ViewerRectBorderStyle RectBorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027091)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027091)]
            [param: In]
            set;
        }
        [DispId(1745027090)]
        ViewerRectDrawMode RectDrawMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027090)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027090)]
            [param: In]
            set;
        }
        [DispId(1745027089)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027089)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027089)]
            [param: In]
            set;
        }
        [DispId(1745027088)]
        bool EnableMouseWheel
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027088)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027088)]
            [param: In]
            set;
        }
        /// <summary>
        /// Tag reading is count-then-index: ExifTagCount or IPTCTagCount gives the number of tags,
        /// and the per-tag getters take an nTagNo. The index base is set by the native control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809512)]
        int ExifTagCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809513)]
        int IPTCTagCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809514)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetName([In] int nTagNo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809515)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetValue([In] int nTagNo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809516)]
        int ExifTagGetID([In] int nTagNo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809517)]
        int IPTCTagGetID([In] int nTagNo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809518)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueString([In] int nTagNo);
        /// <summary>
        /// Results come back through the two in-out refs, so the caller must pass assigned
        /// variables. CoordImageToObject runs the conversion the other way with the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809519)]
        void CoordObjectToImage([In] int nObjectX, [In] int nObjectY, [In, Out] ref int nImageX, [In, Out] ref int nImageY);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809520)]
        void CoordImageToObject([In] int nImageX, [In] int nImageY, [In, Out] ref int nObjectX, [In, Out] ref int nObjectY);
        /// <summary>
        /// ImageAlignment and ImagePosition use separate enums and are set independently.
        /// </summary>
        [DispId(1745027087)]
        ViewerImageAlignment ImageAlignment
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027087)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027087)]
            [param: In]
            set;
        }
        [DispId(1745027086)]
        ViewerImagePosition ImagePosition
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027086)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027086)]
            [param: In]
            set;
        }
        [DispId(1745027085)]
        bool AnimateGIF
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027085)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027085)]
            [param: In]
            set;
        }
        [DispId(1745027084)]
        ViewerAppearance Appearance
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027084)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027084)]
            [param: In]
            set;
        }
        [DispId(1745027083)]
        ViewerBackStyleMode BackStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027083)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027083)]
            [param: In]
            set;
        }
        /// <summary>
        /// Returns void, unlike Redraw, which returns a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809521)]
        void Refresh();
        /// <summary>
        /// Menu items are addressed by an int index and their captions are passed as a BSTR.
        /// SetItemMenuEnabled toggles the item with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809522)]
        void SetItemMenuCaption([In] int nIdxMenu, [In, MarshalAs(UnmanagedType.BStr)] string sNewMenuCaption);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809523)]
        void SetItemMenuEnabled([In] int nIdxMenu, [In] bool bEnabled);
        [DispId(1745027082)]
        bool ScrollOptimization
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027082)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027082)]
            [param: In]
            set;
        }
        /// <summary>
        /// GetHeightMM and GetWidthMM return floats, like the other MM-suffixed members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809524)]
        float GetHeightMM();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809525)]
        float GetWidthMM();
        /// <summary>
        /// ViewerQuality and ViewerQualityAuto are separate properties. Setting one through this
        /// interface does not write the other on the managed side.
        /// </summary>
        [DispId(1745027081)]
        ViewerQuality ViewerQuality
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027081)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027081)]
            [param: In]
            set;
        }
        [DispId(1745027080)]
        bool ViewerQualityAuto
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027080)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027080)]
            [param: In]
            set;
        }
        /// <summary>
        /// The key string crosses as a BSTR in both directions. The getter's result is copied into
        /// a managed string and the native copy is freed by the runtime.
        /// </summary>
        [DispId(1745027079)]
        string LicenseKEY
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027079)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027079)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// GetHBitmap returns the handle as an int, and DeleteHBitmap takes that same int form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809526)]
        int GetHBitmap();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809527)]
        void DeleteHBitmap([In] int nHbitmap);
        [DispId(1745027078)]
        bool PdfDisplayFormField
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027078)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027078)]
            [param: In]
            set;
        }
        [DispId(1745027077)]
        bool ForcePictureMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027077)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027077)]
            [param: In]
            set;
        }
        [DispId(1745027076)]
        bool KeepImagePosition
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027076)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027076)]
            [param: In]
            set;
        }
        [DispId(1745027075)]
        ViewerMouseWheelMode MouseWheelMode
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)]
            [param: In]
            set;
        }
        [DispId(1745027074)]
        bool ViewerDrop
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027074)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027074)]
            [param: In]
            set;
        }
        [DispId(1745027073)]
        bool DisableAutoFocus
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027073)]
            [param: In]
            set;
        }
        /// <summary>
        /// GetStat returns GdPictureStatus without changing the image. It is separate from
        /// PrintGetStat, which returns PrinterStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809528)]
        GdPictureStatus GetStat();
        /// <summary>
        /// The icon is given as a file path string, not as a handle or a picture object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809529)]
        void SetMouseIcon([In, MarshalAs(UnmanagedType.BStr)] string sIconPath);
        /// <summary>
        /// Its DispId lies outside the descending run used by the other properties. That is
        /// harmless, because DispIds are matched by value, while its place at the end fixes its
        /// vtable slot, so it must stay last.
        /// </summary>
        [DispId(1745027259)]
        bool ForceScrollBars
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027259)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027259)]
            [param: In]
            set;
        }
    }
}
