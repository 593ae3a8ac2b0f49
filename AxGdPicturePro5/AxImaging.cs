/*
 * Hosts a COM imaging ActiveX control in a Windows Forms AxHost so .NET code can call it as typed
 * methods. Each public method first checks that the interface reference ocx is set and throws
 * AxHost.InvalidActiveXStateException if it is not. It then forwards its arguments to the
 * same-named member of the _Imaging interface and returns that member's result unchanged. Shorter
 * overloads fill in fixed defaults before forwarding: bilinear interpolation, LZW compression,
 * confidence 98, handle 0. Two of them, UploadFileToFTP and GetIcon, call through reflection so
 * that COM optional arguments can be left as System.Reflection.Missing.Value. The calls cover
 * histograms and palettes, ICC profiles, resizing and drawing, TIFF merging, FTP upload, licensing
 * and TWAIN scanner setup.
 */
namespace AxGdPicturePro5
{
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;
    using GdPicturePro5;
    using stdole;
    
    
    [DesignTimeVisible(true)]
    [AxHost.ClsidAttribute("{98dd86c5-41ab-4f46-97da-f758ad460584}")]
    public partial class AxImaging : AxHost
    {
        /// <summary>
        /// Typed interface to the live ActiveX object. Every method below reads this field and
        /// refuses to run while it is null, so it must hold a reference before any wrapper method
        /// is called.
        /// </summary>
        private _Imaging ocx;
        
        private AxImagingEventMulticaster eventMulticaster;
        
        /// <summary>
        /// AxHost.ConnectionPointCookie is the handle AxHost gives for a sink attached to a COM
        /// connection point. Keeping it in this field is what makes a later Disconnect on that same
        /// connection possible.
        /// </summary>
        private ConnectionPointCookie cookie;

        /// <summary>
        /// Passes the same class id as the ClsidAttribute above. AxHost uses this string to create
        /// the ActiveX object, so the two values name the same COM class.
        /// </summary>
        public AxImaging() : 
                base("98dd86c5-41ab-4f46-97da-f758ad460584")
        {
        }

        public virtual void DisableGdimgplugCodecs(bool bDisable)
        {
            // This guard is repeated at the start of every method. Without a live interface, the
            // caller gets InvalidActiveXStateException carrying the method name and MethodInvoke
            // kind instead of a NullReferenceException. The string passed here is what appears in
            // that error, so it has to match the method it sits in.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DisableGdimgplugCodecs", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns nothing, so the caller gets no status from the control. The flag is handed
            // over as given.
            this.ocx.DisableGdimgplugCodecs(bDisable);
        }

        /// <summary>
        /// The array is passed by ref, so the control may assign a different array to the caller's
        /// variable. Callers should read their variable again after the call rather than keep an
        /// earlier reference. The returned status reports whether the histogram was produced.
        /// </summary>
        public virtual GdPictureStatus HistogramGet8Bpp(ref System.Array arHistoPal)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("HistogramGet8Bpp", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HistogramGet8Bpp(ref arHistoPal);
        }

        /// <summary>
        /// Fills alpha, red, green and blue in one call. The four ref arrays are forwarded in A, R,
        /// G, B order, so swapping arguments at the call site silently swaps channels.
        /// </summary>
        public virtual GdPictureStatus HistogramGetARGB(ref System.Array arHistoA, ref System.Array arHistoR, ref System.Array arHistoG, ref System.Array arHistoB)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("HistogramGetARGB", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HistogramGetARGB(ref arHistoA, ref arHistoR, ref arHistoG, ref arHistoB);
        }

        /// <summary>
        /// This and the three methods below are single-channel counterparts of HistogramGetARGB.
        /// Each forwards exactly one ref array with the same by-ref semantics.
        /// </summary>
        public virtual GdPictureStatus HistogramGetAlpha(ref System.Array arHistoA)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("HistogramGetAlpha", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HistogramGetAlpha(ref arHistoA);
        }

        public virtual GdPictureStatus HistogramGetBlue(ref System.Array arHistoB)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("HistogramGetBlue", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HistogramGetBlue(ref arHistoB);
        }

        public virtual GdPictureStatus HistogramGetGreen(ref System.Array arHistoG)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("HistogramGetGreen", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HistogramGetGreen(ref arHistoG);
        }

        public virtual GdPictureStatus HistogramGetRed(ref System.Array arHistoR)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("HistogramGetRed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HistogramGetRed(ref arHistoR);
        }

