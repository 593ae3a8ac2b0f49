/*
 * Wraps the image-processing ActiveX control held in ocx with managed methods for IPTC and Exif
 * tag access, thumbnails, saving to files, strings, streams, byte arrays and FTP, image and handle
 * retrieval, borders, scaling, resizing and rotation. Every method first checks that ocx is set
 * and throws AxHost.InvalidActiveXStateException carrying its own name if it is not. It then
 * forwards its arguments to the control and hands back the control's result, converting it only
 * for the two picture getters. Shorter overloads fill in fixed defaults, such as LZW compression,
 * JPEG quality 75, JPEG 2000 rate 16, encoder parameter 0, black borders and bilinear
 * interpolation, before making the same call as their full counterparts. The short SaveToFTP and
 * SaveAsPDF overloads call the _Imaging interface through reflection and pass Type.Missing for the
 * arguments they omit.
 */
namespace AxGdPicturePro5 {
    using System;
    using System.Reflection;
    using System.Security.Permissions;
    using System.Drawing;
    using System.Windows.Forms;
    using stdole;
    
    
    public partial class AxImaging : AxHost {
        
        /// <summary>
        /// arTagData is passed by ref, so the control can replace the caller's array as well as
        /// fill it, and callers should read the array from their variable after the call. The
        /// string result is separate from the bytes written into arTagData.
        /// </summary>
        public virtual string IPTCTagGetValueBytes(int nTagNo, ref System.Array arTagData) {
            // A null ocx means no control instance is attached. The exception names this method
            // and marks the failure as a method invocation, and the same guard opens every method
            // in this class before any argument reaches the control.
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IPTCTagGetValueBytes", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IPTCTagGetValueBytes(nTagNo, ref arTagData);
        }
        
        /// <summary>
        /// Exif counterpart of the IPTC byte read above, with the same by-ref array contract, but
        /// the control's result comes back as an int rather than a string.
        /// </summary>
        public virtual int ExifTagGetValueBytes(int nTagNo, ref System.Array arTagData) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagGetValueBytes", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagGetValueBytes(nTagNo, ref arTagData);
        }
        
        /// <summary>
        /// nTagNo goes to the control unchecked, so out-of-range tag numbers are handled, or
        /// rejected, by the control itself rather than here.
        /// </summary>
        public virtual  string IPTCTagGetValueString(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IPTCTagGetValueString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IPTCTagGetValueString(nTagNo);
        }
        
        /// <summary>
        /// Returns the Exif tag value as text exactly as the control formats it, with no trimming
        /// or null handling added on this side.
        /// </summary>
        public virtual  string ExifTagGetValueString(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagGetValueString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagGetValueString(nTagNo);
        }
        
        /// <summary>
        /// The TagTypes value tells the caller which value getter fits the tag, for example the
        /// byte or the string form, and it is returned unchanged.
        /// </summary>
        public virtual GdPicturePro5.TagTypes IPTCTagGetType(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IPTCTagGetType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.IPTCTagGetType(nTagNo);
         }

        /// <summary>
        /// Exif version of the type query, returning the control's TagTypes value for the tag at
        /// nTagNo.
        /// </summary>
        public virtual GdPicturePro5.TagTypes ExifTagGetType(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagGetType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagGetType(nTagNo);
        }
        
        /// <summary>
        /// Returns the control's name for the Exif tag at nTagNo. The IPTC side in this class has
        /// no matching name getter.
        /// </summary>
        public virtual  string ExifTagGetName(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagGetName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagGetName(nTagNo);
        }
        
        /// <summary>
        /// The length is reported by the control and can be used to judge the size of the byte data
        /// before calling ExifTagGetValueBytes.
        /// </summary>
        public virtual int ExifTagGetLength(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagGetLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagGetLength(nTagNo);
        }
        /// <summary>
        /// IPTC counterpart of ExifTagGetLength, forwarded without bounds checks on nTagNo.
        /// </summary>
        public virtual int IPTCTagGetLength(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IPTCTagGetLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IPTCTagGetLength(nTagNo);
        }
        
        /// <summary>
        /// nTagNo selects a tag by position, and the int returned is the ID the control reports for
        /// that tag. The two numbers need not be equal.
        /// </summary>
        public virtual int IPTCTagGetID(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IPTCTagGetID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IPTCTagGetID(nTagNo);
        }
        
        /// <summary>
        /// Exif counterpart of IPTCTagGetID, returning the control's ID for the tag at position
        /// nTagNo.
        /// </summary>
        public virtual int ExifTagGetID(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagGetID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagGetID(nTagNo);
        }
        
