/*
 * Exposes the PDF-writing, TIFF page, template-matching and image-creation calls of a hosted
 * ActiveX imaging control as typed .NET methods, with the missing-XML-comment warning silenced for
 * these public members. Each method first checks the shared ocx reference and throws
 * InvalidActiveXStateException when it is null, then forwards its arguments to the same-named
 * member on that object and returns the result unchanged. The shorter overloads fill the arguments
 * they leave out with fixed values such as 0, false, a full 0–360 sweep or LZW compression. Two
 * overloads call through reflection with Missing.Value instead, so the control applies its own
 * defaults. Images, fonts, PDF images and templates are int handles kept inside the control, and
 * apart from ocx the wrapper holds no state of its own.
 */
#pragma warning disable 1591

namespace AxGdPicturePro5
{
    using System;
    using System.Windows.Forms;


    public partial class AxImaging : AxHost
    {

        /// <summary>
        /// Converts a multipage TIFF image into a PDF file while leaving the title, creator, author
        /// and producer unspecified: it builds the control's six arguments by hand and calls
        /// PdfCreateFromMultipageTIFF through reflection, so those four slots arrive marked as
        /// omitted rather than as strings. The GdPictureStatus the control returns is handed back
        /// unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus PdfCreateFromMultipageTIFF(int nImageID, string sPdfFileDest) {
            // Every member in this file repeats this guard. A null ocx means there is no live
            // control to call, so the method fails at once with InvalidActiveXStateException,
            // which carries its own name and the MethodInvoke kind, instead of failing later with
            // a NullReferenceException.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfCreateFromMultipageTIFF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The array has six slots in the control's parameter order: the two caller values,
            // then four Missing.Value entries. If the count or the order fails to match the target
            // signature, Invoke throws a TargetParameterCountException or an ArgumentException
            // rather than calling the control.
            object[] paramsArray = new object[] {
                    nImageID,
                    sPdfFileDest,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value};
            // The method is looked up by name on the _Imaging interface type, not on the runtime
            // class of ocx. GetMethod would throw AmbiguousMatchException if that interface ever
            // declared two members with this name.
            System.Type targetType = typeof(GdPicturePro5._Imaging);
            System.Reflection.MethodInfo methodInfo = targetType.GetMethod("PdfCreateFromMultipageTIFF");
            // Unlike the direct calls elsewhere in this file, Invoke wraps any exception raised
            // inside the control in a TargetInvocationException. It also returns a boxed object,
            // and this cast unboxes it, so the control must return a GdPictureStatus value.
            GdPicturePro5.GdPictureStatus returnValue = ((GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramsArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Passes all six values straight to the control, so each metadata string goes through
        /// exactly as given, empty or null included, instead of being marked as omitted as in the
        /// two-argument overload.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus PdfCreateFromMultipageTIFF(int nImageID, string sPdfFileDest, string sTitle, string sCreator, string sAuthor, string sProducer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfCreateFromMultipageTIFF", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfCreateFromMultipageTIFF(nImageID, sPdfFileDest, sTitle, sCreator, sAuthor, sProducer);
        }
        
        /// <summary>
        /// Starts a new PDF at sFilePath using the same reflection pattern as above. One real path
        /// and four Missing.Value entries fill the five parameters of the control's PdfNewPdf,
        /// which leaves the document metadata to the control.
        /// </summary>
        public virtual bool PdfNewPdf(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfNewPdf", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object[] paramsArray = new object[] {
                    sFilePath,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value};
            System.Type targetType = typeof(GdPicturePro5._Imaging);
            System.Reflection.MethodInfo methodInfo = targetType.GetMethod("PdfNewPdf");
            // Unboxes the control's result to bool. A null result would throw
            // NullReferenceException at this cast and a non-bool result would throw
            // InvalidCastException, so neither comes back as false.
            bool returnValue = ((bool)(methodInfo.Invoke(this.ocx, paramsArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Direct five-argument call in which every metadata string is forwarded as given.
        /// </summary>
        public virtual bool PdfNewPdf(string sFilePath, string sTitle, string sCreator, string sAuthor, string sProducer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfNewPdf", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfNewPdf(sFilePath, sTitle, sCreator, sAuthor, sProducer);
        }
        
        /// <summary>
        /// The wrapper keeps no page counter. Whatever page the control opens is tracked inside the
        /// control, and the int returned here comes straight from it, as does the value later read
        /// by PdfGetCurrentPage.
        /// </summary>
        public virtual int PdfNewPage() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfNewPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfNewPage();
        }
        
        /// <summary>
        /// Reads page state held in the control. No page is tracked or cached on the .NET side.
        /// </summary>
        public virtual int PdfGetCurrentPage() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetCurrentPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfGetCurrentPage();
        }
        
        /// <summary>
        /// Returns nothing, so this wrapper gives the caller no status for closing the page.
        /// </summary>
        public virtual void PdfEndPage() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfEndPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfEndPage();
        }
        
        /// <summary>
        /// Forwards nTextAlign unchanged without any range check. Only the control interprets it,
        /// as it also does for the font id and the size.
        /// </summary>
        public virtual void PdfDrawTextAlign(float nDstLeft, float nDstTop, string sText, int nFontID, int nFontSize, int nTextAlign) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawTextAlign", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawTextAlign(nDstLeft, nDstTop, sText, nFontID, nFontSize, nTextAlign);
        }
        
