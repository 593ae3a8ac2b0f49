#pragma warning disable 1591

namespace AxGdPicturePro5 {
    using System;
    using System.Drawing;
    using System.Windows.Forms;
    
    
    public partial class AxImaging : AxHost {
        
        /// <summary>
        /// Width, height, the Int16 pixel format code and the Colors background value go to ocx
        /// without range checks. Zero, negative or oversized sizes are left for the control to
        /// accept or reject through its Int32 result.
        /// </summary>
        public virtual System.Int32 CreateNewImage(System.Int32 nWidth, System.Int32 nHeight, System.Int16 nPixelFormat, GdPicturePro5.Colors nBackColor) {
            // Checking ocx first means a call made before the ActiveX instance exists throws
            // InvalidActiveXStateException naming this method, not a NullReferenceException. The
            // same guard opens every method below, and each one passes its own name.
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateNewImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateNewImage(nWidth, nHeight, nPixelFormat, nBackColor);
        }
        
        /// <summary>
        /// Supplies 80 as the port and calls the ocx method directly, so it behaves exactly like
        /// the three-argument overload called with nHTTPPort = 80.
        /// </summary>
        public virtual System.Int32 CreateImageFromURL(string sHost, string sPath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromURL(sHost, sPath, 80);
        }
        
        /// <summary>
        /// Host and path are passed as two separate strings and are never joined here. The port is
        /// forwarded as given, with no check that it lies in 1..65535.
        /// </summary>
        public virtual System.Int32 CreateImageFromURL(string sHost, string sPath, System.Int32 nHTTPPort) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromURL(sHost, sPath, nHTTPPort);
        }
        
        /// <summary>
        /// Calls through reflection so that the login and password slots can hold Missing.Value,
        /// which marks those optional COM arguments as omitted. The control then applies its own
        /// defaults for them, while the port is fixed at 21.
        /// </summary>
        public virtual System.Int32 CreateImageFromFTP(string sHost, string sPath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromFTP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The array order must match the interop signature: host, path, login, password, port.
            // Invoke needs exactly five entries for the five parameters, or it throws
            // TargetParameterCountException.
            object[] paramsArray = new object[5];
            paramsArray[0] = sHost;
            paramsArray[1] = sPath;
            paramsArray[2] = System.Reflection.Missing.Value;
            paramsArray[3] = System.Reflection.Missing.Value;
            // The literal 21 is boxed as an Int32, which matches the Int32 nFTPPort parameter of
            // the five-argument signature.
            paramsArray[4] = 21;
            // The lookup uses the interop interface type rather than the runtime type of ocx. The
            // MethodInfo found is the interface declaration, and Invoke dispatches it on ocx.
            Type targetType = typeof(GdPicturePro5._Imaging);
            // GetMethod by name alone throws AmbiguousMatchException if the interface ever
            // declares more than one CreateImageFromFTP, and returns null if it declares none, so
            // methodInfo.Invoke would then fail with a null reference.
            System.Reflection.MethodInfo methodInfo = targetType.GetMethod("CreateImageFromFTP");
            // Invoke returns object, so the result is unboxed to int. An exception raised inside
            // the control arrives wrapped in TargetInvocationException, unlike the direct calls in
            // every other method here.
            int returnValue = ((int)(methodInfo.Invoke(ocx, paramsArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Login and password are forwarded as plain strings, with no trimming or null check, and
        /// nFTPPort is not validated. The two-argument overload is the only one that relies on
        /// defaults.
        /// </summary>
        public virtual System.Int32 CreateImageFromFTP(string sHost, string sPath, string sLogin, string sPassword, System.Int32 nFTPPort) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromFTP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromFTP(sHost, sPath, sLogin, sPassword, nFTPPort);
        }
        
        /// <summary>
        /// The string is passed on without inspection, so an empty or null value reaches the
        /// control as is. This ICM variant and the next method take the same argument and differ
        /// only in which ocx method they call.
        /// </summary>
        public virtual System.Int32 CreateImageFromStringICM(string sImageString) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromStringICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromStringICM(sImageString);
        }
        
        /// <summary>
        /// Uses the same forwarding as the ICM variant above but calls the non-ICM ocx method. The
        /// wrapper does not parse or validate the string.
        /// </summary>
        public virtual System.Int32 CreateImageFromString(string sImageString) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromString(sImageString);
        }
        
        /// <summary>
        /// oStream is typed object, so any value, including null, compiles and reaches ocx. Whether
        /// it is accepted is decided entirely by the control.
        /// </summary>
        public virtual System.Int32 CreateImageFromStreamICM(object oStream) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromStreamICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromStreamICM(oStream);
        }
        
