/*
 * Forwards drawing, image-compositing, barcode, display and cropping requests to the hosted
 * ActiveX object held in ocx, and hands back its status or result unchanged. Every method first
 * checks ocx. When ocx is null, the method throws InvalidActiveXStateException carrying its own
 * name and MethodInvoke, so no request reaches the object before it is set. Most operations come
 * in pairs: a short overload fills the trailing arguments with fixed defaults such as
 * Colors.Black, false for antialiasing, pen width 1 or bilinear interpolation, and a full overload
 * passes every argument through. Each short overload calls ocx directly rather than its full
 * sibling, so overriding one virtual overload does not change the other. No method catches
 * exceptions, so anything thrown by an ocx call reaches the caller.
 */
namespace AxGdPicturePro5 {
    public partial class AxImaging : AxHost {

        /// <summary>
        /// The short filled-rectangle form supplies Colors.Black and false for bAntiAlias. A call
        /// with (10, 20, 100, 50) therefore forwards (10, 20, 100, 50, Colors.Black, false). It
        /// calls ocx itself rather than the six-argument overload, so an override of that overload
        /// is bypassed here.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawFillRectangle(int nDstLeft, int nDstTop, int nWidth, int nHeight) {
            // The null test runs before any argument is used. A call made while ocx is unset
            // therefore fails with InvalidActiveXStateException naming DrawFillRectangle, not with
            // a NullReferenceException from the forward below.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawFillRectangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The GdPictureStatus from the control is returned as it is. A failure status is not
            // turned into an exception at this layer, so callers must inspect the value
            // themselves.
            return this.ocx.DrawFillRectangle(nDstLeft, nDstTop, nWidth, nHeight, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// Coordinates, size, colour and antialias flag go to ocx exactly as given. Width and
        /// height get no sign or range check here, so zero or negative sizes are left to the
        /// control's returned status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawFillRectangle(int nDstLeft, int nDstTop, int nWidth, int nHeight, GdPicturePro5.Colors nColorARGB, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawFillRectangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The argument order matches the short form, with the caller's colour and flag in
            // place of the defaults.
            return this.ocx.DrawFillRectangle(nDstLeft, nDstTop, nWidth, nHeight, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// Unlike the rectangle, the short ellipse form still requires a colour and defaults only
        /// bAntiAlias to false.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawFillEllipse(int nDstLeft, int nDstTop, int nWidth, int nHeight, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawFillEllipse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawFillEllipse(nDstLeft, nDstTop, nWidth, nHeight, nColorARGB, false);
        }
        
        /// <summary>
        /// All six arguments pass through unchanged; any check of the bounding box is left to the
        /// control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawFillEllipse(int nDstLeft, int nDstTop, int nWidth, int nHeight, GdPicturePro5.Colors nColorARGB, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawFillEllipse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawFillEllipse(nDstLeft, nDstTop, nWidth, nHeight, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// A circle takes one nDiameter in place of width and height. The short form fixes
        /// antialiasing off and keeps the caller's colour.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawFillCircle(int nDstLeft, int nDstTop, int nDiameter, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawFillCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawFillCircle(nDstLeft, nDstTop, nDiameter, nColorARGB, false);
        }
        
        /// <summary>
        /// The full circle form forwards the diameter, colour and flag unchanged, with no check
        /// that the diameter is positive.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawFillCircle(int nDstLeft, int nDstTop, int nDiameter, GdPicturePro5.Colors nColorARGB, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawFillCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawFillCircle(nDstLeft, nDstTop, nDiameter, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// The short outline-ellipse form fills in pen width 1 and no antialiasing. For example,
        /// DrawEllipse(0, 0, 40, 20, c) forwards (0, 0, 40, 20, c, 1, false).
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawEllipse(int nDstLeft, int nDstTop, int nWidth, int nHeight, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawEllipse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawEllipse(nDstLeft, nDstTop, nWidth, nHeight, nColorARGB, 1, false);
        }
        
