/*
 * Wraps the color, palette, channel, clipboard and tone operations of a hosted ActiveX imaging
 * control as virtual methods on the AxHost-derived AxImaging class. It also wires up that
 * control's interface and event sink. Every public wrapper first checks the shared ocx field and
 * throws AxHost.InvalidActiveXStateException, carrying its own name, when the control is not
 * attached. Otherwise it forwards its arguments to the same-named member of ocx and returns
 * whatever the control returns; one overload supplies a fixed color instead. AttachInterfaces
 * fills ocx from GetOcx, CreateSink connects an AxImagingEventMulticaster through a connection
 * point cookie, and DetachSink disconnects that cookie, so ocx must be set before any wrapper call
 * can succeed.
 */
namespace AxGdPicturePro5
{
    
    
    /// <summary>
    /// Support class for the Imaging ActiveX control.
    /// </summary>
    public partial class AxImaging : AxHost
    {
        /// <summary>
        /// Packs three channel values into one int by delegating to the control. The inputs are not
        /// range-checked here, so any int reaches the control exactly as given.
        /// </summary>
        public virtual int GetRGB(int nRed, int nGreen, int nBlue)
        {
            // This null test is the only validation in each wrapper. ocx stays null until
            // AttachInterfaces stores the control. The exception names this method and marks the
            // call as a method invocation, so a caller can tell which call hit an unattached
            // control.
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetRGB(nRed, nGreen, nBlue);
        }