        /// <summary>
        /// Non-ICM counterpart of the stream call above. It also takes an untyped object, which the
        /// wrapper does not check.
        /// </summary>
        public virtual System.Int32 CreateImageFromStream(object oStream) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromStream", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromStream(oStream);
        }
        
        /// <summary>
        /// oPicture is typed object, so no compile-time check ties it to a picture type. A wrong
        /// kind of object can only be detected by the control.
        /// </summary>
        public virtual System.Int32 CreateImageFromPicture(object oPicture) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromPicture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromPicture(oPicture);
        }
        
        /// <summary>
        /// Supplies 0 as the window handle and otherwise matches the one-argument overload. What 0
        /// selects is decided inside the control, not here.
        /// </summary>
        public virtual System.Int32 CreateImageFromHwnd() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromHwnd(0);
        }
        
        /// <summary>
        /// The handle is taken as a raw Int32, so a caller holding an IntPtr must convert it before
        /// calling. Nothing here checks that it is nonzero.
        /// </summary>
        public virtual System.Int32 CreateImageFromHwnd(System.Int32 hwnd) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromHwnd(hwnd);
        }
        
        /// <summary>
        /// Like the other handle-based creators, this forwards the icon handle without checking it.
        /// The wrapper does not release or copy it.
        /// </summary>
        public virtual System.Int32 CreateImageFromHICON(System.Int32 hicon) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromHICON", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromHICON(hicon);
        }
        
        /// <summary>
        /// The bitmap handle is passed as is. Nothing here takes ownership of it or releases it, so
        /// its lifetime stays with the caller.
        /// </summary>
        public virtual System.Int32 CreateImageFromHBitmap(System.Int32 hBitmap) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromHBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromHBitmap(hBitmap);
        }
        
        /// <summary>
        /// The path is neither checked for existence nor normalized here. A missing or unreadable
        /// file shows up only in the control's Int32 result or in an exception the control raises.
        /// </summary>
        public virtual System.Int32 CreateImageFromFileICM(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromFileICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromFileICM(sFilePath);
        }
        
        /// <summary>
        /// Non-ICM counterpart of the file call above, with identical forwarding and no path
        /// handling in the wrapper.
        /// </summary>
        public virtual System.Int32 CreateImageFromFile(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromFile(sFilePath);
        }
        
        /// <summary>
        /// The GDI+ image is identified by an Int32 value rather than a managed Image object, so a
        /// System.Drawing.Image cannot be passed to this method directly.
        /// </summary>
        public virtual System.Int32 CreateImageFromGdiPlusImage(System.Int32 nGdiPlusImage) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromGdiPlusImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromGdiPlusImage(nGdiPlusImage);
        }
        
        /// <summary>
        /// nDib is forwarded untouched. No memory is locked, copied or released on the managed
        /// side.
        /// </summary>
        public virtual System.Int32 CreateImageFromDIB(System.Int32 nDib) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromDIB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromDIB(nDib);
        }
        
        /// <summary>
        /// Takes no argument, and no clipboard access happens in this wrapper. The read and any
        /// failure belong entirely to the control.
        /// </summary>
        public virtual System.Int32 CreateImageFromClipboard() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromClipboard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromClipboard();
        }
        
        /// <summary>
        /// arBytes is passed by ref straight to ocx. If the control assigns a different array, the
        /// caller's variable refers to that array after the call.
        /// </summary>
        public virtual System.Int32 CreateImageFromByteArrayICM(ref System.Array arBytes) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromByteArrayICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromByteArrayICM(ref arBytes);
        }
        
        /// <summary>
        /// Uses the same by-ref forwarding as the ICM variant. A null array reference is not
        /// rejected here.
        /// </summary>
        public virtual System.Int32 CreateImageFromByteArray(ref System.Array arBytes) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateImageFromByteArray", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateImageFromByteArray(ref arBytes);
        }
        
        /// <summary>
        /// The region is given as left, top, width and height rather than as two corners. It is not
        /// clipped or validated against the size of nImageID here.
        /// </summary>
        public virtual System.Int32 CreateClonedImageArea(System.Int32 nImageID, System.Int32 nSrcLeft, System.Int32 nSrcTop, System.Int32 nWidth, System.Int32 nHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateClonedImageArea", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateClonedImageArea(nImageID, nSrcLeft, nSrcTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// The cloning calls take an existing image identifier, return an Int32 from ocx and leave
        /// the identifier unchecked on the managed side.
        /// </summary>
        public virtual System.Int32 CreateClonedImageARGB(System.Int32 nImageID) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateClonedImageARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateClonedImageARGB(nImageID);
        }
        
        /// <summary>
        /// Differs from the neighbouring clone calls only in which ocx method it reaches. No state
        /// is read or kept in the wrapper.
        /// </summary>
        public virtual System.Int32 CreateClonedImageI(System.Int32 nImageID) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateClonedImageI", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateClonedImageI(nImageID);
        }
        
        /// <summary>
        /// Plain clone call. Like the other three, it does not verify that nImageID refers to an
        /// existing image before crossing into the control.
        /// </summary>
        public virtual System.Int32 CreateClonedImage(System.Int32 nImageID) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateClonedImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.CreateClonedImage(nImageID);
        }
        
        /// <summary>
        /// nHDC and the destination rectangle are forwarded as raw Int32 values. The wrapper
        /// neither obtains nor releases nHDC, so the caller keeps it valid for the call.
        /// </summary>
        public virtual System.Int32 GifDisplayAnimatedGif(System.Int32 nHDC, System.Int32 nDstLeft, System.Int32 nDstTop, System.Int32 nWidth, System.Int32 nHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifDisplayAnimatedGif", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifDisplayAnimatedGif(nHDC, nDstLeft, nDstTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// Fixes nColorARGB to -16777216. As a signed Int32 this is the bit pattern 0xFF000000: the
        /// top byte is 0xFF and the three low bytes are zero.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GifSetTransparency() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifSetTransparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifSetTransparency(-16777216);
        }
        
        /// <summary>
        /// An ARGB value stored in an Int32 is negative whenever its top byte is 0x80 or more, so
        /// negative arguments are ordinary here and pass straight through.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GifSetTransparency(System.Int32 nColorARGB) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifSetTransparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifSetTransparency(nColorARGB);
        }
        
        /// <summary>
        /// There is no bounds check against GifGetFrameCount(), so an out-of-range index is
        /// reported, if at all, only through the returned GdPictureStatus.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GifSelectFrame(System.Int32 nFrame) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifSelectFrame", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifSelectFrame(nFrame);
        }
        
        /// <summary>
        /// The array goes to ocx by ref and may be replaced by the control. The GdPictureStatus
        /// outcome is returned separately from the array.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GifGetFrameDelay(ref System.Array arFrameDelay) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifGetFrameDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifGetFrameDelay(ref arFrameDelay);
        }
        
        /// <summary>
        /// Each call crosses into ocx again; the loop count is not cached in the wrapper.
        /// </summary>
        public virtual System.Int32 GifGetLoopCount() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifGetLoopCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifGetLoopCount();
        }
        
        /// <summary>
        /// Like the loop count, the frame count is read from ocx on every call rather than stored
        /// here.
        /// </summary>
        public virtual System.Int32 GifGetFrameCount() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GifGetFrameCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GifGetFrameCount();
        }
        
        /// <summary>
        /// The Single value is forwarded without range checks, so zero or negative resolutions
        /// reach the control unfiltered.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetVerticalResolution(System.Single nVerticalresolution) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetVerticalResolution", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.SetVerticalResolution(nVerticalresolution);
        }
        
        /// <summary>
        /// Mirrors the vertical setter with the same unchecked Single argument and the same status
        /// return.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetHorizontalResolution(System.Single nHorizontalresolution) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetHorizontalResolution", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.SetHorizontalResolution(nHorizontalresolution);
        }
        
        /// <summary>
        /// Reads the value back from ocx on each call rather than from anything the setter stored
        /// on the managed side.
        /// </summary>
        public virtual System.Single GetVerticalResolution() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVerticalResolution", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetVerticalResolution();
        }
        
        /// <summary>
        /// Like the vertical getter, this returns the control's Single unchanged.
        /// </summary>
        public virtual System.Single GetHorizontalResolution() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHorizontalResolution", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetHorizontalResolution();
        }
        
        /// <summary>
        /// The boolean comes straight from ocx. It is not derived here from GetPixelFormat().
        /// </summary>
        public virtual System.Boolean IsPixelFormatHasAlpha() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsPixelFormatHasAlpha", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.IsPixelFormatHasAlpha();
        }
        
        /// <summary>
        /// Separate ocx call from the alpha check, with no combined or cached result in the
        /// wrapper.
        /// </summary>
        public virtual System.Boolean IsPixelFormatIndexed() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsPixelFormatIndexed", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.IsPixelFormatIndexed();
        }
        
        /// <summary>
        /// Depth is returned as an Int32 from its own ocx call. Nothing here computes it from the
        /// pixel format.
        /// </summary>
        public virtual System.Int32 GetPixelDepth() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelDepth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetPixelDepth();
        }
        
        /// <summary>
        /// GetPixelFormat returns the PixelFormats enum, while the next method returns a string.
        /// They are separate ocx calls, and neither is derived from the other here.
        /// </summary>
        public virtual GdPicturePro5.PixelFormats GetPixelFormat() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetPixelFormat();
        }
        
        /// <summary>
        /// The string is returned exactly as the control produces it. The wrapper does not trim or
        /// map it.
        /// </summary>
        public virtual string GetPixelFormatString() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelFormatString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetPixelFormatString();
        }
        
        /// <summary>
        /// The format is returned as a string, not an enum, so callers compare text rather than
        /// enum values.
        /// </summary>
        public virtual string GetImageFormat() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetImageFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetImageFormat();
        }
        
        /// <summary>
        /// The MM sizes are Single values from separate ocx calls. Nothing here computes them from
        /// GetWidth and the resolution getters.
        /// </summary>
        public virtual System.Single GetWidthMM() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWidthMM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetWidthMM();
        }
        
        /// <summary>
        /// Same as the width variant, with no managed-side computation.
        /// </summary>
        public virtual System.Single GetHeightMM() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHeightMM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetHeightMM();
        }
        
        /// <summary>
        /// The integer height is returned unchanged, with no relation to GetHeightMM enforced here.
        /// </summary>
        public virtual System.Int32 GetHeight() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetHeight();
        }
        
        /// <summary>
        /// The integer width is returned unchanged from ocx.
        /// </summary>
        public virtual System.Int32 GetWidth() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.GetWidth();
        }
        
        /// <summary>
        /// The font name is matched by the control. The wrapper neither trims it nor checks it
        /// against the names FontGetName returns.
        /// </summary>
        public virtual System.Boolean FontIsStyleAvailable(string sFontName, GdPicturePro5.FontStyle nFontStyle) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FontIsStyleAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FontIsStyleAvailable(sFontName, nFontStyle);
        }
        
        /// <summary>
        /// nFontNo is not checked against FontGetCount(), so both the valid range and the starting
        /// index are defined by the control.
        /// </summary>
        public virtual string FontGetName(System.Int32 nFontNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FontGetName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FontGetName(nFontNo);
        }
        
        /// <summary>
        /// The count is fetched from ocx on every call, so it can be used directly as the bound
        /// when iterating FontGetName.
        /// </summary>
        public virtual System.Int32 FontGetCount() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FontGetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FontGetCount();
        }
        
        /// <summary>
        /// Returns the UnitMode enum held by the control, which is the value last set through
        /// FontSetUnit if one was set.
        /// </summary>
        public virtual GdPicturePro5.UnitMode FontGetUnit() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FontGetUnit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FontGetUnit();
        }
        
        /// <summary>
        /// Returns void, so unlike most methods here it gives the caller no status to check.
        /// FontGetUnit can read the setting back.
        /// </summary>
        public virtual void FontSetUnit(GdPicturePro5.UnitMode nUnitMode) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FontSetUnit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.FontSetUnit(nUnitMode);
        }
        
        /// <summary>
        /// nTreshold is forwarded as given. Its expected range is not enforced in the wrapper.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxBlackNWhiteT(System.Int32 nTreshold) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxBlackNWhiteT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxBlackNWhiteT(nTreshold);
        }
        
        /// <summary>
        /// The cast to short selects the Int16 nMode parameter of the ocx call, and the default
        /// mode passed is 1.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxBlackNWhite() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxBlackNWhite", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxBlackNWhite(((short)(1)));
        }
        
        /// <summary>
        /// Any Int16 mode passes through. Values the control does not support are reported only
        /// through its status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxBlackNWhite(System.Int16 nMode) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxBlackNWhite", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxBlackNWhite(nMode);
        }
        
        /// <summary>
        /// This and each parameterless Fx method below make one ocx call and return its
        /// GdPictureStatus unchanged. The wrapper raises no exception for a failing status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxGrayscale() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxGrayscale", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxGrayscale();
        }
        
        /// <summary>
        /// Takes no arguments, so any effect settings come from the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxPixelize() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxPixelize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxPixelize();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxAqua() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxAqua", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxAqua();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxSmooth() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxSmooth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxSmooth();
        }
        
        /// <summary>
        /// The "More" variants are separate ocx calls, not repeated applications of the base effect
        /// in the wrapper.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxDiffuseMore() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxDiffuseMore", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxDiffuseMore();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxDiffuse() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxDiffuse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxDiffuse();
        }
        
        /// <summary>
        /// FxSharpenMore reaches its own ocx method. The wrapper does not call FxSharpen twice.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxSharpenMore() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxSharpenMore", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxSharpenMore();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxSharpen() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxSharpen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxSharpen();
        }
        
        /// <summary>
        /// Morphological pair with FxDilate further down. Each is a single call, and nothing here
        /// sequences them.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxErode() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxErode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxErode();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxRelief() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxRelief", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxRelief();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxContour() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxContour", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxContour();
        }
        
        /// <summary>
        /// Takes no amount argument, so the caller cannot tune the noise through this wrapper.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxAddNoise() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxAddNoise", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxAddNoise();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxConnectedContour() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxConnectedContour", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxConnectedContour();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxEdgeEnhance() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEdgeEnhance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEdgeEnhance();
        }
        
        /// <summary>
        /// nRGBColor is an Int32 passed without masking its top byte, unlike the ARGB-named
        /// parameter of GifSetTransparency. Each color variant here follows this pattern.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxEngraveMoreColor(System.Int32 nRGBColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEngraveMoreColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEngraveMoreColor(nRGBColor);
        }
        
        /// <summary>
        /// Parameterless counterpart of the color variant above, reaching a different ocx method.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxEngraveMore() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEngraveMore", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEngraveMore();
        }
        
        /// <summary>
        /// Forwards nRGBColor unchanged to the engrave-with-color ocx call.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxEngraveColor(System.Int32 nRGBColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEngraveColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEngraveColor(nRGBColor);
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxEngrave() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEngrave", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEngrave();
        }
        
        /// <summary>
        /// Color variant of FxEmbossMore. The Int32 color is forwarded unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxEmbossMoreColor(System.Int32 nRGBColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEmbossMoreColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEmbossMoreColor(nRGBColor);
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxEmbossMore() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEmbossMore", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEmbossMore();
        }
        
        /// <summary>
        /// Forwards nRGBColor unchanged. Its counterpart without a color argument is the next
        /// method.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxEmbossColor(System.Int32 nRGBColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEmbossColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEmbossColor(nRGBColor);
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxEmboss() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEmboss", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEmboss();
        }
        
        /// <summary>
        /// nSoftenValue is forwarded unchecked, so zero or negative values reach the control as
        /// given.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxSoften(System.Int32 nSoftenValue) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxSoften", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxSoften(nSoftenValue);
        }
        
        /// <summary>
        /// Takes no region or color argument, so which pixels are changed is decided wholly by the
        /// control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxRedEyesCorrection() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxRedEyesCorrection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxRedEyesCorrection();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxFire() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxFire", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxFire();
        }
        
        /// <summary>
        /// Single call with no argument. Calling it twice makes two separate ocx calls, and nothing
        /// here tracks state between them.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxNegative() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxNegative", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxNegative();
        }
        
        /// <summary>
        /// No parameters are exposed, so the equalization settings come from the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxEqualizeIntensity() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxEqualizeIntensity", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxEqualizeIntensity();
        }
        
        /// <summary>
        /// Takes no range arguments. The control determines the stretch limits.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxStretchContrast() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxStretchContrast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxStretchContrast();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxDilate() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxDilate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxDilate();
        }
        
        /// <summary>
        /// Passes hue 0, saturation 50 and luminosity 100 as Single literals. It is equivalent to
        /// calling the three-argument overload with those values.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxColorize() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxColorize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxColorize(0f, 50f, 100f);
        }
        
        /// <summary>
        /// The three Single values are not clamped or validated before they reach ocx.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxColorize(System.Single nHue, System.Single nSaturation, System.Single nLuminosity) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxColorize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxColorize(nHue, nSaturation, nLuminosity);
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxSepia() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxSepia", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxSepia();
        }
        
        /// <summary>
        /// Takes no spacing or color arguments, so the control defines the effect's parameters.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxScanLine() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxScanLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxScanLine();
        }
        
        public virtual GdPicturePro5.GdPictureStatus FxBlur() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxBlur", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxBlur();
        }
        
        /// <summary>
        /// Both wave dimensions are forwarded unchecked, so zero or negative sizes reach the
        /// control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxvWaves(System.Int32 nWidthWave, System.Int32 nHeightWave) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxvWaves", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxvWaves(nWidthWave, nHeightWave);
        }
        
        /// <summary>
        /// Takes the same arguments as FxvWaves and differs only in which ocx method it reaches.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxhWaves(System.Int32 nWidthWave, System.Int32 nHeightWave) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxhWaves", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ocx.FxhWaves(nWidthWave, nHeightWave);
        }
    }
}