        /// <summary>
        /// The remap table also travels by ref, so the caller's array variable may be replaced by
        /// the control. The status value is the only report of whether the table was accepted.
        /// </summary>
        public virtual GdPictureStatus SetColorRemap(ref System.Array arRemapTable)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetColorRemap", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetColorRemap(ref arRemapTable);
        }

        /// <summary>
        /// Works on files named by path, not on an image identifier: the first path is the image
        /// and the second is the profile to add. Both strings are forwarded without checks here.
        /// </summary>
        public virtual GdPictureStatus ICCAddProfileToFile(string sImagePath, string sProfilePath)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ICCAddProfileToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ICCAddProfileToFile(sImagePath, sProfilePath);
        }

        /// <summary>
        /// File-based counterpart of ICCAddProfileToFile: takes a single path and forwards it
        /// unchanged.
        /// </summary>
        public virtual GdPictureStatus ICCRemoveProfileToFile(string sFilePath)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ICCRemoveProfileToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ICCRemoveProfileToFile(sFilePath);
        }

        /// <summary>
        /// Takes neither a path nor an image identifier, so what it inspects is state held inside
        /// the control. The same applies to ICCAddFromFile, ICCRemove and ICCExportToFile below,
        /// unlike the two file-based calls above.
        /// </summary>
        public virtual bool ICCImageHasProfile()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ICCImageHasProfile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ICCImageHasProfile();
        }

        public virtual GdPictureStatus ICCAddFromFile(string sFilePath)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ICCAddFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ICCAddFromFile(sFilePath);
        }

        public virtual GdPictureStatus ICCRemove()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ICCRemove", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ICCRemove();
        }

        /// <summary>
        /// Writes to the given path. The returned status is the only sign of success or failure,
        /// because no exception is raised here once ocx is set.
        /// </summary>
        public virtual GdPictureStatus ICCExportToFile(string sFilePath)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ICCExportToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ICCExportToFile(sFilePath);
        }

        /// <summary>
        /// Fixes the interpolation at InterpolationModeBilinear. For example, GetResizedImage(id,
        /// 800, 600) makes exactly the same call as GetResizedImage(id, 800, 600,
        /// InterpolationMode.InterpolationModeBilinear).
        /// </summary>
        public virtual GdPictureStatus GetResizedImage(int nImageID, int nNewImageWidth, int nNewImageHeight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetResizedImage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetResizedImage(nImageID, nNewImageWidth, nNewImageHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }

        /// <summary>
        /// Full overload. Width, height and mode reach the control unvalidated, so zero or negative
        /// sizes are left to the control to reject through the status.
        /// </summary>
        public virtual GdPictureStatus GetResizedImage(int nImageID, int nNewImageWidth, int nNewImageHeight, InterpolationMode nInterpolationMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetResizedImage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetResizedImage(nImageID, nNewImageWidth, nNewImageHeight, nInterpolationMode);
        }

        /// <summary>
        /// Fixes compression at TifCompressionLZW. The file list travels as one string, forwarded
        /// as given, and whatever separates names inside it is up to the control.
        /// </summary>
        public virtual GdPictureStatus TiffMergeFileList(string sFilesList, string sFileDest)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TiffMergeFileList", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffMergeFileList(sFilesList, sFileDest, GdPicturePro5.TifCompression.TifCompressionLZW);
        }

        /// <summary>
        /// Full overload letting the caller choose the compression mode. The other arguments are
        /// handled exactly as in the two-argument form.
        /// </summary>
        public virtual GdPictureStatus TiffMergeFileList(string sFilesList, string sFileDest, TifCompression nModeCompression)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TiffMergeFileList", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffMergeFileList(sFilesList, sFileDest, nModeCompression);
        }

        /// <summary>
        /// Path-based check that returns a bool directly. GetImageColorSpace below instead reports
        /// on image state held in the control.
        /// </summary>
        public virtual bool IsCMYKFile(string sFilePath)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsCMYKFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsCMYKFile(sFilePath);
        }

        public virtual ImageColorSpaces GetImageColorSpace()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetImageColorSpace", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetImageColorSpace();
        }

        /// <summary>
        /// Argument order is destination rectangle, then source rectangle, then operator. This
        /// overload fills in InterpolationModeBilinear for the final argument.
        /// </summary>
        public virtual GdPictureStatus DrawImageOPRect(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight, Operators nOperator)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DrawImageOPRect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageOPRect(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, nOperator, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }

        /// <summary>
        /// Same call with the interpolation mode chosen by the caller. All ten geometry values are
        /// forwarded unchanged in the order received.
        /// </summary>
        public virtual GdPictureStatus DrawImageOPRect(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight, Operators nOperator, InterpolationMode nInterpolationMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DrawImageOPRect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageOPRect(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, nOperator, nInterpolationMode);
        }

        /// <summary>
        /// Variant without a source rectangle: only the destination position and size, the operator
        /// and bilinear interpolation are sent.
        /// </summary>
        public virtual GdPictureStatus DrawImageOP(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, Operators nOperator)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DrawImageOP", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageOP(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nOperator, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }

        /// <summary>
        /// Same as above with the interpolation mode supplied by the caller.
        /// </summary>
        public virtual GdPictureStatus DrawImageOP(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, Operators nOperator, InterpolationMode nInterpolationMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DrawImageOP", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageOP(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nOperator, nInterpolationMode);
        }

        /// <summary>
        /// Swaps two palette positions given as integer indexes. No bounds check happens here, so
        /// an out-of-range index is left to the control.
        /// </summary>
        public virtual GdPictureStatus ColorPaletteSwapEntries(int nEntrie1, int nEntrie2)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ColorPaletteSwapEntries", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteSwapEntries(nEntrie1, nEntrie2);
        }

        /// <summary>
        /// Returns the entry at the given palette index as a plain int, exactly as the control
        /// reports it.
        /// </summary>
        public virtual int ColorPaletteGetEntrie(int nEntrie)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ColorPaletteGetEntrie", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteGetEntrie(nEntrie);
        }

        /// <summary>
        /// Returns the control's license mode as a raw int. No mapping to named values is done in
        /// this wrapper.
        /// </summary>
        public virtual int GetLicenseMode()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetLicenseMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetLicenseMode();
        }

        public virtual bool LockStat()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LockStat", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.LockStat();
        }

        /// <summary>
        /// The key string is forwarded unchanged. The bool result is the control's own verdict, and
        /// nothing is cached on the .NET side.
        /// </summary>
        public virtual bool SetLicenseNumber(string sKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetLicenseNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetLicenseNumber(sKey);
        }

        /// <summary>
        /// Returns the handle as an int, as the control supplies it. This is the kind of value the
        /// hwnd overloads of the TWAIN dialogs below accept.
        /// </summary>
        public virtual int GetDesktopHwnd()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDesktopHwnd", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetDesktopHwnd();
        }

        /// <summary>
        /// Uses a fixed confidence of 98. For example, IsBlank() makes exactly the same call as
        /// IsBlank(98).
        /// </summary>
        public virtual bool IsBlank()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsBlank", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsBlank(98);
        }

        /// <summary>
        /// Passes any confidence value straight through. Range handling is left to the control.
        /// </summary>
        public virtual bool IsBlank(int nConfidence)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsBlank", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsBlank(nConfidence);
        }

        public virtual bool IsBitonal()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsBitonal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsBitonal();
        }

        public virtual bool IsGrayscale()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsGrayscale", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsGrayscale();
        }

        /// <summary>
        /// Returns the status value reported by the control, unchanged.
        /// </summary>
        public virtual GdPictureStatus GetStat()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetStat", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetStat();
        }

        public virtual string GetGdiplusVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetGdiplusVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetGdiplusVersion();
        }

        /// <summary>
        /// Acts on the image identified by nImageID and reports the outcome through the status.
        /// </summary>
        public virtual GdPictureStatus ForceImageValidation(int nImageID)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ForceImageValidation", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ForceImageValidation(nImageID);
        }

        /// <summary>
        /// Only sets a mode inside the control and returns nothing. No transfer is started by this
        /// call.
        /// </summary>
        public virtual void SetFtpPassiveMode(bool bPassiveMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetFtpPassiveMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetFtpPassiveMode(bPassiveMode);
        }

        /// <summary>
        /// The fill color is a value of the Colors enum, forwarded as is. Like IsBlank, this takes
        /// no image identifier.
        /// </summary>
        public virtual GdPictureStatus ClearImage(Colors nColorARGB)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ClearImage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ClearImage(nColorARGB);
        }

        /// <summary>
        /// Buffer size is forwarded as given, with no lower or upper bound checked here.
        /// </summary>
        public virtual void SetHttpTransfertBufferSize(int nBuffersize)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetHttpTransfertBufferSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetHttpTransfertBufferSize(nBuffersize);
        }

        /// <summary>
        /// This overload calls through reflection instead of calling ocx directly. Login and
        /// password must reach the COM method as omitted optional arguments rather than as null or
        /// empty strings.
        /// </summary>
        public virtual GdPictureStatus UploadFileToFTP(string sFilePath, string sHost, string sPath)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("UploadFileToFTP", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Positional argument array: the three caller strings, then Missing.Value for login
            // and password so COM treats them as not supplied, then 21 (the standard FTP control
            // port) as nFTPPort.
            object[] paramsArray = new object[] {
                    sFilePath,
                    sHost,
                    sPath,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value,
                    21};
            System.Type type = typeof(_Imaging);
            // GetMethod("UploadFileToFTP") finds the interface member by name. Invoke then runs it
            // against ocx with the array above.
            System.Reflection.MethodInfo methodInfo = type.GetMethod("UploadFileToFTP");
            // Unlike the direct overload, any failure thrown by the control arrives wrapped in a
            // TargetInvocationException. The boxed return value is unboxed to the status enum.
            GdPictureStatus returnItem = ((GdPictureStatus)(methodInfo.Invoke(this.ocx, paramsArray)));
            return returnItem;
        }

        /// <summary>
        /// Full overload calling the interface directly. Credentials and port are forwarded exactly
        /// as the caller supplies them.
        /// </summary>
        public virtual GdPictureStatus UploadFileToFTP(string sFilePath, string sHost, string sPath, string sLogin, string sPassword, int nFTPPort)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("UploadFileToFTP", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.UploadFileToFTP(sFilePath, sHost, sPath, sLogin, sPassword, nFTPPort);
        }

        /// <summary>
        /// Reflection path again, so that sFileDest can be sent as an omitted optional argument.
        /// </summary>
        public virtual int GetIcon(ref StdPicture oInputPicture)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetIcon", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The picture comes first, then Missing.Value for the destination path, then -1 for
            // nRGBTransparentColor.
            object[] paramsArray = new object[] {
                    oInputPicture,
                    System.Reflection.Missing.Value,
                    -1};
            System.Type type = typeof(_Imaging);
            System.Reflection.MethodInfo methodInfo = type.GetMethod("GetIcon");
            int returnItem = ((int)(methodInfo.Invoke(this.ocx, paramsArray)));
            // MethodInvoke writes by-ref results back into the argument array. Copying slot 0 back
            // is what gives the ref parameter the value the control left there; skipping it would
            // leave the caller's picture untouched.
            oInputPicture = ((StdPicture)(paramsArray[0]));
            return returnItem;
        }

        /// <summary>
        /// Direct overload. Here the ref parameter is updated by the normal by-ref call, so no
        /// copy-back step is needed.
        /// </summary>
        public virtual int GetIcon(ref StdPicture oInputPicture, string sFileDest, int nRGBTransparentColor)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetIcon", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetIcon(ref oInputPicture, sFileDest, nRGBTransparentColor);
        }

        /// <summary>
        /// Returns the version as a double, exactly as the control reports it.
        /// </summary>
        public virtual double GetVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetVersion();
        }

        public virtual bool TwainUnloadSourceManager()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainUnloadSourceManager", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainUnloadSourceManager();
        }

        public virtual bool TwainShowSetupDialogSource()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainShowSetupDialogSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Sends 0 as the window handle. TwainShowSetupDialogSource() therefore makes the same
            // call as TwainShowSetupDialogSource(0).
            return this.ocx.TwainShowSetupDialogSource(0);
        }

        public virtual bool TwainShowSetupDialogSource(int hwnd)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainShowSetupDialogSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainShowSetupDialogSource(hwnd);
        }

        /// <summary>
        /// The TWAIN setters that return bool pass back the control's success flag. The void ones,
        /// such as TwainSetMultiTransfer, TwainSetHideUI, TwainSetErrorMessage and
        /// TwainSetDebugMode, give the caller no feedback.
        /// </summary>
        public virtual bool TwainSetXferCount(int nXfers)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetXferCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetXferCount(nXfers);
        }

        public virtual bool TwainSetPaperSize(TwainPaperSize nSize)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetPaperSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetPaperSize(nSize);
        }

        public virtual void TwainSetMultiTransfer(bool bMultiTransfer)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetMultiTransfer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TwainSetMultiTransfer(bMultiTransfer);
        }

        public virtual bool TwainSetIndicators(bool bShowIndicator)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetIndicators", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetIndicators(bShowIndicator);
        }

        public virtual void TwainSetHideUI(bool bHide)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetHideUI", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TwainSetHideUI(bHide);
        }

        /// <summary>
        /// The four edges go through as doubles in left, top, right, bottom order. No ordering or
        /// range check happens here.
        /// </summary>
        public virtual bool TwainSetImageLayout(double nLeft, double nTop, double nRight, double nBottom)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetImageLayout", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetImageLayout(nLeft, nTop, nRight, nBottom);
        }

        public virtual void TwainSetErrorMessage(bool bShowErrors)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetErrorMessage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TwainSetErrorMessage(bShowErrors);
        }

        public virtual void TwainSetDebugMode(bool bDebugMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetDebugMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TwainSetDebugMode(bDebugMode);
        }

        /// <summary>
        /// Resolution, pixel type, contrast, brightness and bit depth each go through one call. A
        /// false result means the control did not apply that setting.
        /// </summary>
        public virtual bool TwainSetCurrentResolution(int nResolution)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetCurrentResolution", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetCurrentResolution(nResolution);
        }

        public virtual bool TwainSetCurrentPixelType(TwainPixelType nPixelType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetCurrentPixelType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetCurrentPixelType(nPixelType);
        }

        public virtual bool TwainSetCurrentContrast(int nContrastValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetCurrentContrast", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetCurrentContrast(nContrastValue);
        }

        public virtual bool TwainSetCurrentBrightness(int nBrightnessValue)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetCurrentBrightness", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetCurrentBrightness(nBrightnessValue);
        }

        public virtual bool TwainSetCurrentBitDepth(int nBitDepth)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetCurrentBitDepth", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetCurrentBitDepth(nBitDepth);
        }

        public virtual bool TwainSetAutoScan(bool bAutoScan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetAutoScan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetAutoScan(bAutoScan);
        }

        /// <summary>
        /// Availability queries such as this one sit next to their matching setters (rotation,
        /// deskew, border detection). Calling the query first tells whether the setter can take
        /// effect.
        /// </summary>
        public virtual bool TwainIsAutomaticRotationAvailable()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainIsAutomaticRotationAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainIsAutomaticRotationAvailable();
        }

        public virtual bool TwainSetAutomaticRotation(bool bAutoRotate)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetAutomaticRotation", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetAutomaticRotation(bAutoRotate);
        }

        public virtual bool TwainIsAutomaticDeskewAvailable()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainIsAutomaticDeskewAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainIsAutomaticDeskewAvailable();
        }

        public virtual bool TwainSetAutomaticDeskew(bool bAutoDeskew)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetAutomaticDeskew", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetAutomaticDeskew(bAutoDeskew);
        }

        public virtual bool TwainIsAutomaticBorderDetectionAvailable()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainIsAutomaticBorderDetectionAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainIsAutomaticBorderDetectionAvailable();
        }

        public virtual bool TwainSetAutomaticBorderDetection(bool bAutoBorderDetect)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetAutomaticBorderDetection", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetAutomaticBorderDetection(bAutoBorderDetect);
        }

        public virtual bool TwainSetAutoFeed(bool bAutoFeed)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetAutoFeed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetAutoFeed(bAutoFeed);
        }

        public virtual bool TwainSetAutoBrightness(bool bAutoBrightness)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSetAutoBrightness", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSetAutoBrightness(bAutoBrightness);
        }

        public virtual bool TwainSelectSource()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSelectSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Passes 0 as the window handle, so TwainSelectSource() is the same call as
            // TwainSelectSource(0).
            return this.ocx.TwainSelectSource(0);
        }

        public virtual bool TwainSelectSource(int hwnd)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainSelectSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainSelectSource(hwnd);
        }

        public virtual bool TwainResetImageLayout()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainResetImageLayout", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainResetImageLayout();
        }

        /// <summary>
        /// Opens a source chosen by name, forwarded unchanged. TwainOpenDefaultSource below takes
        /// no name.
        /// </summary>
        public virtual bool TwainOpenSource(string sSourceName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainOpenSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainOpenSource(sSourceName);
        }

        public virtual bool TwainOpenDefaultSource()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainOpenDefaultSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainOpenDefaultSource();
        }

        public virtual bool TwainIsPixelTypeAvailable(TwainPixelType nPixelType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainIsPixelTypeAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainIsPixelTypeAvailable(nPixelType);
        }

        public virtual bool TwainIsDuplexEnabled()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainIsDuplexEnabled", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainIsDuplexEnabled();
        }

        public virtual bool TwainIsAvailable()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainIsAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainIsAvailable();
        }

        /// <summary>
        /// Returns the TWAIN state as a TwainStatus value directly from the control. It can be read
        /// between the setup calls above to see where the session stands.
        /// </summary>
        public virtual TwainStatus TwainGetState()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TwainGetState", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TwainGetState();
        }
    }
}