        /// <summary>
        /// Takes the same text, font id and size triple as the text-drawing methods, so a width
        /// measured here matches what PdfDrawText or PdfDrawTextAlign receive for identical
        /// arguments. The float comes straight from the control.
        /// </summary>
        public virtual float PdfGetTextWidth(string sText, int nFontID, int nFontSize) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetTextWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfGetTextWidth(sText, nFontID, nFontSize);
        }
        
        /// <summary>
        /// Fixes nRotation at 0 in the control's six-argument call. Calling the other overload with
        /// nRotation = 0 does exactly the same thing.
        /// </summary>
        public virtual void PdfDrawText(float nDstLeft, float nDstTop, string sText, int nFontID, int nFontSize) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawText(nDstLeft, nDstTop, sText, nFontID, nFontSize, 0);
        }
        
        public virtual void PdfDrawText(float nDstLeft, float nDstTop, string sText, int nFontID, int nFontSize, int nRotation) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawText(nDstLeft, nDstTop, sText, nFontID, nFontSize, nRotation);
        }
        
        /// <summary>
        /// Passes 0 for nRGBColor and 0f for nRay. The explicit float cast only gives the zero
        /// literal the type of the seventh parameter, so PdfDrawRectangle(1, 2, 3, 4, 1) becomes
        /// ocx.PdfDrawRectangle(1, 2, 3, 4, 1, 0, 0f).
        /// </summary>
        public virtual void PdfDrawRectangle(float nDstLeft, float nDstTop, float nWidth, float nHeight, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawRectangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawRectangle(nDstLeft, nDstTop, nWidth, nHeight, nBorderWidth, 0, ((float)(0)));
        }
        
        /// <summary>
        /// Forwards all seven values, including nRGBColor and nRay, unchanged.
        /// </summary>
        public virtual void PdfDrawRectangle(float nDstLeft, float nDstTop, float nWidth, float nHeight, float nBorderWidth, int nRGBColor, float nRay) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawRectangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawRectangle(nDstLeft, nDstTop, nWidth, nHeight, nBorderWidth, nRGBColor, nRay);
        }
        
        /// <summary>
        /// Passes 0 for nRGBColor. This is the same as calling the six-argument overload with that
        /// value.
        /// </summary>
        public virtual void PdfDrawLine(float nSrcLeft, float nSrcTop, float nDstLeft, float nDstTop, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nBorderWidth, 0);
        }
        
        public virtual void PdfDrawLine(float nSrcLeft, float nSrcTop, float nDstLeft, float nDstTop, float nBorderWidth, int nRGBColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawLine", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nBorderWidth, nRGBColor);
        }
        
        /// <summary>
        /// Forwards three coordinate pairs in caller order and passes 0 for nRGBColor. Nothing here
        /// checks or reorders the points.
        /// </summary>
        public virtual void PdfDrawCurve(float nDstLeft1, float nDstTop1, float nDstLeft2, float nDstTop2, float nDstLeft3, float nDstTop3, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawCurve", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawCurve(nDstLeft1, nDstTop1, nDstLeft2, nDstTop2, nDstLeft3, nDstTop3, nBorderWidth, 0);
        }
        
        public virtual void PdfDrawCurve(float nDstLeft1, float nDstTop1, float nDstLeft2, float nDstTop2, float nDstLeft3, float nDstTop3, float nBorderWidth, int nRGBColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawCurve", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawCurve(nDstLeft1, nDstTop1, nDstLeft2, nDstTop2, nDstLeft3, nDstTop3, nBorderWidth, nRGBColor);
        }
        
        /// <summary>
        /// Passes 0 for nRGBColor, matching the five-argument overload called with 0.
        /// </summary>
        public virtual void PdfDrawFillCircle(float nDstLeft, float nDstTop, float nRay, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawFillCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawFillCircle(nDstLeft, nDstTop, nRay, nBorderWidth, 0);
        }
        
        public virtual void PdfDrawFillCircle(float nDstLeft, float nDstTop, float nRay, float nBorderWidth, int nRGBColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawFillCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawFillCircle(nDstLeft, nDstTop, nRay, nBorderWidth, nRGBColor);
        }
        
        /// <summary>
        /// Same defaulting as PdfDrawFillCircle: nRGBColor is fixed at 0.
        /// </summary>
        public virtual void PdfDrawCircle(float nDstLeft, float nDstTop, float nRay, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawCircle(nDstLeft, nDstTop, nRay, nBorderWidth, 0);
        }
        
        public virtual void PdfDrawCircle(float nDstLeft, float nDstTop, float nRay, float nBorderWidth, int nRGBColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawCircle(nDstLeft, nDstTop, nRay, nBorderWidth, nRGBColor);
        }
        
        /// <summary>
        /// Same defaults as the short PdfDrawRectangle: nRGBColor 0 and nRay 0f.
        /// </summary>
        public virtual void PdfDrawFillRectangle(float nDstLeft, float nDstTop, float nWidth, float nHeight, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawFillRectangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawFillRectangle(nDstLeft, nDstTop, nWidth, nHeight, nBorderWidth, 0, ((float)(0)));
        }
        
        public virtual void PdfDrawFillRectangle(float nDstLeft, float nDstTop, float nWidth, float nHeight, float nBorderWidth, int nRGBColor, float nRay) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawFillRectangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawFillRectangle(nDstLeft, nDstTop, nWidth, nHeight, nBorderWidth, nRGBColor, nRay);
        }
        
        /// <summary>
        /// nPdfImageNo is passed unchecked. The float width is whatever the control reports for
        /// that image number.
        /// </summary>
        public virtual float PdfGetImageWidth(int nPdfImageNo) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetImageWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfGetImageWidth(nPdfImageNo);
        }
        
        /// <summary>
        /// Counterpart of PdfGetImageWidth, with the same unchecked image number.
        /// </summary>
        public virtual float PdfGetImageHeight(int nPdfImageNo) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetImageHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfGetImageHeight(nPdfImageNo);
        }
        
        /// <summary>
        /// Forwards the image number and destination box unchanged. The width and height are not
        /// derived here from PdfGetImageWidth or PdfGetImageHeight, so callers supply the size they
        /// want.
        /// </summary>
        public virtual void PdfDrawImage(int nPdfImageNo, float nDstLeft, float nDstTop, float nWidth, float nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawImage(nPdfImageNo, nDstLeft, nDstTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// Fills the five arguments it leaves out: start angle 0 and end angle 360 (a full turn),
        /// nRatio 1f, bPie false and nRGBColor 0. For example, PdfDrawArc(10, 20, 5, 1) becomes
        /// ocx.PdfDrawArc(10, 20, 5, 1, 0, 360, 1f, false, 0).
        /// </summary>
        public virtual void PdfDrawArc(float nDstLeft, float nDstTop, float nRay, float nBorderWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawArc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawArc(nDstLeft, nDstTop, nRay, nBorderWidth, 0, 360, ((float)(1)), false, 0);
        }
        
        /// <summary>
        /// Forwards the angles, ratio, pie flag and color without validation. For instance, a start
        /// angle greater than the end angle reaches the control as it is.
        /// </summary>
        public virtual void PdfDrawArc(float nDstLeft, float nDstTop, float nRay, float nBorderWidth, int nStartAngle, int nEndAngle, float nRatio, bool bPie, int nRGBColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfDrawArc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PdfDrawArc(nDstLeft, nDstTop, nRay, nBorderWidth, nStartAngle, nEndAngle, nRatio, bPie, nRGBColor);
        }
        
        /// <summary>
        /// Returns the control's int for the added image unchanged. No failure value is checked or
        /// turned into an exception here.
        /// </summary>
        public virtual int PdfAddImageFromGdPictureImage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfAddImageFromGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfAddImageFromGdPictureImage(nImageID);
        }
        
        /// <summary>
        /// Same as PdfAddImageFromGdPictureImage, except that the image is named by a file path.
        /// </summary>
        public virtual int PdfAddImageFromFile(string sImagePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfAddImageFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfAddImageFromFile(sImagePath);
        }
        
        /// <summary>
        /// Registers the font with bold and italic both false. This is the same as
        /// PdfAddFont(sFontName, false, false).
        /// </summary>
        public virtual int PdfAddFont(string sFontName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfAddFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfAddFont(sFontName, false, false);
        }
        
        /// <summary>
        /// Returns the control's int unchanged, with no check on the font name or on the result.
        /// </summary>
        public virtual int PdfAddFont(string sFontName, bool bBold, bool bItalic) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfAddFont", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PdfAddFont(sFontName, bBold, bItalic);
        }
        
        /// <summary>
        /// sFilesPath is passed by reference through to the control, so after the call the caller's
        /// variable may refer to a different array. The caller must also pass a variable, not an
        /// expression. Compression is fixed at TiffCompressionLZW.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffMergeFiles(ref System.Array sFilesPath, string sFileDest) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffMergeFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffMergeFiles(ref sFilesPath, sFileDest, GdPicturePro5.TifCompression.TiffCompressionLZW);
        }
        
        /// <summary>
        /// Same as the two-argument overload, but with a caller-chosen compression mode.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffMergeFiles(ref System.Array sFilesPath, string sFileDest, GdPicturePro5.TifCompression nModeCompression) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffMergeFiles", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffMergeFiles(ref sFilesPath, sFileDest, nModeCompression);
        }
        
        /// <summary>
        /// Merges exactly two source files into sFileDest with TiffCompressionLZW fixed as the
        /// compression.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffMerge2Files(string sFilePath1, string sFilePath2, string sFileDest) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffMerge2Files", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffMerge2Files(sFilePath1, sFilePath2, sFileDest, GdPicturePro5.TifCompression.TiffCompressionLZW);
        }
        
        /// <summary>
        /// Forwards the chosen compression mode unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffMerge2Files(string sFilePath1, string sFilePath2, string sFileDest, GdPicturePro5.TifCompression nModeCompression) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffMerge2Files", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffMerge2Files(sFilePath1, sFilePath2, sFileDest, nModeCompression);
        }
        
        /// <summary>
        /// None of the native multipage methods takes an id for the multipage target, so that state
        /// lives inside the control across TiffAddToNativeMultiPage, TiffSaveAsNativeMultiPage and
        /// TiffCloseNativeMultiPage. Nothing on this side enforces the order in which they are
        /// called.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffAddToNativeMultiPage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffAddToNativeMultiPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffAddToNativeMultiPage(nImageID);
        }
        
        /// <summary>
        /// Acts on the multipage state held in the control. The returned status is passed back
        /// unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffCloseNativeMultiPage() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffCloseNativeMultiPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffCloseNativeMultiPage();
        }
        
        /// <summary>
        /// Writes with TiffCompressionLZW fixed as the compression.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffSaveAsNativeMultiPage(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffSaveAsNativeMultiPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffSaveAsNativeMultiPage(sFilePath, GdPicturePro5.TifCompression.TiffCompressionLZW);
        }
        
        /// <summary>
        /// Same as the one-argument overload, but with the caller's compression mode.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffSaveAsNativeMultiPage(string sFilePath, GdPicturePro5.TifCompression nModeCompression) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffSaveAsNativeMultiPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffSaveAsNativeMultiPage(sFilePath, nModeCompression);
        }
        
        /// <summary>
        /// nPage is forwarded without a bounds check against TiffGetPageCount. An out-of-range page
        /// reaches the control, which reports it through the status value.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffSelectPage(int nImageID, int nPage) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffSelectPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffSelectPage(nImageID, nPage);
        }
        
        /// <summary>
        /// Returns the control's count for nImageID without any caching.
        /// </summary>
        public virtual int TiffGetPageCount(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffGetPageCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffGetPageCount(nImageID);
        }
        
        /// <summary>
        /// Saves with TiffCompressionLZW fixed as the compression.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffSaveMultiPageToFile(int nImageID, string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffSaveMultiPageToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffSaveMultiPageToFile(nImageID, sFilePath, GdPicturePro5.TifCompression.TiffCompressionLZW);
        }
        
        /// <summary>
        /// Forwards the chosen compression mode unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffSaveMultiPageToFile(int nImageID, string sFilePath, GdPicturePro5.TifCompression nModeCompression) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffSaveMultiPageToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffSaveMultiPageToFile(nImageID, sFilePath, nModeCompression);
        }
        
        /// <summary>
        /// Forwards nPage unchecked. Any renumbering of the remaining pages happens inside the
        /// control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffDeletePage(int nImageID, int nPage) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffDeletePage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffDeletePage(nImageID, nPage);
        }
        
        /// <summary>
        /// Both page numbers go through unchecked, and an equal pair is passed on as it is.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffSwapPages(int nImageID, int nPage1, int nPage2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffSwapPages", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffSwapPages(nImageID, nPage1, nPage2);
        }
        
        /// <summary>
        /// nPosition and nAddImageID are forwarded as given. This wrapper neither validates the
        /// position nor copies the added image.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffInsertPageFromGdPictureImage(int nImageID, int nPosition, int nAddImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffInsertPageFromGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffInsertPageFromGdPictureImage(nImageID, nPosition, nAddImageID);
        }
        
        /// <summary>
        /// Same as TiffInsertPageFromGdPictureImage, except that the inserted page comes from a
        /// file path.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffInsertPageFromFile(int nImageID, int nPosition, string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffInsertPageFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffInsertPageFromFile(nImageID, nPosition, sFilePath);
        }
        
        /// <summary>
        /// Needs no position: the control decides where the page is appended to nImageID.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffAppendPageFromGdPictureImage(int nImageID, int nAddImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffAppendPageFromGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffAppendPageFromGdPictureImage(nImageID, nAddImageID);
        }
        
        /// <summary>
        /// File-path counterpart of TiffAppendPageFromGdPictureImage.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus TiffAppendPageFromFile(int nImageID, string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffAppendPageFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffAppendPageFromFile(nImageID, sFilePath);
        }
        
        /// <summary>
        /// Returns the control's bool directly.
        /// </summary>
        public virtual bool TiffIsMultiPage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffIsMultiPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffIsMultiPage(nImageID);
        }
        
        /// <summary>
        /// Returns the control's int for the multipage image built from nImageID, with no check on
        /// the result.
        /// </summary>
        public virtual int TiffCreateMultiPageFromGdPictureImage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffCreateMultiPageFromGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffCreateMultiPageFromGdPictureImage(nImageID);
        }
        
        /// <summary>
        /// Same shape as TiffCreateMultiPageFromFile: the path is forwarded and the int result
        /// returned unchanged.
        /// </summary>
        public virtual int TiffCreateMultiPageFromFileICM(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffCreateMultiPageFromFileICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffCreateMultiPageFromFileICM(sFilePath);
        }
        
        public virtual int TiffCreateMultiPageFromFile(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TiffCreateMultiPageFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.TiffCreateMultiPageFromFile(sFilePath);
        }
        
        /// <summary>
        /// Takes no arguments, so the double it returns must come from state left in the control by
        /// an earlier call. This wrapper does not record which call that was.
        /// </summary>
        public virtual double ADRGetLastRelevance() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetLastRelevance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetLastRelevance();
        }
        
        public virtual int ADRGetCloserTemplateForFileICM(int sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetCloserTemplateForFileICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetCloserTemplateForFileICM(sFilePath);
        }
        
        /// <summary>
        /// Returns the control's int for the template it picks for the file, with no check on the
        /// result.
        /// </summary>
        public virtual int ADRGetCloserTemplateForFile(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetCloserTemplateForFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetCloserTemplateForFile(sFilePath);
        }
        
        /// <summary>
        /// Same as ADRGetCloserTemplateForFile, except that the image is given by its id.
        /// </summary>
        public virtual int ADRGetCloserTemplateForGdPictureImage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetCloserTemplateForGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetCloserTemplateForGdPictureImage(nImageID);
        }
        
        /// <summary>
        /// Takes nTemplateNo, which is a different parameter from the nTemplateID that the tag,
        /// delete and add-image methods take. The int result comes straight from the control.
        /// </summary>
        public virtual int ADRGetTemplateID(int nTemplateNo) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetTemplateID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetTemplateID(nTemplateNo);
        }
        
        /// <summary>
        /// Reads the control's template count on every call. Nothing is cached here.
        /// </summary>
        public virtual int ADRGetTemplateCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetTemplateCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetTemplateCount();
        }
        
        /// <summary>
        /// Returns the control's string for nTemplateID unchanged.
        /// </summary>
        public virtual string ADRGetTemplateTag(int nTemplateID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRGetTemplateTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRGetTemplateTag(nTemplateID);
        }
        
        /// <summary>
        /// Forwards the config file path and returns the control's bool.
        /// </summary>
        public virtual bool ADRSaveTemplateConfig(string sFileConfig) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRSaveTemplateConfig", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRSaveTemplateConfig(sFileConfig);
        }
        
        /// <summary>
        /// Counterpart of ADRSaveTemplateConfig. The path goes to the control unchanged.
        /// </summary>
        public virtual bool ADRLoadTemplateConfig(string sFileConfig) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRLoadTemplateConfig", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRLoadTemplateConfig(sFileConfig);
        }
        
        /// <summary>
        /// Forwards both values and returns the control's bool. The tag text is not checked here.
        /// </summary>
        public virtual bool ADRSetTemplateTag(int nTemplateID, string sTemplateTag) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRSetTemplateTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRSetTemplateTag(nTemplateID, sTemplateTag);
        }
        
        /// <summary>
        /// Returns the control's bool. Any handling of a template id that has already been deleted
        /// is left to the control.
        /// </summary>
        public virtual bool ADRDeleteTemplate(int nTemplateID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRDeleteTemplate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRDeleteTemplate(nTemplateID);
        }
        
        /// <summary>
        /// Adds nImageID to an existing template and returns the control's status unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ADRAddImageToTemplate(int nTemplateID, int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRAddImageToTemplate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRAddImageToTemplate(nTemplateID, nImageID);
        }
        
        /// <summary>
        /// Returns the control's int for the new template, with no check on the result.
        /// </summary>
        public virtual int ADRCreateTemplateFromGdPictureImage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRCreateTemplateFromGdPictureImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRCreateTemplateFromGdPictureImage(nImageID);
        }
        
        /// <summary>
        /// Path-based counterpart of ADRCreateTemplateFromGdPictureImage, returning the control's
        /// int as it is.
        /// </summary>
        public virtual int ADRCreateTemplateFromFileICM(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRCreateTemplateFromFileICM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRCreateTemplateFromFileICM(sFilePath);
        }
        
        /// <summary>
        /// Same as ADRCreateTemplateFromFileICM, forwarding the path unchanged.
        /// </summary>
        public virtual int ADRCreateTemplateFromFile(string sFilePath) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ADRCreateTemplateFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ADRCreateTemplateFromFile(sFilePath);
        }
        
        /// <summary>
        /// Returns nothing, so the caller gets no status from this wrapper.
        /// </summary>
        public virtual void SetNativeImage(int nImageID) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetNativeImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetNativeImage(nImageID);
        }
        
        /// <summary>
        /// Fixes the third argument at (short)32 and the fourth at Colors.Black. The short cast
        /// matches the control's parameter type, so CreateNewImage(640, 480) becomes
        /// ocx.CreateNewImage(640, 480, 32, Colors.Black).
        /// </summary>
        public virtual int CreateNewImage(int nWidth, int nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateNewImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CreateNewImage(nWidth, nHeight, ((short)(32)), GdPicturePro5.Colors.Black);
        }
    }
}
