/*
 * Exposes drawing, text and filter calls of a hosted ActiveX imaging control as virtual methods on
 * the AxHost wrapper, each forwarding to the ocx field held by the class. Every method first
 * requires ocx to be non-null and otherwise throws InvalidActiveXStateException carrying its own
 * name, so nothing here works before the control instance exists. Long overloads pass every
 * argument straight through to ocx. Short overloads fill in fixed defaults such as regular font
 * style, black colour and no antialiasing. The short text overloads reach the control through
 * reflection on the _Imaging interface, so that Missing.Value can occupy the font-name slot, and
 * all results come back unexamined for the caller to check.
 */
namespace AxGdPicturePro5
{
    public partial class AxImaging : AxHost
    {
        /// <summary>
        /// Takes no arguments, so what it acts on is decided entirely inside the control; the
        /// status it returns is handed back unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxMirrorRounded()
        {
            // The same null guard opens every method in this file; without it a call made before
            // the control exists would fail with a bare NullReferenceException instead of the
            // AxHost exception that names the call.
            if ((this.ocx == null)) {
                // The name string and the MethodInvoke kind tell the caller which call was made in
                // the wrong state; keep the string in step with the method name if either is
                // renamed.
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("FxMirrorRounded", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FxMirrorRounded();
        }
        
        /// <summary>
        /// nFactor is forwarded as a float with no range check in this wrapper, so any limit on it
        /// can only surface through the returned status or an exception from the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxSwirl(float nFactor)
        {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FxSwirl", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FxSwirl(nFactor);
        }
        
        /// <summary>
        /// Same shape as FxSwirl: the float factor goes through unchecked and the control's status
        /// is returned as is.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxTwirl(float nFactor)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("FxTwirl", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FxTwirl(nFactor);
        }
        
        /// <summary>
        /// No arguments and no defaults are supplied; the wrapper adds nothing beyond the null
        /// guard.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxDilate8()
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("FxDilate8", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FxDilate8();
        }
        
        /// <summary>
        /// A plain pass-through with no arguments; the caller must inspect the returned status to
        /// learn whether it succeeded.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus FxParasite()
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("FxParasite", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.FxParasite();
        }
        
        /// <summary>
        /// Both ints are handed over unchanged and the wrapper keeps no record of them, so their
        /// meaning and validity rest with the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus MatrixFilter3x3x(int nMatrix3x3xIN, int nMatrix3x3xOUT)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("MatrixFilter3x3x", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatrixFilter3x3x(nMatrix3x3xIN, nMatrix3x3xOUT);
        }
        
        /// <summary>
        /// The nine pixel values are passed positionally, first to ninth; swapping two at a call
        /// site changes what the control receives without any error here, and the int result is
        /// returned exactly as the control produced it.
        /// </summary>
        public virtual int MatrixCreate3x3x(int n1PixelValue, int n2PixelValue, int n3PixelValue, int n4PixelValue, int n5PixelValue, int n6PixelValue, int n7PixelValue, int n8PixelValue, int n9PixelValue)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("MatrixCreate3x3x", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.MatrixCreate3x3x(n1PixelValue, n2PixelValue, n3PixelValue, n4PixelValue, n5PixelValue, n6PixelValue, n7PixelValue, n8PixelValue, n9PixelValue);
        }
        