        /// <summary>
        /// Four-channel counterpart of GetRGB, with alpha as the first argument. The argument order
        /// is passed straight through, so swapping parameters at a call site changes what the
        /// control receives without raising any error here.
        /// </summary>
        public virtual int argb(int nAlpha, int nRed, int nGreen, int nBlue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("argb", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.argb(nAlpha, nRed, nGreen, nBlue);
        }

        /// <summary>
        /// Splits a packed ARGB int into four channels, which the caller's variables receive
        /// through the ref arguments. This variant and ColorGetARGBFromARGBValue differ only in the
        /// output type: int here and byte there, where the byte type itself confines each channel
        /// to 0–255.
        /// </summary>
        public virtual void ColorGetARGBFromARGBValuel(int nARGBValue, ref int nAlpha, ref int nRed, ref int nGreen, ref int nBlue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorGetARGBFromARGBValuel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorGetARGBFromARGBValuel(nARGBValue, ref nAlpha, ref nRed, ref nGreen, ref nBlue);
        }

        /// <summary>
        /// Byte-typed form of the split above. Because byte + byte yields an int in C#, storing a
        /// sum such as 200 + 100 back into a byte channel needs a cast, and the cast wraps the
        /// value to 44. Callers who want to do channel arithmetic can avoid that by using the int
        /// variant.
        /// </summary>
        public virtual void ColorGetARGBFromARGBValue(int nARGBValue, ref byte nAlpha, ref byte nRed, ref byte nGreen, ref byte nBlue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorGetARGBFromARGBValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorGetARGBFromARGBValue(nARGBValue, ref nAlpha, ref nRed, ref nGreen, ref nBlue);
        }

        /// <summary>
        /// Three-channel split of a packed RGB int. As with the ARGB pair, the variant ending in l
        /// hands back int channels, and ColorGetRGBFromRGBValue below hands back bytes.
        /// </summary>
        public virtual void ColorGetRGBFromRGBValuel(int nRGBValue, ref int nRed, ref int nGreen, ref int nBlue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorGetRGBFromRGBValuel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorGetRGBFromRGBValuel(nRGBValue, ref nRed, ref nGreen, ref nBlue);
        }

        public virtual void ColorGetRGBFromRGBValue(int nRGBValue, ref byte nRed, ref byte nGreen, ref byte nBlue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorGetRGBFromRGBValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorGetRGBFromRGBValue(nRGBValue, ref nRed, ref nGreen, ref nBlue);
        }

        /// <summary>
        /// Converts three float inputs into red, green and blue, written through the three ref
        /// outputs. Any range the float inputs must fall in is left to the control; nothing here
        /// checks them.
        /// </summary>
        public virtual void ColorHSLtoRGBl(float nHueValue, float nSaturationValue, float nLightnessValue, ref int nRedReturn, ref int nGreenReturn, ref int nBlueReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorHSLtoRGBl", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorHSLtoRGBl(nHueValue, nSaturationValue, nLightnessValue, ref nRedReturn, ref nGreenReturn, ref nBlueReturn);
        }

        /// <summary>
        /// The same conversion with byte outputs, so each returned channel is bounded to 0–255 by
        /// its type.
        /// </summary>
        public virtual void ColorHSLtoRGB(float nHueValue, float nSaturationValue, float nLightnessValue, ref byte nRedReturn, ref byte nGreenReturn, ref byte nBlueReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorHSLtoRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorHSLtoRGB(nHueValue, nSaturationValue, nLightnessValue, ref nRedReturn, ref nGreenReturn, ref nBlueReturn);
        }

        /// <summary>
        /// Goes in the reverse direction to ColorHSLtoRGBl, judging by the parameter shape: int
        /// channels in, three float results out through ref.
        /// </summary>
        public virtual void ColorRGBtoHSLl(int nRedValue, int nGreenValue, int nBlueValue, ref float nHueReturn, ref float nSaturationReturn, ref float nLightnessReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorRGBtoHSLl", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorRGBtoHSLl(nRedValue, nGreenValue, nBlueValue, ref nHueReturn, ref nSaturationReturn, ref nLightnessReturn);
        }

        /// <summary>
        /// Byte-input form of the call above. Callers holding byte channels from
        /// ColorGetRGBFromRGBValue can pass them here without casting.
        /// </summary>
        public virtual void ColorRGBtoHSL(byte nRedValue, byte nGreenValue, byte nBlueValue, ref float nHueReturn, ref float nSaturationReturn, ref float nLightnessReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorRGBtoHSL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorRGBtoHSL(nRedValue, nGreenValue, nBlueValue, ref nHueReturn, ref nSaturationReturn, ref nLightnessReturn);
        }

        /// <summary>
        /// Takes all values as ints. The three RGB results come back through ref, and nothing here
        /// constrains the scale of the inputs.
        /// </summary>
        public virtual void ColorCMYtoRGB(int nCyan, int nMagenta, int nYellow, ref int nRedReturn, ref int nGreenReturn, ref int nBlueReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorCMYtoRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorCMYtoRGB(nCyan, nMagenta, nYellow, ref nRedReturn, ref nGreenReturn, ref nBlueReturn);
        }

        /// <summary>
        /// Shaped like ColorCMYtoRGB, with a fourth int input placed before the three ref outputs.
        /// </summary>
        public virtual void ColorCMYKtoRGB(int nCyan, int nMagenta, int nYellow, int nBlack, ref int nRedReturn, ref int nGreenReturn, ref int nBlueReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorCMYKtoRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorCMYKtoRGB(nCyan, nMagenta, nYellow, nBlack, ref nRedReturn, ref nGreenReturn, ref nBlueReturn);
        }

        /// <summary>
        /// Returns four values through ref. ColorRGBtoCMY, the next method, has the same inputs but
        /// only three outputs.
        /// </summary>
        public virtual void ColorRGBtoCMYK(int nRedValue, int nGreenValue, int nBlueValue, ref int nCyanReturn, ref int nMagentaReturn, ref int nYellowReturn, ref int nBlackReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorRGBtoCMYK", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorRGBtoCMYK(nRedValue, nGreenValue, nBlueValue, ref nCyanReturn, ref nMagentaReturn, ref nYellowReturn, ref nBlackReturn);
        }

        public virtual void ColorRGBtoCMY(int nRedValue, int nGreenValue, int nBlueValue, ref int nCyanReturn, ref int nMagentaReturn, ref int nYellowReturn)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorRGBtoCMY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ColorRGBtoCMY(nRedValue, nGreenValue, nBlueValue, ref nCyanReturn, ref nMagentaReturn, ref nYellowReturn);
        }

        /// <summary>
        /// Hands the array of ARGB ints to the control and returns its status. The array is passed
        /// by ref, so after the call the caller's variable can refer to a different array if the
        /// control replaces it. The returned GdPictureStatus is the only success signal.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ColorPaletteSet(ref System.Array nARGBColorsArray)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteSet(ref nARGBColorsArray);
        }