        /// <summary>
        /// nPenWidth reaches the control unchecked, so a zero or negative width is accepted or
        /// rejected there, through the returned status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawEllipse(int nDstLeft, int nDstTop, int nWidth, int nHeight, GdPicturePro5.Colors nColorARGB, int nPenWidth, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawEllipse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawEllipse(nDstLeft, nDstTop, nWidth, nHeight, nColorARGB, nPenWidth, bAntiAlias);
        }
        
        /// <summary>
        /// arPoints is passed by ref through to ocx. After return, the caller's variable holds
        /// whatever array reference the control leaves in it. This form defaults the colour to
        /// black and turns antialiasing off.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawCurves(ref System.Array arPoints, int nPenWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawCurves", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The ref keyword is kept on the forward. Without it, a replacement array set by the
            // control would not reach the caller.
            return this.ocx.DrawCurves(ref arPoints, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// The same ref pass-through applies here. The array's rank, length and element type are
        /// not checked, so an empty or malformed point array goes straight to the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawCurves(ref System.Array arPoints, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawCurves", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawCurves(ref arPoints, nPenWidth, nColorARGB, bAntiAlias);
        }

        /// <summary>
        /// The short outline-circle form appends pen width 1 and false after the colour, matching
        /// the defaults used by DrawEllipse.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawCircle(int nDstLeft, int nDstTop, int nDiameter, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawCircle(nDstLeft, nDstTop, nDiameter, nColorARGB, 1, false);
        }
        
        /// <summary>
        /// The full outline-circle form forwards the pen width and antialias flag as given.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawCircle(int nDstLeft, int nDstTop, int nDiameter, GdPicturePro5.Colors nColorARGB, int nPenWidth, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawCircle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawCircle(nDstLeft, nDstTop, nDiameter, nColorARGB, nPenWidth, bAntiAlias);
        }
        
        /// <summary>
        /// The four control points arrive as separate left/top pairs, numbered 1 to 4. The short
        /// form appends Colors.Black and false after nPenWidth. Keeping the pairs in this order
        /// matters, because the forward maps them position by position.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawBezier(int nLeft1, int nTop1, int nLeft2, int nTop2, int nLeft3, int nTop3, int nLeft4, int nTop4, int nPenWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawBezier", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Only the colour and antialias defaults are added here; the eight coordinates and the
            // pen width are passed on unchanged.
            return this.ocx.DrawBezier(nLeft1, nTop1, nLeft2, nTop2, nLeft3, nTop3, nLeft4, nTop4, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// The full Bezier form forwards all eleven arguments in the same positional order.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawBezier(int nLeft1, int nTop1, int nLeft2, int nTop2, int nLeft3, int nTop3, int nLeft4, int nTop4, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawBezier", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawBezier(nLeft1, nTop1, nLeft2, nTop2, nLeft3, nTop3, nLeft4, nTop4, nPenWidth, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// The start and sweep angles are floats passed unchanged, with no normalising of negative
        /// or very large sweeps. The short form appends black and false after nPenWidth.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawArc(int nDstLeft, int nDstTop, int nWidth, int nHeight, float nStartAngle, float nSweepAngle, int nPenWidth) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawArc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawArc(nDstLeft, nDstTop, nWidth, nHeight, nStartAngle, nSweepAngle, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// The full arc form passes colour and antialias flag through with the rest.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawArc(int nDstLeft, int nDstTop, int nWidth, int nHeight, float nStartAngle, float nSweepAngle, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawArc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawArc(nDstLeft, nDstTop, nWidth, nHeight, nStartAngle, nSweepAngle, nPenWidth, nColorARGB, bAntiAlias);
        }

        /// <summary>
        /// Skewed drawing takes nImageID plus three destination points as left/top pairs. The short
        /// form appends InterpolationModeBilinear and false for bAntiAlias.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageSkewing(int nImageID, int nDstLeft1, int nDstTop1, int nDstLeft2, int nDstTop2, int nDstLeft3, int nDstTop3) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageSkewing", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageSkewing(nImageID, nDstLeft1, nDstTop1, nDstLeft2, nDstTop2, nDstLeft3, nDstTop3, GdPicturePro5.InterpolationMode.InterpolationModeBilinear, false);
        }

        /// <summary>
        /// The caller's interpolation mode and antialias flag replace the bilinear and false
        /// defaults. nImageID is forwarded without any check that it names a loaded image.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageSkewing(int nImageID, int nDstLeft1, int nDstTop1, int nDstLeft2, int nDstTop2, int nDstLeft3, int nDstTop3, GdPicturePro5.InterpolationMode nInterpolationMode, bool bAntiAlias) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageSkewing", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageSkewing(nImageID, nDstLeft1, nDstTop1, nDstLeft2, nDstTop2, nDstLeft3, nDstTop3, nInterpolationMode, bAntiAlias);
        }

        /// <summary>
        /// The destination and source rectangles are given separately. A source of (0, 0, 50, 50)
        /// drawn into (0, 0, 100, 100) forwards both unchanged, and any scaling between them is
        /// left to the control. The default interpolation is bilinear.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageRect(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageRect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageRect(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form takes the interpolation mode as its tenth argument and forwards it as
        /// given.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageRect(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageRect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageRect(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, nInterpolationMode);
        }

        /// <summary>
        /// There is only one form here, with no defaulted arguments. arPoints is by ref, as in
        /// DrawCurves, so the caller sees any array the control assigns.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageClipped(int nImageID, ref System.Array arPoints) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageClipped", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageClipped(nImageID, ref arPoints);
        }

        /// <summary>
        /// The transparent colour comes before the destination rectangle, unlike the DrawImage
        /// family, so argument order matters when switching between them. The short form adds
        /// bilinear interpolation.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageTransparencyColor(int nImageID, GdPicturePro5.Colors nTransparentColor, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageTransparencyColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageTransparencyColor(nImageID, nTransparentColor, nDstLeft, nDstTop, nDstWidth, nDstHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form forwards the caller's interpolation mode after the rectangle.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageTransparencyColor(int nImageID, GdPicturePro5.Colors nTransparentColor, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageTransparencyColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageTransparencyColor(nImageID, nTransparentColor, nDstLeft, nDstTop, nDstWidth, nDstHeight, nInterpolationMode);
        }

        /// <summary>
        /// nTransparency is an int forwarded unchecked, so its accepted range is decided by the
        /// control. Bilinear interpolation is the default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageTransparency(int nImageID, int nTransparency, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageTransparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageTransparency(nImageID, nTransparency, nDstLeft, nDstTop, nDstWidth, nDstHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// This full form has the same order as the short form, with nInterpolationMode appended.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImageTransparency(int nImageID, int nTransparency, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImageTransparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImageTransparency(nImageID, nTransparency, nDstLeft, nDstTop, nDstWidth, nDstHeight, nInterpolationMode);
        }

        /// <summary>
        /// A plain image draw into a destination rectangle. The short form appends
        /// InterpolationModeBilinear, and the whole image is used because there is no source
        /// rectangle.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImage(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImage(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form passes the caller's interpolation mode in place of the bilinear default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawImage(int nImageID, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawImage(nImageID, nDstLeft, nDstTop, nDstWidth, nDstHeight, nInterpolationMode);
        }

        /// <summary>
        /// The short EAN-13 form passes 0 as nFontSize and Colors.Black as the colour. It does not
        /// call BarCodeIsValidEAN13 first, so sCode reaches the control unvalidated.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDrawEAN13(string sCode, int nDstLeft, int nDstTop, int nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDrawEAN13", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDrawEAN13(sCode, nDstLeft, nDstTop, nHeight, 0, GdPicturePro5.Colors.Black);
        }
        
        /// <summary>
        /// The full EAN-13 form forwards font size and colour as given, with no check on the font
        /// size.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDrawEAN13(string sCode, int nDstLeft, int nDstTop, int nHeight, int nFontSize, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDrawEAN13", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDrawEAN13(sCode, nDstLeft, nDstTop, nHeight, nFontSize, nColorARGB);
        }
        
        /// <summary>
        /// Code 128 has no checksum flag in either form. The short form supplies only the colour,
        /// black.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDraw128(string sCode, int nDstLeft, int nDstTop, int nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDraw128", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDraw128(sCode, nDstLeft, nDstTop, nHeight, GdPicturePro5.Colors.Black);
        }
        
        /// <summary>
        /// The full Code 128 form differs from the short one only by the caller-chosen colour.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDraw128(string sCode, int nDstLeft, int nDstTop, int nHeight, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDraw128", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDraw128(sCode, nDstLeft, nDstTop, nHeight, nColorARGB);
        }
        
        /// <summary>
        /// The short Code 39 form passes false for bAddCheckSum and Colors.Black for the colour.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDraw39(string sCode, int nDstLeft, int nDstTop, int nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDraw39", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDraw39(sCode, nDstLeft, nDstTop, nHeight, false, GdPicturePro5.Colors.Black);
        }
        
        /// <summary>
        /// bAddCheckSum is forwarded as given. The separate BarCodeGetChecksum39 below reaches the
        /// control through its own call and is not used here.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDraw39(string sCode, int nDstLeft, int nDstTop, int nHeight, bool bAddCheckSum, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDraw39", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDraw39(sCode, nDstLeft, nDstTop, nHeight, bAddCheckSum, nColorARGB);
        }
        
        /// <summary>
        /// The BarCodeDraw25i short form mirrors BarCodeDraw39: false for bAddCheckSum and black
        /// for the colour.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDraw25i(string sCode, int nDstLeft, int nDstTop, int nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDraw25i", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDraw25i(sCode, nDstLeft, nDstTop, nHeight, false, GdPicturePro5.Colors.Black);
        }
        
        /// <summary>
        /// The full form forwards the checksum flag and colour unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus BarCodeDraw25i(string sCode, int nDstLeft, int nDstTop, int nHeight, bool bAddCheckSum, GdPicturePro5.Colors nColorARGB) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeDraw25i", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeDraw25i(sCode, nDstLeft, nDstTop, nHeight, bAddCheckSum, nColorARGB);
        }

        /// <summary>
        /// Returns the control's string directly. It is neither appended to sCode nor checked here,
        /// so callers who want a full code must combine the two themselves.
        /// </summary>
        public virtual string BarCodeGetChecksum39(string sCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeGetChecksum39", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeGetChecksum39(sCode);
        }
        
        /// <summary>
        /// This works like BarCodeGetChecksum39, but calls the matching 25i method on the control.
        /// </summary>
        public virtual string BarCodeGetChecksum25i(string sCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeGetChecksum25i", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeGetChecksum25i(sCode);
        }
        
        /// <summary>
        /// The boolean from the control is returned directly. A missing ocx still throws rather
        /// than yielding false, so this check cannot be used before the object is set.
        /// </summary>
        public virtual bool BarCodeIsValidEAN13(string sCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeIsValidEAN13", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeIsValidEAN13(sCode);
        }
        
        /// <summary>
        /// Returns the EAN-13 checksum string from the control, unmodified.
        /// </summary>
        public virtual string BarCodeGetChecksumEAN13(string sCode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BarCodeGetChecksumEAN13", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.BarCodeGetChecksumEAN13(sCode);
        }

        /// <summary>
        /// nHWND is an int handle forwarded as given, with no check that it refers to a live
        /// window. The destination and source rectangles are separate, and the short form appends
        /// bilinear interpolation.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageRectOnHwnd(int nHWND, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageRectOnHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageRectOnHwnd(nHWND, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form takes the interpolation mode as its last argument.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageRectOnHwnd(int nHWND, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageRectOnHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageRectOnHwnd(nHWND, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, nInterpolationMode);
        }
        
        /// <summary>
        /// Same shape as DisplayImageRectOnHwnd, but the target is the device-context handle in
        /// nHDC. The default interpolation is again bilinear.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageRectOnHDC(int nHDC, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageRectOnHDC", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageRectOnHDC(nHDC, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form forwards the caller's interpolation mode with both rectangles.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageRectOnHDC(int nHDC, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, int nSrcLeft, int nSrcTop, int nSrcWidth, int nSrcHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageRectOnHDC", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageRectOnHDC(nHDC, nDstLeft, nDstTop, nDstWidth, nDstHeight, nSrcLeft, nSrcTop, nSrcWidth, nSrcHeight, nInterpolationMode);
        }

        /// <summary>
        /// Displays the whole image into a destination rectangle of a window, because no source
        /// rectangle is taken. Bilinear interpolation is the default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageOnHwnd(int nHWND, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageOnHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageOnHwnd(nHWND, nDstLeft, nDstTop, nDstWidth, nDstHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form forwards nInterpolationMode unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageOnHwnd(int nHWND, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageOnHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageOnHwnd(nHWND, nDstLeft, nDstTop, nDstWidth, nDstHeight, nInterpolationMode);
        }
        
        /// <summary>
        /// The device-context counterpart of DisplayImageOnHwnd, with the same bilinear default.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageOnHDC(int nHDC, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageOnHDC", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageOnHDC(nHDC, nDstLeft, nDstTop, nDstWidth, nDstHeight, GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        }
        
        /// <summary>
        /// The full form forwards nInterpolationMode unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DisplayImageOnHDC(int nHDC, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, GdPicturePro5.InterpolationMode nInterpolationMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayImageOnHDC", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DisplayImageOnHDC(nHDC, nDstLeft, nDstTop, nDstWidth, nDstHeight, nInterpolationMode);
        }

        /// <summary>
        /// Edge crops take a single count, nLines, forwarded unchecked. A count of 0, a negative
        /// count, or one past the image size is left to the control to accept or reject through the
        /// status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropRight(int nLines) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropRight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropRight(nLines);
        }
        
        /// <summary>
        /// Same pass-through as CropRight, for the left edge.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropLeft(int nLines) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropLeft(nLines);
        }
        
        /// <summary>
        /// Same pass-through as CropRight, for the bottom edge.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropBottom(int nLines) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropBottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropBottom(nLines);
        }
        
        /// <summary>
        /// Same pass-through as CropRight, for the top edge.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropTop(int nLines) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropTop(nLines);
        }
        
        /// <summary>
        /// The rectangle is passed in left, top, width, height order. There is no check here that
        /// it lies inside the image.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus Crop(int nSrcLeft, int nSrcTop, int nWidth, int nHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Crop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Crop(nSrcLeft, nSrcTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// The short form passes nPixelReference as 1 alongside the caller's nConfidence.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropBordersEX(int nConfidence) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropBordersEX", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropBordersEX(nConfidence, 1);
        }
        
        /// <summary>
        /// Both values go to the control unchecked.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropBordersEX(int nConfidence, int nPixelReference) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropBordersEX", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropBordersEX(nConfidence, nPixelReference);
        }
        
        /// <summary>
        /// Takes no arguments and defaults nothing here. It calls a separate ocx method from
        /// CropBordersEX, not that method with preset values.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropBorders() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropBorders();
        }
        
        /// <summary>
        /// The short form passes 100 for nConfidence and 0 for nSkipLinesCount.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropBlackBorders() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropBlackBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropBlackBorders(100, 0);
        }
        
        /// <summary>
        /// The caller's confidence and skip count are forwarded without range checks.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropBlackBorders(int nConfidence, int nSkipLinesCount) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropBlackBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropBlackBorders(nConfidence, nSkipLinesCount);
        }
        
        /// <summary>
        /// Uses the same defaults as CropBlackBorders: 100 for nConfidence and 0 for
        /// nSkipLinesCount.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropWhiteBorders() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropWhiteBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropWhiteBorders(100, 0);
        }
        
        /// <summary>
        /// The full form forwards both values as given, and returns the status unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CropWhiteBorders(int nConfidence, int nSkipLinesCount) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CropWhiteBorders", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CropWhiteBorders(nConfidence, nSkipLinesCount);
        }
    }
}