        /// <summary>
        /// The four ints reach the control unchecked, so zero or negative sizes are passed on as
        /// given. Being void, this call reports nothing back, and any failure is invisible at this
        /// level.
        /// </summary>
        public virtual void FiltersToZone(int nLeft, int nTop, int nWidth, int nHeight)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("FiltersToZone", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.FiltersToZone(nLeft, nTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// Void and argument-free; like FiltersToZone it returns no status, so its effect can only
        /// be observed through later calls on the control.
        /// </summary>
        public virtual void FiltersToImage()
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("FiltersToImage", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.FiltersToImage();
        }
        
        /// <summary>
        /// Short overload: rather than calling ocx directly it goes through reflection, because
        /// Missing.Value has to sit in the font-name position and a direct typed call would demand
        /// a string there.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextTextureFromGdPictureImage(string sText, int nDstLeft, int nDstTop, int nImageID, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextTextureFromGdPictureImage", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Element order must match the interface method's parameters exactly: text, left, top,
            // image ID, size, then FontStyleRegular, Missing.Value for the font name and false for
            // antialiasing, giving eight values for eight parameters.
            object[] paramArray = new object[] {
                    sText,
                    nDstLeft,
                    nDstTop,
                    nImageID,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    global::System.Reflection.Missing.Value,
                    false};
            // The lookup is made on the _Imaging interface type, not on the ocx object's runtime
            // type, and the name must resolve to exactly one public method of that interface for
            // it to succeed.
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawTextTextureFromGdPictureImage");
            // Invoke runs the COM method on this.ocx with the array; an exception thrown inside it
            // reaches the caller wrapped in TargetInvocationException, unlike in the direct calls
            // of the long overloads. The boxed result is unboxed to GdPictureStatus.
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Long overload: all eight arguments go straight through, and the caller's sFontName takes
        /// the place that the short form fills with Missing.Value.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextTextureFromGdPictureImage(string sText, int nDstLeft, int nDstTop, int nImageID, int nFontSize, GdPicturePro5.FontStyle nFontStyle, string sFontName, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextTextureFromGdPictureImage", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTextTextureFromGdPictureImage(sText, nDstLeft, nDstTop, nImageID, nFontSize, nFontStyle, sFontName, bAntiAlias);
        }
        
        /// <summary>
        /// Same pattern as the image-texture overload, except that the fourth argument is a file
        /// path string instead of an image ID.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextTexture(string sText, int nDstLeft, int nDstTop, string sTextureFilePath, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextTexture", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Example: DrawTextTexture("Hi", 10, 20, path, 24) sends "Hi", 10, 20, path, 24,
            // FontStyleRegular, Missing.Value, false, in that order.
            object[] paramArray = new object[] {
                    sText,
                    nDstLeft,
                    nDstTop,
                    sTextureFilePath,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    global::System.Reflection.Missing.Value,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            // The string literal must stay identical to the interface method's name; a mismatch is
            // only caught at run time, not at compile time.
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawTextTexture");
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Direct call with every argument supplied, so no reflection or Missing.Value is involved
        /// and exceptions from the control are not wrapped.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextTexture(string sText, int nDstLeft, int nDstTop, string sTextureFilePath, int nFontSize, GdPicturePro5.FontStyle nFontStyle, string sFontName, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextTexture", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTextTexture(sText, nDstLeft, nDstTop, sTextureFilePath, nFontSize, nFontStyle, sFontName, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload that keeps the two gradient colours from the caller and defaults only
        /// style, font name and antialiasing.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextGradient(string sText, int nDstLeft, int nDstTop, GdPicturePro5.Colors nStartColor, GdPicturePro5.Colors nEndColor, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextGradient", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Nine values matching the nine parameters of the long overload: the caller's six,
            // then FontStyleRegular, Missing.Value in the font-name slot and false for
            // antialiasing.
            object[] paramArray = new object[] {
                    sText,
                    nDstLeft,
                    nDstTop,
                    nStartColor,
                    nEndColor,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    global::System.Reflection.Missing.Value,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            // Same by-name lookup on _Imaging as the other short text overloads; the array above
            // must follow that method's parameter order.
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawTextGradient");
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Long overload: start and end colours, style, font name and antialias flag are all passed
        /// through unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextGradient(string sText, int nDstLeft, int nDstTop, GdPicturePro5.Colors nStartColor, GdPicturePro5.Colors nEndColor, int nFontSize, GdPicturePro5.FontStyle nFontStyle, string sFontName, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextGradient", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTextGradient(sText, nDstLeft, nDstTop, nStartColor, nEndColor, nFontSize, nFontStyle, sFontName, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload with the most defaults in this file: alignment, style, colour, font name
        /// and both trailing flags are fixed here.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextBox(string sText, int nLeft, int nTop, int nWidth, int nHeight, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextBox", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The bare 1 lands in the nAlignment position and its meaning is defined by the
            // control. The two trailing falses are, in order, bDrawTextBox and then bAntiAlias, so
            // swapping them in the long call would change behaviour silently. Twelve values in
            // all.
            object[] paramArray = new object[] {
                    sText,
                    nLeft,
                    nTop,
                    nWidth,
                    nHeight,
                    nFontSize,
                    1,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    GdPicturePro5.Colors.Black,
                    global::System.Reflection.Missing.Value,
                    false,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawTextBox");
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Long overload taking all twelve arguments; nAlignment is a plain int here, so values are
        /// not checked before reaching the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextBox(string sText, int nLeft, int nTop, int nWidth, int nHeight, int nFontSize, int nAlignment, GdPicturePro5.FontStyle nFontStyle, GdPicturePro5.Colors nTextARGBColor, string sFontName, bool bDrawTextBox, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextBox", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTextBox(sText, nLeft, nTop, nWidth, nHeight, nFontSize, nAlignment, nFontStyle, nTextARGBColor, sFontName, bDrawTextBox, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload defaulting to black text on a white background, regular style and no
        /// antialiasing.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextBackColor(string sText, int nDstLeft, int nDstTop, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextBackColor", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Missing.Value sits seventh of nine, between the text colour (Black) and the back
            // colour (White); the position follows the long overload's sFontName parameter, not
            // the end of the list.
            object[] paramArray = new object[] {
                    sText,
                    nDstLeft,
                    nDstTop,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    GdPicturePro5.Colors.Black,
                    global::System.Reflection.Missing.Value,
                    GdPicturePro5.Colors.White,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            // Same by-name reflective call; the array's element count must equal the interface
            // method's parameter count.
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawTextBackColor");
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Long overload: text colour and back colour are separate arguments, with the font name
        /// placed between them.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTextBackColor(string sText, int nDstLeft, int nDstTop, int nFontSize, GdPicturePro5.FontStyle nFontStyle, GdPicturePro5.Colors nTextARGBColor, string sFontName, GdPicturePro5.Colors nBackColor, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextBackColor", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTextBackColor(sText, nDstLeft, nDstTop, nFontSize, nFontStyle, nTextARGBColor, sFontName, nBackColor, bAntiAlias);
        }
        
        /// <summary>
        /// Returns a float measurement rather than a status. Note the argument order, text, font
        /// name, size, style, which differs from the Draw methods where the font name comes after
        /// style and colour.
        /// </summary>
        public virtual float GetTextWidth(string sText, string sFontName, int nFontSize, GdPicturePro5.FontStyle nFontStyle)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("GetTextWidth", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // No defaults are applied here, so the caller must supply a font name and style to get
            // a measurement.
            return this.ocx.GetTextWidth(sText, sFontName, nFontSize, nFontStyle);
        }
        
        /// <summary>
        /// Counterpart of GetTextWidth with the same argument order; the float is passed back
        /// exactly as the control computed it.
        /// </summary>
        public virtual float GetTextHeight(string sText, string sFontName, int nFontSize, GdPicturePro5.FontStyle nFontStyle)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("GetTextHeight", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetTextHeight(sText, sFontName, nFontSize, nFontStyle);
        }
        
        /// <summary>
        /// Short overload: regular style, black text, font name left to Missing.Value, antialiasing
        /// off.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawText(string sText, int nDstLeft, int nDstTop, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawText", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Eight values for the eight parameters of the long DrawText: the caller's four, then
            // FontStyleRegular, Black, Missing.Value and false.
            object[] paramArray = new object[] {
                    sText,
                    nDstLeft,
                    nDstTop,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    GdPicturePro5.Colors.Black,
                    global::System.Reflection.Missing.Value,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawText");
            // Unboxing the reflective result to GdPictureStatus is the only step after the call;
            // no status check is made here.
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Long overload passing all eight arguments straight to the control.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawText(string sText, int nDstLeft, int nDstTop, int nFontSize, GdPicturePro5.FontStyle nFontStyle, GdPicturePro5.Colors nTextARGBColor, string sFontName, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawText", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawText(sText, nDstLeft, nDstTop, nFontSize, nFontStyle, nTextARGBColor, sFontName, bAntiAlias);
        }
        
        /// <summary>
        /// Like DrawTextBackColor but with the angle placed first, ahead of the text.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedTextBackColor(float nAngle, string sText, int nDstLeft, int nDstTop, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedTextBackColor", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Example: DrawRotatedTextBackColor(45f, "A", 5, 5, 12) sends 45, "A", 5, 5, 12,
            // FontStyleRegular, Black, Missing.Value, White, false, which is ten values.
            object[] paramArray = new object[] {
                    nAngle,
                    sText,
                    nDstLeft,
                    nDstTop,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    GdPicturePro5.Colors.Black,
                    global::System.Reflection.Missing.Value,
                    GdPicturePro5.Colors.White,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawRotatedTextBackColor");
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Here the text colour parameter is named nColorARGB rather than nTextARGBColor; only its
        /// position matters to the call.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedTextBackColor(float nAngle, string sText, int nDstLeft, int nDstTop, int nFontSize, GdPicturePro5.FontStyle nFontStyle, GdPicturePro5.Colors nColorARGB, string sFontName, GdPicturePro5.Colors nBackColor, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedTextBackColor", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRotatedTextBackColor(nAngle, sText, nDstLeft, nDstTop, nFontSize, nFontStyle, nColorARGB, sFontName, nBackColor, bAntiAlias);
        }
        
        /// <summary>
        /// Short rotated-text overload: nine values with angle first, then the same defaults as
        /// DrawText.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedText(float nAngle, string sText, int nDstLeft, int nDstTop, int nFontSize)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedText", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Black is the text colour default and Missing.Value again fills the font-name
            // position, eighth of nine.
            object[] paramArray = new object[] {
                    nAngle,
                    sText,
                    nDstLeft,
                    nDstTop,
                    nFontSize,
                    GdPicturePro5.FontStyle.FontStyleRegular,
                    GdPicturePro5.Colors.Black,
                    global::System.Reflection.Missing.Value,
                    false};
            global::System.Type targetType = typeof(global::GdPicturePro5._Imaging);
            global::System.Reflection.MethodInfo methodInfo = targetType.GetMethod("DrawRotatedText");
            global::GdPicturePro5.GdPictureStatus returnValue = ((global::GdPicturePro5.GdPictureStatus)(methodInfo.Invoke(this.ocx, paramArray)));
            return returnValue;
        }
        
        /// <summary>
        /// Long overload passing angle, text, position, size, style, colour, font name and
        /// antialias flag straight through.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedText(float nAngle, string sText, int nDstLeft, int nDstTop, int nFontSize, GdPicturePro5.FontStyle nFontStyle, GdPicturePro5.Colors nColorARGB, string sFontName, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedText", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRotatedText(nAngle, sText, nDstLeft, nDstTop, nFontSize, nFontStyle, nColorARGB, sFontName, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload that needs no reflection: its only default is false for antialiasing, a
        /// plain bool, so ocx is called directly.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTexturedLine(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth, string sTextureFilePath)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTexturedLine", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTexturedLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, sTextureFilePath, false);
        }
        
        /// <summary>
        /// Long overload; the texture path string is passed unchanged and is not checked for
        /// existence by this wrapper.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawTexturedLine(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth, string sTextureFilePath, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTexturedLine", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTexturedLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, sTextureFilePath, bAntiAlias);
        }
        
        /// <summary>
        /// The only overload for this call, so every one of the nine arguments, including both
        /// colours and the float focus scale, must be supplied.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawSpotLight(int nDstLeft, int nDstTop, int nRadiusX, int nRadiusY, int nHotX, int nHotY, float nFocusScale, GdPicturePro5.Colors nStartColor, GdPicturePro5.Colors nEndColor)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawSpotLight", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawSpotLight(nDstLeft, nDstTop, nRadiusX, nRadiusY, nHotX, nHotY, nFocusScale, nStartColor, nEndColor);
        }
        
        /// <summary>
        /// Short overload defaulting to a black pen and no antialiasing.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedRectangle(float nAngle, int nDstLeft, int nDstTop, int nWidth, int nHeight, int nPenWidth)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedRectangle", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRotatedRectangle(nAngle, nDstLeft, nDstTop, nWidth, nHeight, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// Long overload with colour and antialias flag supplied by the caller.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedRectangle(float nAngle, int nDstLeft, int nDstTop, int nWidth, int nHeight, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedRectangle", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRotatedRectangle(nAngle, nDstLeft, nDstTop, nWidth, nHeight, nPenWidth, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// Filled variant with no pen width; defaults are black and no antialiasing.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedFillRectangle(float nAngle, int nDstLeft, int nDstTop, int nWidth, int nHeight)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedFillRectangle", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRotatedFillRectangle(nAngle, nDstLeft, nDstTop, nWidth, nHeight, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// All seven arguments pass through unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRotatedFillRectangle(float nAngle, int nDstLeft, int nDstTop, int nWidth, int nHeight, GdPicturePro5.Colors nColorARGB, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRotatedFillRectangle", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRotatedFillRectangle(nAngle, nDstLeft, nDstTop, nWidth, nHeight, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload: pen width comes from the caller, colour defaults to black and
        /// antialiasing to off.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRectangle(int nDstLeft, int nDstTop, int nWidth, int nHeight, int nPenWidth)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRectangle", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRectangle(nDstLeft, nDstTop, nWidth, nHeight, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// Full pass-through of position, size, pen width, colour and antialias flag.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawRectangle(int nDstLeft, int nDstTop, int nWidth, int nHeight, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawRectangle", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawRectangle(nDstLeft, nDstTop, nWidth, nHeight, nPenWidth, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload for an arrowed line, with the same black and false defaults as DrawLine.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawLineArrow(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawLineArrow", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawLineArrow(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// Long overload; the source and destination points are forwarded in the order given.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawLineArrow(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawLineArrow", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawLineArrow(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// Short overload: black pen, no antialiasing; the line runs from the source point to the
        /// destination point as passed.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawLine(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawLine", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, GdPicturePro5.Colors.Black, false);
        }
        