        /// <summary>
        /// Read from the control on every call; this class caches no palette data, so the count
        /// always reflects the control's current state.
        /// </summary>
        public virtual int ColorPaletteGetColorsCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteGetColorsCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteGetColorsCount();
        }

        public virtual GdPicturePro5.ColorPaletteType ColorPaletteGetType()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteGetType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteGetType();
        }

        /// <summary>
        /// Both the array and the entry count come back through ref. The caller checks the returned
        /// status first, then reads its own variables.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ColorPaletteGet(ref System.Array nARGBColorsArray, ref int nEntriesCount)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteGet(ref nARGBColorsArray, ref nEntriesCount);
        }

        public virtual bool ColorPaletteHasTransparentColor()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteHasTransparentColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteHasTransparentColor();
        }

        /// <summary>
        /// Returns a bare int with no status value. The only failure this wrapper itself reports is
        /// the unattached-control exception.
        /// </summary>
        public virtual int ColorPaletteGetTransparentColor()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteGetTransparentColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteGetTransparentColor();
        }

        /// <summary>
        /// This parameterless overload forwards the fixed value -16777216. It therefore behaves
        /// exactly like calling the int overload below with that number.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ColorPaletteSetTransparentColor()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteSetTransparentColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteSetTransparentColor(-16777216);
        }

        public virtual GdPicturePro5.GdPictureStatus ColorPaletteSetTransparentColor(int nColorARGB)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteSetTransparentColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteSetTransparentColor(nColorARGB);
        }

        /// <summary>
        /// Acts on the palette held inside the control; the outcome is reported only through the
        /// returned status.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ColorPaletteConvertToHalftone()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ColorPaletteConvertToHalftone", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ColorPaletteConvertToHalftone();
        }

        /// <summary>
        /// The five swap methods each make a parameterless call and return the control's status.
        /// With no arguments, they operate solely on image state held by the control, not on
        /// anything stored in this class.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SwapColorsRGBtoGRB()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SwapColorsRGBtoGRB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SwapColorsRGBtoGRB();
        }

        public virtual GdPicturePro5.GdPictureStatus SwapColorsRGBtoBGR()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SwapColorsRGBtoBGR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SwapColorsRGBtoBGR();
        }

        public virtual GdPicturePro5.GdPictureStatus SwapColorsRGBtoRBG()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SwapColorsRGBtoRBG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SwapColorsRGBtoRBG();
        }

        public virtual GdPicturePro5.GdPictureStatus SwapColorsRGBtoGBR()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SwapColorsRGBtoGBR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SwapColorsRGBtoGBR();
        }

        public virtual GdPicturePro5.GdPictureStatus SwapColorsRGBtoBRG()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SwapColorsRGBtoBRG", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SwapColorsRGBtoBRG();
        }

        /// <summary>
        /// The three scale methods pass their float factor through unchecked: for example, 0.5 or
        /// 2.0 reach the control as given. Any clamping of the resulting channel values happens
        /// there, if anywhere.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ScaleRedComponent(float nFactor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScaleRedComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScaleRedComponent(nFactor);
        }

        public virtual GdPicturePro5.GdPictureStatus ScaleGreenComponent(float nFactor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScaleGreenComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScaleGreenComponent(nFactor);
        }

        public virtual GdPicturePro5.GdPictureStatus ScaleBlueComponent(float nFactor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ScaleBlueComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ScaleBlueComponent(nFactor);
        }

        /// <summary>
        /// The Remove and Keep methods take no arguments and differ only in which control member
        /// they call. Each returns the control's status unchanged.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RemoveBlueComponent()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveBlueComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RemoveBlueComponent();
        }

        public virtual GdPicturePro5.GdPictureStatus RemoveGreenComponent()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveGreenComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RemoveGreenComponent();
        }

        public virtual GdPicturePro5.GdPictureStatus RemoveRedComponent()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveRedComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.RemoveRedComponent();
        }

        public virtual GdPicturePro5.GdPictureStatus KeepBlueComponent()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("KeepBlueComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.KeepBlueComponent();
        }

        public virtual GdPicturePro5.GdPictureStatus KeepGreenComponent()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("KeepGreenComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.KeepGreenComponent();
        }

        public virtual GdPicturePro5.GdPictureStatus KeepRedComponent()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("KeepRedComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.KeepRedComponent();
        }

        /// <summary>
        /// Both colors are full 32-bit ARGB ints. For example, 0x00FF0000 and 0xFFFF0000 are
        /// distinct arguments even though their color bytes match.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SwapColor(int nARGBColorSrc, int nARGBColorDst)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SwapColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SwapColor(nARGBColorSrc, nARGBColorDst);
        }

        /// <summary>
        /// Takes three signed int offsets, one per channel, and forwards them unchanged; negative
        /// values reach the control as given.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus AdjustRGB(int nRedAdjust, int nGreenAdjust, int nBlueAdjust)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AdjustRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.AdjustRGB(nRedAdjust, nGreenAdjust, nBlueAdjust);
        }

        /// <summary>
        /// The four channel-flag getters each return a raw int from the control, which this class
        /// does not interpret further.
        /// </summary>
        public virtual int GetColorChannelFlagsK()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetColorChannelFlagsK", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetColorChannelFlagsK();
        }

        public virtual int GetColorChannelFlagsY()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetColorChannelFlagsY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetColorChannelFlagsY();
        }

        public virtual int GetColorChannelFlagsM()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetColorChannelFlagsM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetColorChannelFlagsM();
        }

        public virtual int GetColorChannelFlagsC()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetColorChannelFlagsC", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetColorChannelFlagsC();
        }

        /// <summary>
        /// Returns void, so unlike the other clipboard call no status is available. The only error
        /// this wrapper surfaces is the unattached-control exception.
        /// </summary>
        public virtual void DeleteClipboardData()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DeleteClipboardData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DeleteClipboardData();
        }

        /// <summary>
        /// Returns the control's status. CopyRegionToClipboard below takes a rectangle instead of
        /// working on the whole content.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CopyToClipboard()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CopyToClipboard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CopyToClipboard();
        }

        /// <summary>
        /// The region is given as a corner plus a size, not as two corners. A region spanning from
        /// (10,20) to (110,70) is passed as 10, 20, 100, 50.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus CopyRegionToClipboard(int nSrcLeft, int nSrcTop, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CopyRegionToClipboard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.CopyRegionToClipboard(nSrcLeft, nSrcTop, nWidth, nHeight);
        }

        /// <summary>
        /// The tone setters down to SetBrightness each take a single int and forward it untouched;
        /// none of these values is range-checked here.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetSaturation(int nSaturationPct)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSaturation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetSaturation(nSaturationPct);
        }

        public virtual GdPicturePro5.GdPictureStatus SetGammaCorrection(int nGammaFactor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetGammaCorrection", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetGammaCorrection(nGammaFactor);
        }

        public virtual GdPicturePro5.GdPictureStatus SetContrast(int nContrastPct)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetContrast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetContrast(nContrastPct);
        }

        public virtual GdPicturePro5.GdPictureStatus SetBrightness(int nBrightnessPct)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetBrightness", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetBrightness(nBrightnessPct);
        }

        public virtual GdPicturePro5.GdPictureStatus SetTransparency(int nTransparencyValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetTransparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetTransparency(nTransparencyValue);
        }

        /// <summary>
        /// Takes a Colors enum value rather than a raw int. An arbitrary ARGB int therefore needs
        /// an explicit cast to Colors before it can be passed.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetTransparencyColor(GdPicturePro5.Colors nColorARGB)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetTransparencyColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetTransparencyColor(nColorARGB);
        }

        /// <summary>
        /// AxHost calls this to hook up the control's events. The multicaster is built first
        /// because the cookie constructor needs it as the sink object. The cookie is stored so
        /// DetachSink can disconnect it later.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxImagingEventMulticaster(this);
                // Connects the sink through the __Imaging source interface. If this throws, the
                // catch discards the exception and cookie is not assigned, so no connection exists
                // for DetachSink to undo.
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(GdPicturePro5.__Imaging));
            }
            catch (System.Exception)
            {
            }
        }

        /// <summary>
        /// Undoes CreateSink by disconnecting the stored cookie. Any exception, including the one
        /// raised when cookie was never assigned, is caught, so teardown continues.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
        }

        /// <summary>
        /// AxHost calls this once the underlying control exists. It casts GetOcx to _Imaging and
        /// stores the result in ocx, the field every wrapper tests. If the cast throws, the catch
        /// leaves ocx unchanged, and if it was null, later wrapper calls throw
        /// InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((GdPicturePro5._Imaging)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
    }

    /// <summary>
    /// Handles events from the Imaging control.
    /// </summary>
    public class AxImagingEventMulticaster :GdPicturePro5.__Imaging
    {
        /// <summary>
        /// Back-reference to the AxImaging whose CreateSink built this sink; the constructor sets
        /// it once.
        /// </summary>
        private AxImaging parent;

        /// <summary>
        /// CreateSink passes its own AxImaging here, so each CreateSink call produces a separate
        /// multicaster tied to that wrapper.
        /// </summary>
        public AxImagingEventMulticaster(AxImaging parent)
        {
            this.parent = parent;
        }
		
    }
}