        /// <summary>
        /// Removes every Exif tag in one call; success or failure comes back only as the
        /// GdPictureStatus value, which callers must check themselves.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ExifTagDeleteAll() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagDeleteAll", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagDeleteAll();
        }
        
        /// <summary>
        /// Deleting a tag may change the positions of the remaining tags inside the control, so any
        /// nTagNo values read earlier should be fetched again after this call.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ExifTagDelete(int nTagNo) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagDelete", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagDelete(nTagNo);
        }
        
        /// <summary>
        /// The count bounds the nTagNo values that the IPTC getters above accept; it is taken from
        /// the control on every call, with nothing cached here.
        /// </summary>
        public virtual int IPTCTagCount() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IPTCTagCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IPTCTagCount();
        }
        
        /// <summary>
        /// Exif tag count, read fresh from the control on each call so it reflects any
        /// ExifTagDelete or ExifTagDeleteAll done in between.
        /// </summary>
        public virtual int ExifTagCount() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExifTagCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ExifTagCount();
        }
        /// <summary>
        /// Returns nothing, so failures inside the control reach the caller only as exceptions
        /// thrown through the interop call.
        /// </summary>
        public virtual void TagsSetPreserve(bool bPreserve) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TagsSetPreserve", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.TagsSetPreserve(bPreserve);
        }
        
        /// <summary>
        /// Both thumbnail methods take a source image ID and target size and return the control's
        /// int result without checking nWidth or nHeight for zero or negative values.
        /// </summary>
        public virtual int CreateThumbnailHQ(int nImageID, int nWidth, int nHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateThumbnailHQ", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CreateThumbnailHQ(nImageID, nWidth, nHeight);
        }
        
        /// <summary>
        /// Same signature as CreateThumbnailHQ but calls the control's CreateThumbnail entry point
        /// instead.
        /// </summary>
        public virtual int CreateThumbnail(int nImageID, int nWidth, int nHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateThumbnail", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CreateThumbnail(nImageID, nWidth, nHeight);
        }
        /// <summary>
        /// Short overload that fixes the compression to TiffCompressionLZW; use the overload below
        /// to choose another TifCompression value.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsTIFF(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsTIFF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsTIFF(sFilePath, GdPicturePro5.TifCompression.TiffCompressionLZW);
        }
        
        /// <summary>
        /// Full TIFF overload passing the caller's compression mode straight through.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsTIFF(string sFilePath, GdPicturePro5.TifCompression nModeCompression) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsTIFF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsTIFF(sFilePath, nModeCompression);
        }
        
        /// <summary>
        /// Passes 0 as the encoder parameter, so SaveAsString("x") makes the same control call as
        /// SaveAsString("x", 0).
        /// </summary>
        public virtual  string SaveAsString(string sImageFormat) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsString(sImageFormat, 0);
        }
        
        /// <summary>
        /// The encoded image is returned as a string built by the control, with sImageFormat and
        /// nEncoderParameter forwarded without validation.
        /// </summary>
        public virtual  string SaveAsString(string sImageFormat, int nEncoderParameter) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsString(sImageFormat, nEncoderParameter);
        }
        
        /// <summary>
        /// oStream is a by-ref object so the control can write into, or replace, the caller's
        /// stream object. This overload fixes the encoder parameter at 0.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsStream(ref object oStream, string sImageFormat) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsStream", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsStream(ref oStream, sImageFormat, 0);
        }
        /// <summary>
        /// Full stream overload; the caller's nEncoderParameter replaces the 0 used by the shorter
        /// form.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsStream(ref object oStream, string sImageFormat, int nEncoderParameter) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsStream", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsStream(ref oStream, sImageFormat, nEncoderParameter);
        }
        
        /// <summary>
        /// Calls SaveToFTP through reflection instead of directly, so that the login and password
        /// slots can be passed as Type.Missing while the port is set explicitly.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveToFTP(string sImageFormat, int nEncoderParameter, string sHost, string sPath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveToFTP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The seven slots follow the order of the full call: format, encoder parameter, host,
            // path, login, password, port. Here 21 fills the port and Type.Missing fills login and
            // password.
            object[] paramsArray = new object[] {
                    sImageFormat,
                    nEncoderParameter,
                    sHost,
                    sPath,
                    Type.Missing,
                    Type.Missing,
                    21};
            // The method is looked up by name on the _Imaging interface type and invoked on ocx,
            // the instance that the null check above just confirmed.
            Type targetType = typeof(GdPicturePro5._Imaging);
            MethodInfo methodInfo = targetType.GetMethod("SaveToFTP");
            // MethodInfo.Invoke wraps any exception raised by the control in a
            // TargetInvocationException, unlike the direct call in the full overload. The boxed
            // result is unboxed by the cast.
            GdPicturePro5.GdPictureStatus returnValue = ((GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(ocx, paramsArray)));
            return returnValue;
        }
        /// <summary>
        /// Full FTP overload, calling the interface directly with every argument including
        /// credentials and the port supplied by the caller.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveToFTP(string sImageFormat, int nEncoderParameter, string sHost, string sPath, string sLogin, string sPassword, int nFTPPort) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveToFTP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveToFTP(sImageFormat, nEncoderParameter, sHost, sPath, sLogin, sPassword, nFTPPort);
        }
        
        /// <summary>
        /// Fixes the JPEG 2000 rate at 16; pass nRate to the overload below to use a different
        /// value.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsJ2K(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsJ2K", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsJ2K(sFilePath, 16);
        }
        
        /// <summary>
        /// Forwards the caller's rate unchanged, with no range check.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsJ2K(string sFilePath, int nRate) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsJ2K", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsJ2K(sFilePath, nRate);
        }
        
        /// <summary>
        /// Writes the current image as TGA, with no option overload, and returns the control's
        /// status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsTGA(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsTGA", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsTGA(sFilePath);
        }
        
        /// <summary>
        /// Fixes the JPEG quality at 75; the two-argument overload lets the caller set nQuality.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsJPEG(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsJPEG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsJPEG(sFilePath, 75);
        }
        
        /// <summary>
        /// nQuality is forwarded as given, so any range limits are enforced by the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsJPEG(string sFilePath, int nQuality) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsJPEG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsJPEG(sFilePath, nQuality);
        }
        
        /// <summary>
        /// PNG save with no encoder options; the status from the control is the only indication of
        /// success.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsPNG(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsPNG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsPNG(sFilePath);
        }
        /// <summary>
        /// Calls the control's SaveAsGIFi member, a separate entry point from the SaveAsGIF method
        /// that follows.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsGIFi(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsGIFi", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsGIFi(sFilePath);
        }
        
        /// <summary>
        /// Plain GIF save forwarded to the control's SaveAsGIF member.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsGIF(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsGIF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsGIF(sFilePath);
        }
        
        /// <summary>
        /// Unlike the other savers this one returns a bool. This overload passes Type.Missing
        /// through reflection for the title, creator, author and producer fields.
        /// </summary>
        public virtual bool SaveAsPDF(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsPDF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Five slots match the full SaveAsPDF call order: path, title, creator, author,
            // producer.
            object[] paramsArray = new object[] {
                    sFilePath,
                    Type.Missing,
                    Type.Missing,
                    Type.Missing,
                    Type.Missing};
            Type targetType = typeof(GdPicturePro5._Imaging);
            MethodInfo methodInfo = targetType.GetMethod("SaveAsPDF");
            // The cast unboxes the invoked result; exceptions from the control arrive wrapped in
            // TargetInvocationException.
            bool returnValue = ((bool)(methodInfo.Invoke(ocx, paramsArray)));
            return returnValue;
        }
        /// <summary>
        /// Direct call carrying all four document metadata strings supplied by the caller.
        /// </summary>
        public virtual bool SaveAsPDF(string sFilePath, string sTitle, string sCreator, string sAuthor, string sProducer) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsPDF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsPDF(sFilePath, sTitle, sCreator, sAuthor, sProducer);
        }
        
        /// <summary>
        /// Passes false for bTransparentColor and -1 as the color value, the same call as
        /// SaveAsICO(path, false, -1).
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsICO(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsICO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsICO(sFilePath, false, -1);
        }
        
        /// <summary>
        /// Transparency flag and color int are forwarded unchanged to the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsICO(string sFilePath, bool bTransparentColor, int nTransparentColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsICO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsICO(sFilePath, bTransparentColor, nTransparentColor);
        }
        /// <summary>
        /// arBytes and nBytesRead are both by ref, so the control can hand back a new array and a
        /// byte count through the caller's variables. The encoder parameter is fixed at 0.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsByteArray(ref System.Array arBytes, ref int nBytesRead, string sImageFormat) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsByteArray", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsByteArray(ref arBytes, ref nBytesRead, sImageFormat, 0);
        }
        
        /// <summary>
        /// Full byte-array overload; the caller's nEncoderParameter replaces the 0 used by the
        /// shorter form.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsByteArray(ref System.Array arBytes, ref int nBytesRead, string sImageFormat, int nEncoderParameter) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsByteArray", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsByteArray(ref arBytes, ref nBytesRead, sImageFormat, nEncoderParameter);
        }
        /// <summary>
        /// Each of the following single-argument savers forwards the path to the control member of
        /// the same name and returns its status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SaveAsPNM(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsPNM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsPNM(sFilePath);
        }
        
        public virtual GdPicturePro5.GdPictureStatus SaveAsXPM(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsXPM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsXPM(sFilePath);
        }
        
        public virtual GdPicturePro5.GdPictureStatus SaveAsWBMP(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsWBMP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsWBMP(sFilePath);
        }
        
        public virtual GdPicturePro5.GdPictureStatus SaveAsBmp(string sFilePath) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SaveAsBmp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SaveAsBmp(sFilePath);
        }
        
        /// <summary>
        /// Returns the handle as the int that the control's interface declares.
        /// </summary>
        public virtual int GetHICON() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHICON", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHICON();
        }
        /// <summary>
        /// Takes the same int type that GetHBitmap returns, so a value from that call can be passed
        /// straight in.
        /// </summary>
        public virtual void DeleteHBitmap(int nHbitmap) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DeleteHBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DeleteHBitmap(nHbitmap);
        }
        
        /// <summary>
        /// The int result is passed back exactly as the control reports it, with no conversion to a
        /// managed object.
        /// </summary>
        public virtual int GetGdiplusImage() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetGdiplusImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetGdiplusImage();
        }
        /// <summary>
        /// Returns the control's bitmap handle as an int; DeleteHBitmap above accepts the same int
        /// type.
        /// </summary>
        public virtual int GetHBitmap() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHBitmap();
        }
        
        /// <summary>
        /// oPictureObject is passed by ref, so after the call the caller's variable holds whatever
        /// reference the control leaves in it.
        /// </summary>
        public virtual void DeletePictureObject(ref stdole.StdPicture oPictureObject) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DeletePictureObject", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DeletePictureObject(ref oPictureObject);
        }
        
        /// <summary>
        /// The control returns an OLE picture, which AxHost.GetPictureFromIPicture converts to a
        /// System.Drawing.Image for managed callers.
        /// </summary>
        public virtual  System.Drawing.Image GetPictureFromGdPictureImage(int nImageID) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPictureFromGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ((System.Drawing.Image)(GetPictureFromIPicture(this.ocx.GetPictureFromGdPictureImage(nImageID))));
        }
        
        /// <summary>
        /// Same conversion as above, applied to the control's GetPicture result rather than to a
        /// picture for a given image ID.
        /// </summary>
        public virtual  System.Drawing.Image GetPicture() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPicture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return ((System.Drawing.Image)(GetPictureFromIPicture(this.ocx.GetPicture())));
        }
        
        /// <summary>
        /// Status-returning close for the native image, with no argument.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CloseNativeImage() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CloseNativeImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CloseNativeImage();
        }
        
        /// <summary>
        /// Closes the image given by nImageID and returns the control's status; the ID is not
        /// checked here.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CloseImage(int nImageID) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CloseImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CloseImage(nImageID);
        }
        
        /// <summary>
        /// Returns the control's int for the native image, forwarded unchanged.
        /// </summary>
        public virtual int GetNativeImage() {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNativeImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetNativeImage();
        }
        
        /// <summary>
        /// Each one-argument border overload passes Colors.ColorBlack; the two-argument form takes
        /// any Colors value.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus AddBorderRight(int nBorderWidth) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderRight(nBorderWidth, GdPicturePro5.Colors.ColorBlack);
        }
        
        /// <summary>
        /// Width and color are forwarded without validation, so a zero or negative width is left to
        /// the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus AddBorderRight(int nBorderWidth, GdPicturePro5.Colors nBorderColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderRight(nBorderWidth, nBorderColor);
        }
        
        /// <summary>
        /// Left-edge version of the black default border.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus AddBorderLeft(int nBorderWidth) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderLeft(nBorderWidth, GdPicturePro5.Colors.ColorBlack);
        }
        
        public virtual GdPicturePro5.GdPictureStatus AddBorderLeft(int nBorderWidth, GdPicturePro5.Colors nBorderColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderLeft(nBorderWidth, nBorderColor);
        }
        
        /// <summary>
        /// Bottom and top borders take a height rather than a width and follow the same
        /// black-default pattern.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus AddBorderBottom(int nBorderHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderBottom(nBorderHeight, GdPicturePro5.Colors.ColorBlack);
        }
        
        public virtual GdPicturePro5.GdPictureStatus AddBorderBottom(int nBorderHeight, GdPicturePro5.Colors nBorderColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderBottom(nBorderHeight, nBorderColor);
        }
        public virtual GdPicturePro5.GdPictureStatus AddBorderTop(int nBorderHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderTop(nBorderHeight, GdPicturePro5.Colors.ColorBlack);
        }
        
        public virtual GdPicturePro5.GdPictureStatus AddBorderTop(int nBorderHeight, GdPicturePro5.Colors nBorderColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorderTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorderTop(nBorderHeight, nBorderColor);
        }
        
        /// <summary>
        /// AddBorders takes one width for all edges, with black as the default color.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus AddBorders(int nBorderWidth) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorders(nBorderWidth, GdPicturePro5.Colors.ColorBlack);
        }
        
        public virtual GdPicturePro5.GdPictureStatus AddBorders(int nBorderWidth, GdPicturePro5.Colors nBorderColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AddBorders(nBorderWidth, nBorderColor);
        }
        /// <summary>
        /// nScalePercent is a float percentage forwarded as given; this overload fixes the
        /// interpolation to InterpolationModeBilinear.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ScaleImage(float nScalePercent) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScaleImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScaleImage(nScalePercent, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// Full overload taking the caller's InterpolationMode in place of the bilinear default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ScaleImage(float nScalePercent, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScaleImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScaleImage(nScalePercent, nInterpolationMode);
        }
        
        /// <summary>
        /// Sets a new width and lets the control derive the height from the aspect ratio, using
        /// bilinear interpolation by default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ResizeWidthRatio(int nNewImageWidth) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResizeWidthRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ResizeWidthRatio(nNewImageWidth, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// Same width-driven resize with a caller-chosen interpolation mode.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ResizeWidthRatio(int nNewImageWidth, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResizeWidthRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ResizeWidthRatio(nNewImageWidth, nInterpolationMode);
        }
        
        /// <summary>
        /// Height-driven counterpart of ResizeWidthRatio, again defaulting to bilinear
        /// interpolation.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ResizeHeightRatio(int nNewImageHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResizeHeightRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ResizeHeightRatio(nNewImageHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        public virtual GdPicturePro5.GdPictureStatus ResizeHeightRatio(int nNewImageHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResizeHeightRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ResizeHeightRatio(nNewImageHeight, nInterpolationMode);
        }
        
        /// <summary>
        /// Sets both dimensions explicitly, so the aspect ratio is not kept unless the caller
        /// computes matching values; bilinear interpolation is the default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ResizeImage(int nNewImageWidth, int nNewImageHeight) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResizeImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ResizeImage(nNewImageWidth, nNewImageHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// Explicit-size resize with the caller's interpolation mode.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ResizeImage(int nNewImageWidth, int nNewImageHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResizeImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ResizeImage(nNewImageWidth, nNewImageHeight, nInterpolationMode);
        }
        /// <summary>
        /// The angle is a float passed unchanged, and nBackColor fills the area left uncovered by
        /// the rotated image.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RotateAngleBackColor(float nAngle, GdPicturePro5.Colors nBackColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RotateAngleBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RotateAngleBackColor(nAngle, nBackColor);
        }
        
        /// <summary>
        /// Rotation without a color argument; any fill color is chosen by the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RotateAngle(float nAngle) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RotateAngle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RotateAngle(nAngle);
        }
        
        /// <summary>
        /// One of the PreserveDimentions variants, called by its name as spelled, with a centered
        /// rotation and a caller-chosen fill color.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor(float nAngle, GdPicturePro5.Colors nBackColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RotateAnglePreserveDimentionsCenterBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RotateAnglePreserveDimentionsCenterBackColor(nAngle, nBackColor);
        }
        
        /// <summary>
        /// Centered variant without a fill color argument.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentionsCenter(float nAngle) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RotateAnglePreserveDimentionsCenter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RotateAnglePreserveDimentionsCenter(nAngle);
        }
        
        /// <summary>
        /// Preserve-dimensions rotation with a background color but without the Center variant,
        /// forwarded to the control member of the same name.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentionsBackColor(float nAngle, GdPicturePro5.Colors nBackColor) {
            if ((ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RotateAnglePreserveDimentionsBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RotateAnglePreserveDimentionsBackColor(nAngle, nBackColor);
        }
    }
}