        /// <summary>
        /// Direct pass-through of all seven arguments.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawLine(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth, GdPicturePro5.Colors nColorARGB, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawLine", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, nColorARGB, bAntiAlias);
        }
        
        /// <summary>
        /// Unlike the other shape calls, DrawGrid has no antialias parameter, so its short overload
        /// defaults only the colour to black.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawGrid(int nDstLeft, int nDstTop, int nWidth, int nHeight, int nHorizontalStep, int nVerticalStep, int nPenWidth)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawGrid", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Step sizes go through unchecked; a zero or negative step reaches the control as
            // given.
            return this.ocx.DrawGrid(nDstLeft, nDstTop, nWidth, nHeight, nHorizontalStep, nVerticalStep, nPenWidth, GdPicturePro5.Colors.Black);
        }
        
        /// <summary>
        /// Long overload adding only the colour argument.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawGrid(int nDstLeft, int nDstTop, int nWidth, int nHeight, int nHorizontalStep, int nVerticalStep, int nPenWidth, GdPicturePro5.Colors nColorARGB)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawGrid", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawGrid(nDstLeft, nDstTop, nWidth, nHeight, nHorizontalStep, nVerticalStep, nPenWidth, nColorARGB);
        }
        
        /// <summary>
        /// Both gradient colours are required even in the short form; only antialiasing is
        /// defaulted, to false.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawGradientLine(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth, GdPicturePro5.Colors nStartColor, GdPicturePro5.Colors nEndColor)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawGradientLine", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawGradientLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, nStartColor, nEndColor, false);
        }
        
        /// <summary>
        /// Long overload forwarding the antialias flag as given.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawGradientLine(int nSrcLeft, int nSrcTop, int nDstLeft, int nDstTop, int nPenWidth, GdPicturePro5.Colors nStartColor, GdPicturePro5.Colors nEndColor, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawGradientLine", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawGradientLine(nSrcLeft, nSrcTop, nDstLeft, nDstTop, nPenWidth, nStartColor, nEndColor, bAntiAlias);
        }
        
        /// <summary>
        /// Points array and end colour are taken by ref and passed to the control by ref, so any
        /// value the control writes back reaches the caller's own variables; the start colour is
        /// passed by value.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawGradientCurves(ref global::System.Array arPoints, int nPenWidth, GdPicturePro5.Colors nStartColor, ref GdPicturePro5.Colors nEndColor)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawGradientCurves", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Short form supplies false for antialiasing but keeps both ref arguments, so
            // write-back behaves exactly as in the long overload.
            return this.ocx.DrawGradientCurves(ref arPoints, nPenWidth, nStartColor, ref nEndColor, false);
        }
        
        /// <summary>
        /// Long overload; the caller must hold variables for arPoints and nEndColor since ref
        /// arguments cannot be literals.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus DrawGradientCurves(ref global::System.Array arPoints, int nPenWidth, GdPicturePro5.Colors nStartColor, ref GdPicturePro5.Colors nEndColor, bool bAntiAlias)
        {
            if ((this.ocx == null)) {
                throw new global::System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawGradientCurves", global::System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawGradientCurves(ref arPoints, nPenWidth, nStartColor, ref nEndColor, bAntiAlias);
        }
    }
}
