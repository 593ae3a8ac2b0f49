/*
 * Declares one COM-imported interface through which managed code drives a native imaging
 * component: color and palette work, cropping, drawing onto windows and images, filters, image
 * creation and saving, multipage TIFF, PDF output, printing, EXIF and IPTC tags, and TWAIN
 * scanning. No member has a body; each one only fixes argument types, marshaling, optional
 * defaults and a dispatch id, and the runtime forwards every call to native code. The interface
 * carries no PreserveSig, so the runtime reads each native HRESULT itself, turns a failing one
 * into a COMException, and hands back the declared return type, such as GdPictureStatus, as the
 * retval. Many members take no image id, so the image they act on, and any order in which calls
 * must be made, lives as state behind the COM object. Others take int ids that members such as the
 * Create, ADR and PdfAdd methods return.
 */
namespace GdPicturePro5 {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The runtime binds this interface by vtable order, so members must stay in this order and
    /// keep these exact signatures. Inserting, removing or reordering a member shifts every later
    /// slot, and calls would then land on the wrong native method. The FHidden flag keeps the
    /// interface out of type browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("FCA5A624-0F8C-4C28-9F43-81BF71A93697")]
    [ComImport()]
    public interface cImaging___v0 {
        
        /// <summary>
        /// Colors is an enum, so the value crosses to native code as its underlying integer. Any
        /// integer can be cast to Colors, so a value with no named member still compiles and
        /// reaches the native side unchecked. The GdPictureStatus that comes back is the native
        /// retval: a non-success status does not throw and has to be inspected by the caller.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        GdPictureStatus SetTransparencyColor([In()] Colors nColorARGB);
        
        /// <summary>
        /// The int goes across by value and is not clamped on the managed side, so whatever range
        /// the native code accepts is enforced there, if at all. It is the int-valued sibling of
        /// SetTransparencyColor and sits directly after it in slot order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        GdPictureStatus SetTransparency([In()] int nTransparencyValue);

        /// <summary>
        /// SetBrightness, SetContrast, SetGammaCorrection and SetSaturation share one shape: a
        /// single int in, a status out. Four same-typed setters in a row are easy to mix up, and
        /// moving any of them shifts the slot of every later member.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        GdPictureStatus SetBrightness([In()] int nBrightnessPct);

        /// <summary>
        /// Like SetBrightness, the value is forwarded unchanged. A value the native side rejects
        /// shows up as a GdPictureStatus, not as an exception, unless the native HRESULT itself
        /// fails.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        GdPictureStatus SetContrast([In()] int nContrastPct);
        
        /// <summary>
        /// Unlike its neighbours the parameter is named as a factor rather than a percent, yet it
        /// is still an int, so this slot cannot carry a fractional gamma.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        GdPictureStatus SetGammaCorrection([In()] int nGammaFactor);

        /// <summary>
        /// Saturation follows the same int-in, status-out pattern as the brightness and contrast
        /// setters above it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        GdPictureStatus SetSaturation([In()] int nSaturationPct);

        /// <summary>
        /// The four ints are left, top, width and height in that order. They all share one type, so
        /// swapping two of them compiles silently, and named arguments at call sites are the only
        /// compile-time guard. Width and height are extents, not right and bottom edges: a 100 by
        /// 50 region at (10, 20) is passed as 10, 20, 100, 50.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        GdPictureStatus CopyRegionToClipboard(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight);

        /// <summary>
        /// Takes no region, so the native side alone decides the extent placed on the clipboard;
        /// only the status comes back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        GdPictureStatus CopyToClipboard();
        
        /// <summary>
        /// Declared void, but the native method still returns an HRESULT that the runtime checks,
        /// so a failure here raises a COMException instead of passing unnoticed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        void DeleteClipboardData();
        
        /// <summary>
        /// GetColorChannelFlagsC, M, Y and K each return a bare int with no enum attached. The
        /// interface does not describe what the bits mean, so callers compare against values
        /// defined elsewhere.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        int GetColorChannelFlagsC();
        
        /// <summary>
        /// Same shape as the C getter; the four getters differ only in slot and dispatch id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        int GetColorChannelFlagsM();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        int GetColorChannelFlagsY();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        int GetColorChannelFlagsK();
        
        /// <summary>
        /// The three adjustments go in red, green, blue order as separate ints. A caller holding a
        /// single packed color must split it first; ColorGetRGBFromRGBValue takes one int and
        /// returns three channel values through ref parameters.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        GdPictureStatus AdjustRGB(
                    [In()] int nRedAdjust, 
                    [In()] int nGreenAdjust, 
                    [In()] int nBlueAdjust);
        
        /// <summary>
        /// Both colors are plain ints rather than the Colors enum, so callers pass packed values
        /// directly. The source comes first and the destination second, and reversing them compiles
        /// without complaint.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        GdPictureStatus SwapColor(
                    [In()] int nARGBColorSrc, 
                    [In()] int nARGBColorDst);
        
        /// <summary>
        /// The Keep and Remove members for each channel take no arguments and report only a status,
        /// so the image they change is the one held behind the COM object at the time of the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        GdPictureStatus KeepRedComponent();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        GdPictureStatus KeepGreenComponent();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        GdPictureStatus KeepBlueComponent();
        
        /// <summary>
        /// Each Remove member pairs by name with a Keep member above. All six are separate slots,
        /// so none of them can be folded into a parameterized call without changing the vtable.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        GdPictureStatus RemoveRedComponent();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        GdPictureStatus RemoveGreenComponent();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        GdPictureStatus RemoveBlueComponent();
        
        /// <summary>
        /// The three Scale members are declared blue, green, red, the reverse of the red-first
        /// order that AdjustRGB uses. That order is part of the slot layout and must not be tidied.
        /// The factor is a float, so it can carry values such as 0.5 or 1.25 that the int-based
        /// setters cannot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        GdPictureStatus ScaleBlueComponent([In()] float nFactor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        GdPictureStatus ScaleGreenComponent([In()] float nFactor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        GdPictureStatus ScaleRedComponent([In()] float nFactor);
        
        /// <summary>
        /// The SwapColorsRGBto members take nothing and return a status. Each is its own slot, so
        /// the suffix after RGBto is the only thing that selects which reordering the native side
        /// runs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        GdPictureStatus SwapColorsRGBtoBRG();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        GdPictureStatus SwapColorsRGBtoGBR();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809370)]
        GdPictureStatus SwapColorsRGBtoRBG();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809371)]
        GdPictureStatus SwapColorsRGBtoBGR();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        GdPictureStatus SwapColorsRGBtoGRB();
        
        /// <summary>
        /// Takes no arguments. How the palette is rebuilt, and what happens when the image has no
        /// palette, is decided natively and reported only through the returned status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809373)]
        GdPictureStatus ColorPaletteConvertToHalftone();
        
        /// <summary>
        /// The default -(16777216) equals minus 2 to the 24th, whose 32-bit two's-complement
        /// pattern is 0xFF000000, with only the top byte set. C# bakes the default into each call
        /// site at compile time, so changing it here reaches callers only when they are recompiled.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        GdPictureStatus ColorPaletteSetTransparentColor([In()] int nColorARGB=-(16777216));
        
        /// <summary>
        /// Returns the transparent color as a bare int. Whether one is set at all is asked through
        /// ColorPaletteHasTransparentColor, its own slot, rather than being encoded in this value
        /// by the interface.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        int ColorPaletteGetTransparentColor();
        
        /// <summary>
        /// In COM interop a bool return is marshaled as VARIANT_BOOL by default: true arrives as -1
        /// and false as 0, and the runtime converts either to a managed bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809376)]
        bool ColorPaletteHasTransparentColor();
        
        /// <summary>
        /// Both arguments are in/out by reference. The array travels as a SAFEARRAY that native
        /// code may fill or replace, and the count is written back beside it. Callers must pass
        /// variables, not expressions, and should read both only after the call, since the array
        /// reference they get back may not be the one they passed in.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        GdPictureStatus ColorPaletteGet(
                    [In()] [Out()] ref System.Array nARGBColorsArray, 
                    [In()] [Out()] ref int nEntriesCount);
        
        /// <summary>
        /// Returns the ColorPaletteType enum directly as the retval. An integer from the native
        /// side that has no named member still arrives typed as that enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        ColorPaletteType ColorPaletteGetType();
        
        /// <summary>
        /// Returns the entry count as an int. It can be paired with ColorPaletteGetEntrie, which
        /// takes one int position and returns one int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809379)]
        int ColorPaletteGetColorsCount();
        
        /// <summary>
        /// Although this member sets the palette, the array is declared in/out by reference. The
        /// marshaler sends it to native code and copies the SAFEARRAY back afterwards, so the
        /// caller's variable can change after the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809380)]
        GdPictureStatus ColorPaletteSet([In()] [Out()] ref System.Array nARGBColorsArray);
        
        /// <summary>
        /// A void conversion with three in/out ref results. C# requires definite assignment for
        /// ref, so the caller must initialize the cyan, magenta and yellow variables first, and
        /// their starting values are sent in as well. There is no status to read, so an error can
        /// surface only as an exception from a failing HRESULT.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        void ColorRGBtoCMY(
                    [In()] int nRedValue, 
                    [In()] int nGreenValue, 
                    [In()] int nBlueValue, 
                    [In()] [Out()] ref int nCyanReturn, 
                    [In()] [Out()] ref int nMagentaReturn, 
                    [In()] [Out()] ref int nYellowReturn);
        
        /// <summary>
        /// Same inputs as ColorRGBtoCMY plus a fourth ref result for black. The results come back
        /// in cyan, magenta, yellow, black order, which matches the argument order of
        /// ColorCMYKtoRGB below.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        void ColorRGBtoCMYK(
                    [In()] int nRedValue, 
                    [In()] int nGreenValue, 
                    [In()] int nBlueValue, 
                    [In()] [Out()] ref int nCyanReturn, 
                    [In()] [Out()] ref int nMagentaReturn, 
                    [In()] [Out()] ref int nYellowReturn, 
                    [In()] [Out()] ref int nBlackReturn);

        /// <summary>
        /// The inverse direction: four int inputs in cyan, magenta, yellow, black order and three
        /// ref results for red, green and blue. The inputs are ints, so any range check happens on
        /// the native side.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        void ColorCMYKtoRGB(
                    [In()] int nCyan, 
                    [In()] int nMagenta, 
                    [In()] int nYellow,
                    [In()] int nBlack,  
                    [In()] [Out()] ref int nRedReturn, 
                    [In()] [Out()] ref int nGreenReturn, 
                    [In()] [Out()] ref int nBlueReturn);
        
        /// <summary>
        /// Three-component counterpart of ColorCMYKtoRGB, without the black input and with the same
        /// red, green, blue ref results.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809384)]
        void ColorCMYtoRGB(
                    [In()] int nCyan, 
                    [In()] int nMagenta, 
                    [In()] int nYellow,  
                    [In()] [Out()] ref int nRedReturn, 
                    [In()] [Out()] ref int nGreenReturn, 
                    [In()] [Out()] ref int nBlueReturn);
        
        /// <summary>
        /// Red, green and blue are bytes here, so the compiler limits each to 0 through 255 before
        /// the call. Hue, saturation and lightness come back as floats through ref parameters.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809385)]
        void ColorRGBtoHSL(
                    [In()] byte nRedValue, 
                    [In()] byte nGreenValue, 
                    [In()] byte nBlueValue, 
                    [In()] [Out()] ref float nHueReturn, 
                    [In()] [Out()] ref float nSaturationReturn, 
                    [In()] [Out()] ref float nLightnessReturn);

        /// <summary>
        /// Identical to ColorRGBtoHSL except that the three inputs are ints, so values outside 0 to
        /// 255 compile and reach native code unchanged. The byte and int forms are separate slots
        /// with separate dispatch ids.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809386)]
        void ColorRGBtoHSLl(
                    [In()] int nRedValue, 
                    [In()] int nGreenValue, 
                    [In()] int nBlueValue, 
                    [In()] [Out()] ref float nHueReturn, 
                    [In()] [Out()] ref float nSaturationReturn, 
                    [In()] [Out()] ref float nLightnessReturn);
        
        /// <summary>
        /// Takes hue, saturation and lightness as floats and writes red, green and blue back as
        /// bytes, so the type alone keeps each result within 0 to 255.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809387)]
        void ColorHSLtoRGB(
                    [In()] float nHueValue, 
                    [In()] float nSaturationValue, 
                    [In()] float nLightnessValue, 
                    [In()] [Out()] ref byte nRedReturn, 
                    [In()] [Out()] ref byte nGreenReturn, 
                    [In()] [Out()] ref byte nBlueReturn);

        /// <summary>
        /// Int-result twin of ColorHSLtoRGB. The three ref ints must be assigned before the call,
        /// and after it they hold whatever native code wrote.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809388)]
        void ColorHSLtoRGBl(
                    [In()] float nHueValue, 
                    [In()] float nSaturationValue, 
                    [In()] float nLightnessValue, 
                    [In()] [Out()] ref int nRedReturn, 
                    [In()] [Out()] ref int nGreenReturn, 
                    [In()] [Out()] ref int nBlueReturn);

        /// <summary>
        /// Splits one int into red, green and blue through byte ref parameters. The native side,
        /// not this declaration, defines how the int is laid out.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ColorGetRGBFromRGBValue(
                    [In()] int nRGBValue,  
                    [In()] [Out()] ref byte nRed, 
                    [In()] [Out()] ref byte nGreen, 
                    [In()] [Out()] ref byte nBlue);
  
        /// <summary>
        /// Int-result twin of ColorGetRGBFromRGBValue, for callers that keep channels as ints; the
        /// three ref arguments are written back after the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void ColorGetRGBFromRGBValuel(
                    [In()] int nRGBValue,  
                    [In()] [Out()] ref int nRed, 
                    [In()] [Out()] ref int nGreen, 
                    [In()] [Out()] ref int nBlue);
        
        /// <summary>
        /// Four byte ref results in alpha, red, green, blue order. Alpha comes first, matching the
        /// parameter order of argb below.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void ColorGetARGBFromARGBValue(
                    [In()] int nARGBValue, 
                    [In()] [Out()] ref byte nAlpha, 
                    [In()] [Out()] ref byte nRed, 
                    [In()] [Out()] ref byte nGreen, 
                    [In()] [Out()] ref byte nBlue);
        
        /// <summary>
        /// Int-result twin of ColorGetARGBFromARGBValue, with the same alpha-first order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809392)]
        void ColorGetARGBFromARGBValuel(
                    [In()] int nARGBValue, 
                    [In()] [Out()] ref int nAlpha, 
                    [In()] [Out()] ref int nRed, 
                    [In()] [Out()] ref int nGreen, 
                    [In()] [Out()] ref int nBlue);
        
        /// <summary>
        /// The lower-case name is kept as declared. The argument order alpha, red, green, blue must
        /// stay as it is: all four are ints, so a swap would still compile.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        int argb(
                    [In()] int nAlpha, 
                    [In()] int nRed, 
                    [In()] int nGreen, 
                    [In()] int nBlue);
        
        /// <summary>
        /// Three ints in red, green, blue order, returning a single int. Unlike argb just above,
        /// there is no alpha argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        int GetRGB(
                    [In()] int nRed, 
                    [In()] int nGreen, 
                    [In()] int nBlue);
        
        /// <summary>
        /// Both arguments are optional, with defaults 100 and 0. A C# caller that omits them gets
        /// those literals compiled into the call, so the native side never learns whether the
        /// values were passed or defaulted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        GdPictureStatus CropWhiteBorders(
                    [In()] int nConfidence=100, 
                    [In()] int nSkipLinesCount=0);
        
        /// <summary>
        /// Same parameters and defaults as CropWhiteBorders, in its own slot directly after it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        GdPictureStatus CropBlackBorders(
                    [In()] int nConfidence=100, 
                    [In()] int nSkipLinesCount=0);
        
        /// <summary>
        /// Takes no arguments. CropBordersEX below is the parameterized form, in which confidence
        /// is required and only the pixel reference has a default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        GdPictureStatus CropBorders();
        
        /// <summary>
        /// nConfidence has no default here, unlike the white and black border members, so every
        /// caller must supply it; nPixelReference defaults to 1.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        GdPictureStatus CropBordersEX(
                    [In()] int nConfidence, 
                    [In()] int nPixelReference=1);

        /// <summary>
        /// Arguments are left, top, width, height. For a 200 by 100 image, its right half is
        /// Crop(100, 0, 100, 100). Whether a rectangle that runs past the image is clipped or
        /// refused is left to native code and seen only in the status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        GdPictureStatus Crop(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight);

        /// <summary>
        /// CropTop, CropBottom, CropLeft and CropRight each take one count and return a status. The
        /// parameter is named nLines in all four, even for the left and right sides.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        GdPictureStatus CropTop(
                    [In()] int nLines);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        GdPictureStatus CropBottom(
                    [In()] int nLines);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        GdPictureStatus CropLeft(
                    [In()] int nLines);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        GdPictureStatus CropRight(
                    [In()] int nLines);
        
        /// <summary>
        /// The device context is passed as a 32-bit int and the destination rectangle as left, top,
        /// width, height. Interpolation is optional and defaults to InterpolationModeBilinear,
        /// which is baked into each call site at compile time.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809404)]
        GdPictureStatus DisplayImageOnHDC(
                    [In()] int nHDC, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Same as DisplayImageOnHDC, except that the first argument is a window handle rather than
        /// a device context. Both are plain ints, so passing one where the other belongs compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        GdPictureStatus DisplayImageOnHwnd(
                    [In()] int nHWND, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Ten arguments: the device context, the destination rectangle, the source rectangle, and
        /// an optional interpolation mode last, with each rectangle as left, top, width, height.
        /// Drawing the top-left 50 by 50 source pixels into a 100 by 100 area at (0, 0) means
        /// destination 0, 0, 100, 100 and source 0, 0, 50, 50.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        GdPictureStatus DisplayImageRectOnHDC(
                    [In()] int nHDC, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcWidth, 
                    [In()] int nSrcHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Window-handle form of DisplayImageRectOnHDC, with the same destination-then-source
        /// argument order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        GdPictureStatus DisplayImageRectOnHwnd(
                    [In()] int nHWND, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcWidth, 
                    [In()] int nSrcHeight,                     
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// The code is marshaled in as a BSTR, and the checksum comes back as a BSTR that the
        /// runtime converts to a managed string and frees. A null string argument is sent as a null
        /// BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809408)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksumEAN13(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Returns a VARIANT_BOOL converted to bool; only a failing HRESULT turns into an
        /// exception.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        bool BarCodeIsValidEAN13(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Same string-in, string-out shape as the EAN13 checksum member, with each symbology in
        /// its own slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum25i(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum39(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Draws at a left and top position with a given height; width is not an argument. The
        /// checksum flag defaults to false and the color to Colors.black, and both defaults compile
        /// into the caller.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        GdPictureStatus BarCodeDraw25i(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nHeight, 
                    [In()] bool bAddCheckSum=false, 
                    [In()] Colors nColorARGB=Colors.black);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        GdPictureStatus BarCodeDraw39(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nHeight, 
                    [In()] bool bAddCheckSum=false, 
                    [In()] Colors nColorARGB=Colors.black);
        
        /// <summary>
        /// Unlike the 25i and 39 drawers, this one has no checksum flag, so the color follows the
        /// height directly. Positional argument lists written for BarCodeDraw39 do not line up
        /// here.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        GdPictureStatus BarCodeDraw128(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nHeight, 
                    [In()] Colors nColorARGB=Colors.black);

        /// <summary>
        /// nFontSize defaults to 0 and comes before the color; both are optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        GdPictureStatus BarCodeDrawEAN13(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCode, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nHeight, 
                    [In()] int nFontSize=0, 
                    [In()] Colors nColorARGB=Colors.black);
        
        /// <summary>
        /// nImageID names a second image by its int id, such as one returned by a Create member.
        /// The destination rectangle and the optional interpolation follow, as in
        /// DisplayImageOnHDC.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        GdPictureStatus DrawImage(
                    [In()] int nImageID, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The transparency amount sits between the image id and the destination rectangle, so the
        /// six leading arguments are all ints and easy to misplace; named arguments help.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        GdPictureStatus DrawImageTransparency(
                    [In()] int nImageID, 
                    [In()] int nTransparency, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Here the second argument is a Colors value rather than an int amount; otherwise the
        /// layout matches DrawImageTransparency.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809419)]
        GdPictureStatus DrawImageTransparencyColor(
                    [In()] int nImageID, 
                    [In()] Colors nTransparentColor, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// The points go in as a SAFEARRAY by reference. The marshaler copies the array back after
        /// the call, so the caller's variable may differ afterwards.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        GdPictureStatus DrawImageClipped(
                    [In()] int nImageID, 
                    [In()] [Out()] ref System.Array arPoints);
        
        /// <summary>
        /// Same destination-then-source rectangle order as DisplayImageRectOnHDC, but the source is
        /// another image named by nImageID.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        GdPictureStatus DrawImageRect(
                    [In()] int nImageID, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcWidth, 
                    [In()] int nSrcHeight,                                        
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Takes three destination points as left and top pairs, then interpolation, then
        /// anti-aliasing. Both trailing arguments are optional and interpolation comes first, so a
        /// positional caller who wants anti-aliasing must also spell out the interpolation mode.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        GdPictureStatus DrawImageSkewing(
                    [In()] int nImageID, 
                    [In()] int nDstLeft1, 
                    [In()] int nDstTop1, 
                    [In()] int nDstLeft2,
                    [In()] int nDstTop2, 
                    [In()] int nDstLeft3,
                    [In()] int nDstTop3,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear,                    
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The bounding box is left, top, width, height, and the start and sweep angles are floats.
        /// Pen width is required; color and anti-aliasing are optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        GdPictureStatus DrawArc(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] float nStartAngle, 
                    [In()] float nSweepAngle, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Four control points as left and top int pairs, eight ints in all, followed by the pen
        /// width. Only their order tells the points apart.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809424)]
        GdPictureStatus DrawBezier(
                    [In()] int nLeft1, 
                    [In()] int nTop1, 
                    [In()] int nLeft2, 
                    [In()] int nTop2, 
                    [In()] int nLeft3, 
                    [In()] int nTop3, 
                    [In()] int nLeft4, 
                    [In()] int nTop4, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Unlike DrawLine and DrawRectangle, the color here is required and comes before the pen
        /// width, which is optional with a default of 1. Argument lists copied between the two
        /// families must be reordered.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809425)]
        GdPictureStatus DrawCircle(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDiameter, 
                    [In()] Colors nColorARGB, 
                    [In()] int nPenWidth=1, 
                    [In()] bool bAntiAlias=false);

        /// <summary>
        /// The points are a SAFEARRAY passed by reference and may come back changed. Pen width is
        /// required and the color defaults to black.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809426)]
        GdPictureStatus DrawCurves(
                    [In()] [Out()] ref System.Array arPoints,
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Same color-then-optional-pen-width order as DrawCircle, with a left, top, width, height
        /// box instead of a diameter.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809427)]
        GdPictureStatus DrawEllipse(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] Colors nColorARGB, 
                    [In()] int nPenWidth=1, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Filled shapes take no pen width. The color is required and anti-aliasing defaults to
        /// false.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809428)]
        GdPictureStatus DrawFillCircle(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDiameter, 
                    [In()] Colors nColorARGB, 
                    [In()] bool bAntiAlias=false);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809429)]
        GdPictureStatus DrawFillEllipse(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] Colors nColorARGB, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Unlike the other filled shapes, the color here is optional and defaults to Colors.black.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        GdPictureStatus DrawFillRectangle(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The points and pen width come first, then the start color. As in DrawCurves, the points
        /// array goes by reference as a SAFEARRAY.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809431)]
        GdPictureStatus DrawGradientCurves(
                    [In()] [Out()] ref System.Array arPoints,
                    [In()] int nPenWidth, 
                    [In()] Colors nStartColor, 
                    [In()] [Out()] ref Colors nEndColor, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// A line from a source point to a destination point. Pen width and both gradient colors
        /// are required; only anti-aliasing is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809432)]
        GdPictureStatus DrawGradientLine(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nPenWidth, 
                    [In()] Colors nStartColor, 
                    [In()] Colors nEndColor, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Takes the grid area as left, top, width, height, then the horizontal and vertical steps
        /// and the pen width: seven ints before the optional color.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        GdPictureStatus DrawGrid(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] int nHorizontalStep, 
                    [In()] int nVerticalStep, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB = Colors.black);
        
        /// <summary>
        /// Two endpoints and a pen width, all ints; color and anti-aliasing default to black and
        /// false. The Src and Dst names mark the two ends of the line, not two images.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        GdPictureStatus DrawLine(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Same arguments and defaults as DrawLine, in its own slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809435)]
        GdPictureStatus DrawLineArrow(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The pen width comes after the rectangle and before the optional color, the reverse of
        /// DrawCircle and DrawEllipse.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809436)]
        GdPictureStatus DrawRectangle(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The rotation angle is a float placed first, ahead of the rectangle. There is no pen
        /// width because the shape is filled.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809437)]
        GdPictureStatus DrawRotatedFillRectangle(
                    [In()] float nAngle, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Like DrawRotatedFillRectangle, with a pen width added between the rectangle and the
        /// color.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809438)]
        GdPictureStatus DrawRotatedRectangle(
                    [In()] float nAngle, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] int nPenWidth, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] bool bAntiAlias=false);

        /// <summary>
        /// Nine arguments and no defaults: a position, two radii, a hot spot, a float focus scale
        /// and two colors. Every caller must supply all of them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        GdPictureStatus DrawSpotLight(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nRadiusX, 
                    [In()] int nRadiusY,
                    [In()] int nHotX, 
                    [In()] int nHotY, 
                    [In()] float nFocusScale, 
                    [In()] Colors nStartColor, 
                    [In()] Colors nEndColor);
        
        /// <summary>
        /// The texture is named by a file path passed as a BSTR. Whether the file exists is
        /// discovered only by native code at call time, and shows up through the status or an
        /// exception.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809440)]
        GdPictureStatus DrawTexturedLine(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nPenWidth, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Angle and text come first, then position and font size. Style, color, font name and
        /// anti-aliasing are optional, and the font name defaults to "Arial". A positional caller
        /// who wants anti-aliasing must also pass the style, color and font name in front of it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809441)]
        GdPictureStatus DrawRotatedText(
                    [In()] float nAngle, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Adds a back color, defaulting to Colors.White, between the font name and anti-aliasing;
        /// otherwise it matches DrawRotatedText.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809442)]
        GdPictureStatus DrawRotatedTextBackColor(
                    [In()] float nAngle, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] Colors nColorARGB=Colors.black, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] Colors nBackColor=Colors.White, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The same optional tail as DrawRotatedText without the angle, with the color parameter
        /// named nTextARGBColor. The style and font-name defaults are compile-time literals.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809443)]
        GdPictureStatus DrawText(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] Colors nTextARGBColor=Colors.black, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Returns a float measurement. Here the font name comes before the font size, the reverse
        /// of DrawText, and the style is required rather than optional, so argument lists cannot be
        /// copied between the two.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809444)]
        float GetTextHeight(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText,
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName,
                    [In()] int nFontSize,
                    [In()] FontStyle nFontStyle);
        
        /// <summary>
        /// Width counterpart of GetTextHeight, taking the same four required arguments in the same
        /// order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809445)]
        float GetTextWidth(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText,
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName,
                    [In()] int nFontSize,
                    [In()] FontStyle nFontStyle);
        
        /// <summary>
        /// DrawText with a back color, defaulting to Colors.White, inserted before anti-aliasing.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809446)]
        GdPictureStatus DrawTextBackColor(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] Colors nTextARGBColor=Colors.black, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] Colors nBackColor=Colors.White, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The box is left, top, width, height, followed by the font size. nAlignment defaults to
        /// 1, and no type here names its other values, so their meaning rests with native code.
        /// bDrawTextBox and bAntiAlias are both bools at the end, so swapping them compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809447)]
        GdPictureStatus DrawTextBox(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nLeft, 
                    [In()] int nTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] int nFontSize, 
                    [In()] int nAlignment=1, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] Colors nTextARGBColor=Colors.black, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] bool bDrawTextBox=false, 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The two gradient colors come before the font size, which is required, whereas DrawText
        /// puts its color after the style.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809448)]
        GdPictureStatus DrawTextGradient(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] Colors nStartColor, 
                    [In()] Colors nEndColor, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// The texture comes from a file path given before the font size. The text, the path and
        /// the font name are all BSTR strings, so passing a path and a font name in each other's
        /// positions compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809449)]
        GdPictureStatus DrawTextTexture(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// Same layout as DrawTextTexture, with an int image id where the texture path was.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809450)]
        GdPictureStatus DrawTextTextureFromGdPictureImage(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nImageID, 
                    [In()] int nFontSize, 
                    [In()] FontStyle nFontStyle=FontStyle.FontStyleRegular, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", 
                    [In()] bool bAntiAlias=false);
        
        /// <summary>
        /// FiltersToImage and FiltersToZone return nothing, so a failure can surface only as an
        /// exception from the HRESULT, never as a status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809451)]
        void FiltersToImage();
        
        /// <summary>
        /// The zone is given as left, top, width, height.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809452)]
        void FiltersToZone(
                    [In()] int nLeft, 
                    [In()] int nTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Nine ints in, one int out. The result has the same type as the two arguments of
        /// MatrixFilter3x3x, the only other member whose names carry Matrix3x3x. The nine values
        /// are read by position, so native code fixes how they form rows.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809453)]
        int MatrixCreate3x3x(
                    [In()] int n1PixelValue, 
                    [In()] int n2PixelValue, 
                    [In()] int n3PixelValue, 
                    [In()] int n4PixelValue, 
                    [In()] int n5PixelValue, 
                    [In()] int n6PixelValue, 
                    [In()] int n7PixelValue, 
                    [In()] int n8PixelValue, 
                    [In()] int n9PixelValue);
        
        /// <summary>
        /// Takes two ints named as the input and output matrices, in that order. Nothing checks
        /// them here, so any int compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809454)]
        GdPictureStatus MatrixFilter3x3x(
                    [In()] int nMatrix3x3xIN, 
                    [In()] int nMatrix3x3xOUT);
        
        /// <summary>
        /// The Fx members from here to FxBlackNWhiteT are mostly argument-free effects that act on
        /// the image held behind the COM object and report a status. Each is its own slot, so the
        /// order of this run is part of the layout.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        GdPictureStatus FxParasite();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809456)]
        GdPictureStatus FxDilate8();
        
        /// <summary>
        /// FxTwirl and FxSwirl each take one float factor, so fractional strengths pass through
        /// unchanged.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809457)]
        GdPictureStatus FxTwirl([In()] float nFactor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809458)]
        GdPictureStatus FxSwirl([In()] float nFactor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809459)]
        GdPictureStatus FxMirrorRounded();
        
        /// <summary>
        /// FxhWaves and FxvWaves take a wave width and a wave height as ints, width first.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809460)]
        GdPictureStatus FxhWaves(
                    [In()] int nWidthWave, 
                    [In()] int nHeightWave);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809461)]
        GdPictureStatus FxvWaves(
                    [In()] int nWidthWave, 
                    [In()] int nHeightWave);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        GdPictureStatus FxBlur();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        GdPictureStatus FxScanLine();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809464)]
        GdPictureStatus FxSepia();
        
        /// <summary>
        /// All three floats are optional, defaulting to 0, 50 and 100 for hue, saturation and
        /// luminosity. C# supplies those values at the call site, so omitting all three still sends
        /// them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809465)]
        GdPictureStatus FxColorize(
                    [In()] float nHue=0, 
                    [In()] float nSaturation=50, 
                    [In()] float nLuminosity=100);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809466)]
        GdPictureStatus FxDilate();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809467)]
        GdPictureStatus FxStretchContrast();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809468)]
        GdPictureStatus FxEqualizeIntensity();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809469)]
        GdPictureStatus FxNegative();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809470)]
        GdPictureStatus FxFire();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809471)]
        GdPictureStatus FxRedEyesCorrection();
        
        /// <summary>
        /// Takes a single int strength with no default, unlike ConvertBitonalToGrayScale further
        /// down, whose parameter of the same name defaults to 100.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        GdPictureStatus FxSoften([In()] int nSoftenValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        GdPictureStatus FxEmboss();
        
        /// <summary>
        /// FxEmbossColor, FxEmbossMoreColor, FxEngraveColor and FxEngraveMoreColor take a plain int
        /// nRGBColor rather than the Colors enum, so a Colors value needs an explicit cast to int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        GdPictureStatus FxEmbossColor([In()] int nRGBColor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809475)]
        GdPictureStatus FxEmbossMore();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809476)]
        GdPictureStatus FxEmbossMoreColor([In()] int nRGBColor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809477)]
        GdPictureStatus FxEngrave();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809478)]
        GdPictureStatus FxEngraveColor([In()] int nRGBColor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809479)]
        GdPictureStatus FxEngraveMore();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809480)]
        GdPictureStatus FxEngraveMoreColor([In()] int nRGBColor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809481)]
        GdPictureStatus FxEdgeEnhance();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        GdPictureStatus FxConnectedContour();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        GdPictureStatus FxAddNoise();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809484)]
        GdPictureStatus FxContour();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809485)]
        GdPictureStatus FxRelief();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809486)]
        GdPictureStatus FxErode();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809487)]
        GdPictureStatus FxSharpen();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809488)]
        GdPictureStatus FxSharpenMore();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809489)]
        GdPictureStatus FxDiffuse();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809490)]
        GdPictureStatus FxDiffuseMore();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        GdPictureStatus FxSmooth();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        GdPictureStatus FxAqua();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        GdPictureStatus FxPixelize();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        GdPictureStatus FxGrayscale();
        
        /// <summary>
        /// The mode is a 16-bit short that defaults to 1. An int variable needs a cast to be passed
        /// here, while a literal that fits converts implicitly.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        GdPictureStatus FxBlackNWhite([In()] short nMode=1);
        
        /// <summary>
        /// Takes a required int threshold, in a separate slot from the mode-based FxBlackNWhite.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        GdPictureStatus FxBlackNWhiteT([In()] int nTreshold);

        /// <summary>
        /// A void setter that takes the UnitMode enum; FontGetUnit below returns the same enum
        /// type.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809497)]
        void FontSetUnit([In()] UnitMode nUnitMode);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809498)]
        UnitMode FontGetUnit();

        /// <summary>
        /// FontGetCount and FontGetName form a count-and-index pair. The index passed to
        /// FontGetName is not range-checked on the managed side.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809499)]
        int FontGetCount();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809500)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FontGetName([In()] int nFontNo);

        /// <summary>
        /// Takes a font name as a BSTR plus a FontStyle value, and returns a VARIANT_BOOL converted
        /// to bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809501)]
        bool FontIsStyleAvailable(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName, 
                    [In()] FontStyle nFontStyle);
        
        /// <summary>
        /// GetWidth and GetHeight return sizes as ints, while GetHeightMM and GetWidthMM return
        /// floats. Note that the millimetre pair is declared height first.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        int GetWidth();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809503)]
        int GetHeight();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809504)]
        float GetHeightMM();
 
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809505)]
        float GetWidthMM();
        
        /// <summary>
        /// Returns the format as a BSTR string rather than an enum, so callers compare strings
        /// whose exact text the native side sets.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809506)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageFormat();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPixelFormatString();
        
        /// <summary>
        /// GetPixelFormatString above and GetPixelFormat here answer through two types, a string
        /// and the PixelFormats enum, from separate slots.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        PixelFormats GetPixelFormat();
        
        /// <summary>
        /// The depth comes back as a plain int, not an enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809509)]
        int GetPixelDepth();
        
        /// <summary>
        /// IsPixelFormatIndexed and IsPixelFormatHasAlpha return VARIANT_BOOL values converted to
        /// bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809510)]
        bool IsPixelFormatIndexed();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809511)]
        bool IsPixelFormatHasAlpha();
       
        /// <summary>
        /// The resolution getters and setters use float. The setters return a status, so a rejected
        /// value is reported rather than thrown unless the HRESULT fails.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809512)]
        float GetHorizontalResolution();
 
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809513)]
        float GetVerticalResolution();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809514)]
        GdPictureStatus SetHorizontalResolution([In()] float nHorizontalresolution);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809515)]
        GdPictureStatus SetVerticalResolution([In()] float nVerticalresolution);
        
        /// <summary>
        /// Frame and loop counts come back as ints.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809516)]
        int GifGetFrameCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809517)]
        int GifGetLoopCount();

        /// <summary>
        /// The delays come back through a SAFEARRAY passed by reference that native code may
        /// allocate or replace, so the variable should be read after the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809518)]
        GdPictureStatus GifGetFrameDelay([In()] [Out()] ref System.Array arFrameDelay);
        
        /// <summary>
        /// Selects a frame by an int that is checked only on the native side; GifGetFrameCount
        /// gives the count to step through.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809519)]
        GdPictureStatus GifSelectFrame([In()] int nFrame);
        
        /// <summary>
        /// Uses the same -(16777216) default as ColorPaletteSetTransparentColor, the bit pattern
        /// 0xFF000000.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809520)]
        GdPictureStatus GifSetTransparency([In()] int nColorARGB=-(16777216));
        
        /// <summary>
        /// Takes a device context and a destination rectangle as ints, and returns an int rather
        /// than a status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        int GifDisplayAnimatedGif(
                    [In()] int nHDC, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight);

        /// <summary>
        /// Returns a new image id as an int. CloseImage, DrawImage and the Tiff members take the
        /// same int type as nImageID, so the type system cannot tell an id apart from a size or a
        /// handle.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        int CreateClonedImage([In()] int nImageID);
        
        /// <summary>
        /// CreateClonedImageI and CreateClonedImageARGB share CreateClonedImage's shape, one id in
        /// and one id out, each in its own slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809523)]
        int CreateClonedImageI([In()] int nImageID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809524)]
        int CreateClonedImageARGB(
                    [In()] int nImageID);
        
        /// <summary>
        /// Clones an area, given as left, top, width, height, from the image named by nImageID, and
        /// returns an int id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        int CreateClonedImageArea(
                    [In()] int nImageID, 
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// The bytes go in as a SAFEARRAY by reference and come back through the same reference;
        /// the returned int is an image id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809526)]
        int CreateImageFromByteArray(
                    [In()] [Out()] ref System.Array arBytes);
        
        /// <summary>
        /// ICM twin of CreateImageFromByteArray with an identical signature; only the slot differs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        int CreateImageFromByteArrayICM(
                    [In()] [Out()] ref System.Array arBytes);
        
        /// <summary>
        /// Takes no arguments, so the clipboard contents alone decide the result, which comes back
        /// as an int id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809528)]
        int CreateImageFromClipboard();
        
        /// <summary>
        /// The DIB, GDI+ image, HBITMAP and HICON creators all take their source as a 32-bit int.
        /// The types do not tell one kind of handle from another, so passing the wrong kind
        /// compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809529)]
        int CreateImageFromDIB([In()] int nDib);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        int CreateImageFromGdiPlusImage([In()] int nGdiPlusImage);

        /// <summary>
        /// Takes a file path as a BSTR and returns an int id; the ICM twin below has the identical
        /// signature.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809531)]
        int CreateImageFromFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809532)]
        int CreateImageFromFileICM(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809533)]
        int CreateImageFromHBitmap([In()] int hBitmap);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809534)]
        int CreateImageFromHICON([In()] int hicon);
        
        /// <summary>
        /// hwnd defaults to 0, and that value is compiled into the caller when the argument is
        /// omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809535)]
        int CreateImageFromHwnd([In()] int hwnd=0);

        /// <summary>
        /// MarshalAs Struct sends the object as a VARIANT, and the runtime picks the VARIANT type
        /// from the object's runtime type. An object wrapping a COM interface goes across as a
        /// VARIANT holding that interface pointer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809536)]
        int CreateImageFromPicture([In()] [MarshalAs(UnmanagedType.Struct)] object oPicture);

        /// <summary>
        /// The stream is passed as a raw IUnknown pointer. A managed object is wrapped in a
        /// COM-callable wrapper, and native code queries that wrapper for whatever interface it
        /// needs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809537)]
        int CreateImageFromStream(
                    [In()] [MarshalAs(UnmanagedType.IUnknown)] object oStream);

        /// <summary>
        /// ICM twin of CreateImageFromStream, with the same IUnknown marshaling.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        int CreateImageFromStreamICM(
                    [In()] [MarshalAs(UnmanagedType.IUnknown)] object oStream);

        /// <summary>
        /// The image arrives as one BSTR whose encoding the native side defines; SaveAsString
        /// further down returns a string through the same BSTR marshaling.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809539)]
        int CreateImageFromString(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sImageString);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809540)]
        int CreateImageFromStringICM(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sImageString);
        
        /// <summary>
        /// Host and path are required BSTRs. Login and password default to empty strings and the
        /// port to 21, the standard FTP control port, and all three defaults are written into the
        /// caller at compile time.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809541)]
        int CreateImageFromFTP(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sHost, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sLogin="", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPassword="", 
                    [In()] int nFTPPort=21);
            
        /// <summary>
        /// Host and path are passed separately rather than as one URL string. The port defaults to
        /// 80, the standard HTTP port.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809542)]
        int CreateImageFromURL(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sHost, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, 
                    [In()] int nHTTPPort=80);
        
        /// <summary>
        /// nPixelFormat is a short that defaults to 32, and the background defaults to
        /// Colors.black. The returned int is the new image id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809543)]
        int CreateNewImage(
                    [In()] int nWidth, 
                    [In()] int nHeight, 
                    [In()] short nPixelFormat=32,
                    [In()] Colors nBackColor=Colors.black);
        
        /// <summary>
        /// Takes an image id and returns nothing, so a bad id can show up only as an exception from
        /// a failing HRESULT. GetNativeImage further down returns an int of the same kind.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809544)]
        void SetNativeImage([In()] int nImageID);
        
        /// <summary>
        /// Returns a template id as an int; ADRAddImageToTemplate, ADRDeleteTemplate and
        /// ADRSetTemplateTag take that id back as nTemplateID.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809545)]
        int ADRCreateTemplateFromFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)]string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        int ADRCreateTemplateFromFileICM(
                    [In()] [MarshalAs(UnmanagedType.BStr)]string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809547)]
        int ADRCreateTemplateFromGdPictureImage(
                    [In()] int nImageID);
        
        /// <summary>
        /// Template id first, image id second. Both are ints, so swapping them compiles without
        /// complaint.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809548)]
        GdPictureStatus ADRAddImageToTemplate(
                    [In()] int nTemplateID, 
                    [In()] int nImageID);
        
        /// <summary>
        /// Returns bool rather than a status, so a failed delete is reported as false, not as a
        /// GdPictureStatus.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809549)]
        bool ADRDeleteTemplate([In()] int nTemplateID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809550)]
        bool ADRSetTemplateTag(
                    [In()] int nTemplateID, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sTemplateTag);
        
        /// <summary>
        /// ADRLoadTemplateConfig and ADRSaveTemplateConfig each take a file path as a BSTR and
        /// return bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809551)]
        bool ADRLoadTemplateConfig([In()] [MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809552)]
        bool ADRSaveTemplateConfig([In()] [MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809553)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ADRGetTemplateTag([In()] int nTemplateID);

        /// <summary>
        /// ADRGetTemplateCount and ADRGetTemplateID form a count-and-index pair. ADRGetTemplateID
        /// turns the index nTemplateNo into an int id for the other ADR members, and the index is
        /// not range-checked here.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        int ADRGetTemplateCount();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        int ADRGetTemplateID([In()] int nTemplateNo);
        
        /// <summary>
        /// Takes an image id and returns an int of the same type as template ids.
        /// ADRGetLastRelevance returns a double from its own slot, so a caller who wants both makes
        /// two calls.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        int ADRGetCloserTemplateForGdPictureImage([In()] int nImageID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        int ADRGetCloserTemplateForFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
        int ADRGetCloserTemplateForFileICM([In()] int sFilePath);
        
        /// <summary>
        /// Returns a double and takes no arguments, so its value comes from state left by an
        /// earlier call on the same object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        double ADRGetLastRelevance();
        
        /// <summary>
        /// Returns an int image id. The ICM twin below and TiffCreateMultiPageFromGdPictureImage
        /// produce ids of the same kind.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809560)]
        int TiffCreateMultiPageFromFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809561)]
        int TiffCreateMultiPageFromFileICM(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809562)]
        int TiffCreateMultiPageFromGdPictureImage(
                    [In()] int nImageID);
        
        /// <summary>
        /// Returns, as a bool converted from VARIANT_BOOL, the answer for the image named by
        /// nImageID.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809563)]
        bool TiffIsMultiPage([In()] int nImageID);
        
        /// <summary>
        /// Takes the image id first, then a file path; the status reports how the append went.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        GdPictureStatus TiffAppendPageFromFile(
                    [In()] int nImageID, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Two image ids, the target first and the added image second; swapping them compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809565)]
        GdPictureStatus TiffAppendPageFromGdPictureImage(
                    [In()] int nImageID, 
                    [In()] int nAddImageID);
        
        /// <summary>
        /// The insertion position sits between the image id and the path. The native side, not this
        /// declaration, decides whether positions start at 0 or 1.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809566)]
        GdPictureStatus TiffInsertPageFromFile(
                    [In()] int nImageID, 
                    [In()] int nPosition, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        GdPictureStatus TiffInsertPageFromGdPictureImage(
                    [In()] int nImageID, 
                    [In()] int nPosition, 
                    [In()] int nAddImageID);
        
        /// <summary>
        /// Image id, then two page numbers, all ints.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809568)]
        GdPictureStatus TiffSwapPages(
                    [In()] int nImageID, 
                    [In()] int nPage1, 
                    [In()] int nPage2);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        GdPictureStatus TiffDeletePage(
                    [In()] int nImageID, 
                    [In()] int nPage);
        
        /// <summary>
        /// Compression is optional and defaults to TifCompression.CompressionLZW.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809570)]
        GdPictureStatus TiffSaveMultiPageToFile(
                    [In()] int nImageID, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath,
                    [In()] TifCompression nModeCompression=TifCompression.CompressionLZW);
        
        /// <summary>
        /// TiffGetPageCount and TiffSelectPage take the image id explicitly, unlike argument-free
        /// members such as FxBlur.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        int TiffGetPageCount([In()] int nImageID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809572)]
        GdPictureStatus TiffSelectPage(
                    [In()] int nImageID, 
                    [In()] int nPage);
        
        /// <summary>
        /// The native multipage members carry no id: TiffSaveAsNativeMultiPage takes only a path
        /// and a compression, TiffAddToNativeMultiPage an image id, and TiffCloseNativeMultiPage
        /// nothing. The file being built therefore lives as state behind the COM object between the
        /// first and the last of these calls.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809573)]
        GdPictureStatus TiffSaveAsNativeMultiPage(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath,
                    [In()] TifCompression nModeCompression=TifCompression.CompressionLZW);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809574)]
        GdPictureStatus TiffCloseNativeMultiPage();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809575)]
        GdPictureStatus TiffAddToNativeMultiPage([In()] int nImageID);
        
        /// <summary>
        /// Three BSTR paths, the two sources then the destination, followed by optional LZW
        /// compression. All three are strings, so a destination passed in a source position still
        /// compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809576)]
        GdPictureStatus TiffMerge2Files(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath1, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath2, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest,
                    [In()] TifCompression nModeCompression=TifCompression.CompressionLZW);
        
        /// <summary>
        /// The source paths go in as a SAFEARRAY by reference and the destination as a BSTR.
        /// TiffMergeFileList near the end takes the sources as one string instead.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809577)]
        GdPictureStatus TiffMergeFiles(
                    [In()] [Out()] ref System.Array sFilesPath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest,
                    [In()] TifCompression nModeCompression=TifCompression.CompressionLZW);
        
        /// <summary>
        /// Returns an int font id of the same kind that PdfDrawText, PdfGetTextWidth and
        /// PdfDrawTextAlign take as nFontID. Bold and italic default to false.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809578)]
        int PdfAddFont(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName, 
                    [In()] bool bBold=false, 
                    [In()] bool bItalic=false);

        /// <summary>
        /// PdfAddImageFromFile and PdfAddImageFromGdPictureImage return an int that PdfDrawImage,
        /// PdfGetImageHeight and PdfGetImageWidth take as nPdfImageNo.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809579)]
        int PdfAddImageFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string sImagePath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809580)]
        int PdfAddImageFromGdPictureImage([In()] int nImageID);
        
        /// <summary>
        /// Coordinates and sizes are floats, while the angles are ints defaulting to 0 and 360. The
        /// ratio defaults to 1, bPie to false and the color to 0, and the color is a plain int
        /// rather than the Colors enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809581)]
        void PdfDrawArc(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nRay, 
                    [In()] float nBorderWidth,
                    [In()] int nStartAngle=0, 
                    [In()] int nEndAngle=360, 
                    [In()] float nRatio=1, 
                    [In()] bool bPie=false, 
                    [In()] int nRGBColor=0);
        
        /// <summary>
        /// Void, so it reports nothing back. The image number comes from a PdfAdd member, and the
        /// rectangle is given as float left, top, width, height.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809582)]
        void PdfDrawImage(
                    [In()] int nPdfImageNo, 
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nWidth, 
                    [In()] float nHeight);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809583)]
        float PdfGetImageHeight([In()] int nPdfImageNo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809584)]
        float PdfGetImageWidth([In()] int nPdfImageNo);
        
        /// <summary>
        /// The optional nRay defaults to 0 and comes after the color, so setting it positionally
        /// means passing a color as well.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        void PdfDrawFillRectangle(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nWidth, 
                    [In()] float nHeight, 
                    [In()] float nBorderWidth, 
                    [In()] int nRGBColor = 0, 
                    [In()] float nRay=0);
        
        /// <summary>
        /// PdfDrawCircle and PdfDrawFillCircle have identical signatures and differ only by slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809586)]
        void PdfDrawCircle(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nRay, 
                    [In()] float nBorderWidth,
                    [In()] int nRGBColor=0);
          
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809587)]
        void PdfDrawFillCircle(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nRay, 
                    [In()] float nBorderWidth, 
                    [In()] int nRGBColor=0);
        
        /// <summary>
        /// Three float points, then the border width and an optional int color; like the other Pdf
        /// drawers, it is void.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809588)]
        void PdfDrawCurve(
                    [In()] float nDstLeft1, 
                    [In()] float nDstTop1, 
                    [In()] float nDstLeft2, 
                    [In()] float nDstTop2, 
                    [In()] float nDstLeft3, 
                    [In()] float nDstTop3, 
                    [In()] float nBorderWidth, 
                    [In()] int nRGBColor=0);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809589)]
        void PdfDrawLine(
                    [In()] float nSrcLeft, 
                    [In()] float nSrcTop, 
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nBorderWidth, 
                    [In()] int nRGBColor=0);

        /// <summary>
        /// Same signature as PdfDrawFillRectangle, including the trailing nRay default of 0.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809590)]
        void PdfDrawRectangle(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nWidth, 
                    [In()] float nHeight, 
                    [In()] float nBorderWidth, 
                    [In()] int nRGBColor=0, 
                    [In()] float nRay=0);
        
        /// <summary>
        /// Position first, then the text, the font id, an int font size and an optional rotation of
        /// 0. Here the position comes before the text, the reverse of DrawText.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809591)]
        void PdfDrawText(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nFontID, 
                    [In()] int nFontSize, 
                    [In()] int nRotation=0);
        
        /// <summary>
        /// Returns a float width for the text at the given font id and size.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809592)]
        float PdfGetTextWidth(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nFontID, 
                    [In()] int nFontSize);
        
        /// <summary>
        /// Like PdfDrawText, but nTextAlign is a required int in the last position, and no type
        /// here names its values.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809593)]
        void PdfDrawTextAlign(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sText, 
                    [In()] int nFontID, 
                    [In()] int nFontSize, 
                    [In()] int nTextAlign);
        
        /// <summary>
        /// PdfEndPage is void, while PdfNewPage and PdfGetCurrentPage return ints; no page argument
        /// is passed, so the page bookkeeping lives behind the COM object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void PdfEndPage();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        int PdfGetCurrentPage();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        int PdfNewPage();
        
        /// <summary>
        /// Starts a PDF at a path and returns bool. Title and producer default to empty strings,
        /// and creator and author to a fixed toolkit string; all four defaults are compiled into
        /// the caller.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809597)]
        bool PdfNewPdf(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle="", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator="GdPicture ToolKit", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor="GdPicture ToolKit", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer="");
        
        /// <summary>
        /// Takes the id of a TIFF image and a destination path, with the same metadata defaults as
        /// PdfNewPdf, and returns a status rather than a bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809598)]
        GdPictureStatus PdfCreateFromMultipageTIFF(
                    [In()] int nImageID, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPdfFileDest, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle="", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator="GdPicture ToolKit", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor="GdPicture ToolKit", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer="");
        
        /// <summary>
        /// Void and argument-free, so the document it acts on is the one held behind the COM object
        /// since an earlier call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809599)]
        void PdfSavePdf();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        void PdfSetCharSpacing([In()] float nCharSpacing);

        /// <summary>
        /// The compression level is an int with a matching getter below; neither side defines its
        /// range here.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809601)]
        void PdfSetCompressionLevel([In()] int nLevel);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809602)]
        int PdfGetCompressionLevel();
        
        /// <summary>
        /// Units and orientation are plain ints with no enum, so callers must use values that the
        /// native side defines.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809603)]
        void PdfSetMeasurementUnits([In()] int nUnitValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809604)]
        void PdfSetPageOrientation([In()] int nOrientation);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809605)]
        int PdfGetPageOrientation();
        
        /// <summary>
        /// Width then height as floats; PdfSetPageMargin takes a single float for the margin.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809606)]
        void PdfSetPageDimensions(
                    [In()] float nWidth, 
                    [In()] float nHeight);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809607)]
        void PdfSetPageMargin([In()] float nMargin);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809608)]
        float PdfGetPageMargin();
        
        /// <summary>
        /// PdfSetTextColor takes an int color, and PdfSetTextHorizontalScaling and
        /// PdfSetWordSpacing take floats; all three are void.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809609)]
        void PdfSetTextColor([In()] int nRGBColor);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809610)]
        void PdfSetTextHorizontalScaling([In()] float nTextHScaling);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809611)]
        void PdfSetWordSpacing([In()] float nWordSpacing);
        
        /// <summary>
        /// Takes the pixel depth as an int, whereas the fixed-target ConvertTo members that follow
        /// take no argument at all.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809615)]
        GdPictureStatus ConvertToPixelFormatCR([In()] int nPixelDepth);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809616)]
        GdPictureStatus ConvertTo1Bpp();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809617)]
        GdPictureStatus ConvertTo1BppFast();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
        GdPictureStatus ConvertTo4Bpp();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809619)]
        GdPictureStatus ConvertTo4Bpp16();
        
        /// <summary>
        /// The palette goes in as a SAFEARRAY by reference and may come back changed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809620)]
        GdPictureStatus ConvertTo4BppPal([In()] [Out()] ref System.Array nARGBColorsArray);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809621)]
        GdPictureStatus ConvertTo4BppQ();
        
        /// <summary>
        /// nSoftenValue defaults to 100 here, while FxSoften takes a parameter of the same name
        /// with no default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809622)]
        GdPictureStatus ConvertBitonalToGrayScale([In()] int nSoftenValue=100);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809623)]
        GdPictureStatus ConvertTo8BppGrayScale();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809624)]
        GdPictureStatus ConvertTo8BppGrayScaleAdv();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809625)]
        GdPictureStatus ConvertTo8Bpp216();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809626)]
        GdPictureStatus ConvertTo8BppQ();
        
        /// <summary>
        /// The target color count is an int with no limit on the managed side.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809627)]
        GdPictureStatus Quantize8Bpp([In()] int nColors);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809628)]
        GdPictureStatus ConvertTo16BppRGB555();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809629)]
        GdPictureStatus ConvertTo16BppRGB565();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809630)]
        GdPictureStatus ConvertTo24BppRGB();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809631)]
        GdPictureStatus ConvertTo32BppARGB();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809632)]
        GdPictureStatus ConvertTo32BppRGB();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809633)]
        GdPictureStatus ConvertTo48BppRGB();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809634)]
        GdPictureStatus ConvertTo64BppARGB();
        
        /// <summary>
        /// Note the order: top before left, the opposite of Crop and PixelGetColor, which take left
        /// first. Reading a 10 by 5 block starting at left 20, top 30 is GetPixelArray2D(ref a, 30,
        /// 20, 10, 5), and swapping 30 and 20 compiles but reads a different block. The array is a
        /// SAFEARRAY by reference that native code may allocate.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809635)]
        GdPictureStatus GetPixelArray2D(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Same top-before-left order as GetPixelArray2D; the caller's array variable is filled or
        /// replaced through the ref.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809636)]
        GdPictureStatus GetPixelArray1D(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);

        /// <summary>
        /// Same top-then-left order as the other GetPixelArray members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809637)]
        GdPictureStatus GetPixelArrayBytesARGB(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Same top-then-left order; the array comes back through the ref.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        GdPictureStatus GetPixelArrayBytesRGB(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);

        /// <summary>
        /// Same top-then-left order as the members above it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809639)]
        GdPictureStatus GetPixelArrayARGB(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// The destination is also given top before left. The array goes in by reference and the
        /// marshaler copies it back after the call, so the caller's variable can change even though
        /// pixels are being written.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809640)]
        GdPictureStatus SetPixelArrayARGB(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nDstTop, 
                    [In()] int nDstLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Same top-then-left destination order and by-reference array as SetPixelArrayARGB.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809641)]
        GdPictureStatus SetPixelArray(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nDstTop, 
                    [In()] int nDstLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Same top-then-left destination order and by-reference array.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809642)]
        GdPictureStatus SetPixelArrayBytesARGB(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nDstTop, 
                    [In()] int nDstLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Same top-then-left destination order and by-reference array as the other setters.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809643)]
        GdPictureStatus SetPixelArrayBytesRGB(
                    [In()] [Out()] ref System.Array arPixels, 
                    [In()] int nDstTop, 
                    [In()] int nDstLeft, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// Left then top, the reverse of the pixel array members; the color comes back as a plain
        /// int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809644)]
        int PixelGetColor(
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop);
        
        /// <summary>
        /// Left, top, then the color as a plain int rather than the Colors enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809645)]
        GdPictureStatus PixelSetColor(
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nARGBColor);
        
        /// <summary>
        /// PrintGetColorMode and PrintSetColorMode use a plain int mode.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809646)]
        int PrintGetColorMode();
        
        /// <summary>
        /// The document name is read and written as BSTR strings.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetDocumentName();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809648)]
        void PrintSetDocumentName([In()] [MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        
        /// <summary>
        /// PrintSetPaperBin returns bool, while PrintGetPaperBin returns the bin as an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809649)]
        bool PrintSetPaperBin([In()] int nPaperBin);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809650)]
        int PrintGetPaperBin();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809651)]
        void PrintSetColorMode([In()] int nColorMode);
        
        /// <summary>
        /// From and to page numbers, in that order, both ints.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809652)]
        void PrintSetFromToPage([In()] int nFrom, [In()] int nTo);
        
        /// <summary>
        /// Quality is read and set through the PrintQuality enum, and printer status through
        /// PrinterStatus.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809653)]
        PrintQuality PrintGetQuality();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809654)]
        PrinterStatus PrintGetStat();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809655)]
        void PrintSetQuality([In()] PrintQuality nQuality);
        
        /// <summary>
        /// Copies are set and read as ints.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809656)]
        void PrintSetCopies([In()] int nCopies);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809657)]
        int PrintGetCopies();
        
        /// <summary>
        /// The duplex mode is a plain int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809658)]
        void PrintSetDuplexMode([In()] int nDuplexMode);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809659)]
        int PrintGetDuplexMode();
        
        /// <summary>
        /// Orientation is a 16-bit short here, while PdfSetPageOrientation takes an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809660)]
        void PrintSetOrientation([In()] short nOrientation);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809661)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetActivePrinter();
        
        /// <summary>
        /// PrintGetPrintersCount and PrintGetPrinterName form a count-and-index pair. The returned
        /// name is a string of the type that PrintSetActivePrinter and PrintImage2Printer take.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        int PrintGetPrintersCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809663)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetPrinterName([In()] int nPrinterNo);
        
        /// <summary>
        /// The dialog members return bool, while the plain PrintImage and PrintImageFit members are
        /// void and report nothing back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809664)]
        bool PrintImageDialog();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809665)]
        bool PrintImageDialogFit();

        /// <summary>
        /// Position and size are floats.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809666)]
        bool PrintImageDialogBySize(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nWidth, 
                    [In()] float nHeight);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809667)]
        void PrintImage();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809668)]
        void PrintImageFit();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809669)]
        bool PrintImage2Printer([In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809670)]
        bool PrintSetActivePrinter([In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName);

        /// <summary>
        /// Void form of PrintImageDialogBySize, with the same float rectangle.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        void PrintImageBySize(
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nWidth, 
                    [In()] float nHeight);

        /// <summary>
        /// Printer name first, then the float rectangle; returns bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809672)]
        bool PrintImageBySize2Printer(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName, 
                    [In()] float nDstLeft, 
                    [In()] float nDstTop, 
                    [In()] float nWidth, 
                    [In()] float nHeight);

        /// <summary>
        /// A standard size is given as an int code; a user size as a float width and height.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809673)]
        void PrintSetStdPaperSize([In()] int nPaperSize);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809674)]
        void PrintSetUserPaperSize(
                    [In()] float nPaperWidth, 
                    [In()] float nPaperHeight);
        
        /// <summary>
        /// Paper height and width are read as floats, and height is declared first.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809675)]
        float PrintGetPaperHeight();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809676)]
        float PrintGetPaperWidth();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809677)]
        int PrintGetImageAlignment();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809678)]
        void PrintSetImageAlignment([In()] int nImageAlignment);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809679)]
        void PrintSetAutoRotation([In()] bool bAutoRotation);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        int PrintGetPaperSize();
        
        /// <summary>
        /// Both margins come back through ref floats, left then top, and the variables must be
        /// assigned before the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        void PrintGetMargins(
                    [In()] [Out()] ref float nLeftMargin, 
                    [In()] [Out()] ref float nTopMargin);

        /// <summary>
        /// The RotateFlipType enum chooses the rotation and flip; no angle is passed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        GdPictureStatus Rotate([In()] RotateFlipType nRotation);
        
        /// <summary>
        /// The RotateAngle family takes a float angle. The BackColor variants add a Colors value,
        /// and the Center and PreserveDimentions names mark separate slots.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809683)]
        GdPictureStatus RotateAnglePreserveDimentions([In()] float nAngle);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809684)]
        GdPictureStatus RotateAnglePreserveDimentionsBackColor(
                    [In()] float nAngle, 
                    [In()] Colors nBackColor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809685)]
        GdPictureStatus RotateAnglePreserveDimentionsCenter([In()] float nAngle);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809686)]
        GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor(
                    [In()] float nAngle, 
                    [In()] Colors nBackColor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809687)]
        GdPictureStatus RotateAngle([In()] float nAngle);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809688)]
        GdPictureStatus RotateAngleBackColor(
                    [In()] float nAngle, 
                    [In()] Colors nBackColor);
        
        /// <summary>
        /// New width and height as ints, with optional interpolation.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809689)]
        GdPictureStatus ResizeImage(
                    [In()] int nNewImageWidth, 
                    [In()] int nNewImageHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// ResizeHeightRatio and ResizeWidthRatio each take only one dimension.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809690)]
        GdPictureStatus ResizeHeightRatio(
                    [In()] int nNewImageHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        GdPictureStatus ResizeWidthRatio(
                    [In()] int nNewImageWidth,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The scale is a float, so fractional percentages can be expressed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809692)]
        GdPictureStatus ScaleImage(
                    [In()] float nScalePercent,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// AddBorders takes one width for all sides; the four AddBorder members that follow each
        /// take one side, and all default to Colors.black.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        GdPictureStatus AddBorders(
                    [In()] int nBorderWidth, 
                    [In()] Colors nBorderColor=Colors.black);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809694)]
        GdPictureStatus AddBorderTop(
                    [In()] int nBorderHeight, 
                    [In()] Colors nBorderColor=Colors.black);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809695)]
        GdPictureStatus AddBorderBottom(
                    [In()] int nBorderHeight, 
                    [In()] Colors nBorderColor=Colors.black);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809696)]
        GdPictureStatus AddBorderLeft(
                    [In()] int nBorderWidth, 
                    [In()] Colors nBorderColor=Colors.black);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809697)]
        GdPictureStatus AddBorderRight(
                    [In()] int nBorderWidth, 
                    [In()] Colors nBorderColor=Colors.black);

        /// <summary>
        /// Returns an int id and takes no arguments.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809698)]
        int GetNativeImage();
        
        /// <summary>
        /// Takes an image id. After the call the int id still sits in the caller's variable, and
        /// nothing in this interface stops it from being passed again.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809699)]
        GdPictureStatus CloseImage([In()] int nImageID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809700)]
        GdPictureStatus CloseNativeImage();
        
        /// <summary>
        /// Returns a stdole.StdPicture interface, which the runtime wraps in a runtime-callable
        /// wrapper; the underlying COM object stays alive until that wrapper is released.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809701)]
        [return: MarshalAs(UnmanagedType.Interface)]
        stdole.StdPicture GetPicture();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809702)]
        [return: MarshalAs(UnmanagedType.Interface)]
        stdole.StdPicture GetPictureFromGdPictureImage([In()] int nImageID);

        /// <summary>
        /// Takes the picture by reference, so native code can clear or replace the caller's
        /// variable.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809703)]
        void DeletePictureObject(
                    [In()][Out()][MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oPictureObject);
        
        /// <summary>
        /// Returns a handle as an int. DeleteHBitmap takes an int of the same kind, so the caller
        /// who receives the handle here is the one placed to pass it back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809704)]
        int GetHBitmap();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809705)]
        int GetGdiplusImage();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809706)]
        void DeleteHBitmap([In()] int nHbitmap);
        
        /// <summary>
        /// Returns an icon handle as an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809707)]
        int GetHICON();
        
        /// <summary>
        /// The SaveAs file members take a path as a BSTR and return a status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809708)]
        GdPictureStatus SaveAsBmp(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809709)]
        GdPictureStatus SaveAsWBMP(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809710)]
        GdPictureStatus SaveAsXPM(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809711)]
        GdPictureStatus SaveAsPNM(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The buffer and the byte count both come back by reference. A string names the format,
        /// and the encoder parameter defaults to 0. Read the array variable only after the call,
        /// since native code can allocate it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809712)]
        GdPictureStatus SaveAsByteArray(
                    [In()][Out()] ref System.Array arBytes, 
                    [In()][Out()] ref int nBytesRead, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sImageFormat, 
                    [In()] int nEncoderParameter=0);

        /// <summary>
        /// The flag and the color default to false and -1; -1 has all 32 bits set.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809713)]
        GdPictureStatus SaveAsICO(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath, 
                    [In()] bool bTransparentColor=false, 
                    [In()] int nTransparentColor=-1);
        
        /// <summary>
        /// Returns bool rather than a status, unlike the other SaveAs members; its metadata
        /// defaults match PdfNewPdf.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809714)]
        bool SaveAsPDF(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sTitle="", 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sCreator="GdPicture ToolKit", 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sAuthor="GdPicture ToolKit", 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sProducer="");

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809715)]
        GdPictureStatus SaveAsGIF(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809716)]
        GdPictureStatus SaveAsGIFi(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809717)]
        GdPictureStatus SaveAsPNG(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// Quality defaults to 75.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809718)]
        GdPictureStatus SaveAsJPEG(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath,
                    [In()] int nQuality=75);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809719)]
        GdPictureStatus SaveAsTGA(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath); 

        /// <summary>
        /// Rate defaults to 16.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        GdPictureStatus SaveAsJ2K(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath, 
                    [In()] int nRate=16);

        /// <summary>
        /// Format and encoder parameter are both required here, whereas SaveAsByteArray and
        /// SaveAsStream make the encoder parameter optional. The FTP defaults match
        /// CreateImageFromFTP.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        GdPictureStatus SaveToFTP(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sImageFormat, 
                    [In()] int nEncoderParameter, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sHost, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sPath, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sLogin="", 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sPassword="", 
                    [In()] int nFTPPort=21);

        /// <summary>
        /// The stream is an IUnknown passed by reference, so native code can replace the caller's
        /// object. A format string and an optional encoder parameter follow.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809722)]
        GdPictureStatus SaveAsStream(
                    [In()][Out()][MarshalAs(UnmanagedType.IUnknown)] ref object oStream, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sImageFormat, 
                    [In()] int nEncoderParameter=0);

        /// <summary>
        /// Returns the image as a BSTR string, which the runtime copies into a managed string
        /// before freeing the BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809723)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveAsString(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sImageFormat, 
                    [In()] int nEncoderParameter=0);
        
        /// <summary>
        /// Compression defaults to TifCompression.CompressionLZW, as in the Tiff save members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809724)]
        GdPictureStatus SaveAsTIFF(
                    [In()][MarshalAs(UnmanagedType.BStr)] string sFilePath,
                    [In()] TifCompression nModeCompression=TifCompression.CompressionLZW);

        /// <summary>
        /// Both thumbnail members take a source id and a target width and height, and return a new
        /// int id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809725)]
        int CreateThumbnail(
                    [In()] int nImageID, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809726)]
        int CreateThumbnailHQ(
                    [In()] int nImageID, 
                    [In()] int nWidth, 
                    [In()] int nHeight);
        
        /// <summary>
        /// A void bool setter.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809727)]
        void TagsSetPreserve([In()] bool bPreserve);

        /// <summary>
        /// ExifTagCount and IPTCTagCount return counts. The nTagNo arguments below are int
        /// positions, while ExifTagSetValueBytes and ExifTagSetValueString take a Tags enum id
        /// instead.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809728)]
        int ExifTagCount();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809729)]
        int IPTCTagCount();
        
        /// <summary>
        /// Deletes by the int nTagNo, not by the Tags enum id that the setters use.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809730)]
        GdPictureStatus ExifTagDelete([In()] int nTagNo);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809731)]
        GdPictureStatus ExifTagDeleteAll();
        
        /// <summary>
        /// Turns a position into an id returned as an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809732)]
        int ExifTagGetID([In()] int nTagNo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809733)]
        int IPTCTagGetID([In()] int nTagNo);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809734)]
        int IPTCTagGetLength([In()] int nTagNo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809735)]
        int ExifTagGetLength([In()] int nTagNo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809736)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetName([In()] int nTagNo);
        
        /// <summary>
        /// Types come back as the TagTypes enum, the same enum the setters take.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        TagTypes ExifTagGetType([In()] int nTagNo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809738)]
        TagTypes IPTCTagGetType([In()] int nTagNo);
        
        /// <summary>
        /// The value is turned into a string natively and returned as a BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809739)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetValueString([In()] int nTagNo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809740)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueString([In()] int nTagNo);

        /// <summary>
        /// Fills the SAFEARRAY passed by reference and returns an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809741)]
        int ExifTagGetValueBytes(
                    [In()] int nTagNo, 
                    [In()][Out()] ref System.Array arTagData);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809742)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueBytes(
                    [In()] int nTagNo, 
                    [In()][Out()] ref System.Array arTagData);

        /// <summary>
        /// Tag id and tag type are enums, and the data is a SAFEARRAY passed by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809743)]
        GdPictureStatus ExifTagSetValueBytes(
                    [In()] Tags nTagID, 
                    [In()] TagTypes nTagType,
                    [In()][Out()] ref System.Array arTagData);

        /// <summary>
        /// String form of ExifTagSetValueBytes.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809744)]
        GdPictureStatus ExifTagSetValueString(
                    [In()] Tags nTagID, 
                    [In()] TagTypes nTagType, 
                    [In()][MarshalAs(UnmanagedType.BStr)] string sTagData);
                
        /// <summary>
        /// hwnd defaults to 0, and the returned int is an image id.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809745)]
        int CreateImageFromTwain([In()] int hwnd=0);
        
        /// <summary>
        /// TwainPdfStart, TwainAddGdPictureImageToPdf and TwainPdfStop share no handle, so the PDF
        /// they build lives behind the COM object between start and stop. The metadata defaults
        /// match PdfNewPdf.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        GdPictureStatus TwainPdfStart(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle="", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator="GdPicture ToolKit", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor="GdPicture ToolKit", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer="");
        
        /// <summary>
        /// The image id is declared as an object marshaled as a VARIANT, so an int argument is
        /// boxed and arrives as a 4-byte integer VARIANT.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        GdPictureStatus TwainAddGdPictureImageToPdf(
                    [In()] [MarshalAs(UnmanagedType.Struct)] object nImageID);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809748)]
        GdPictureStatus TwainPdfStop();

        /// <summary>
        /// Returns an int of the type that CreateImageFromDIB takes as nDib.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809749)]
        int TwainAcquireToDib([In()] int hwnd=0);
        
        /// <summary>
        /// TwainCloseSource and TwainCloseSourceManager return bool; the manager form takes an
        /// optional hwnd that defaults to 0.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809750)]
        bool TwainCloseSource();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809751)]
        bool TwainCloseSourceManager([In()] int hwnd=0);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809752)]
        void TwainDisableAutoSourceClose([In()] bool bDisableAutoSourceClose);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809753)]
        bool TwainDisableSource();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809754)]
        bool TwainEnableDuplex([In()] bool bDuplex);
        
        /// <summary>
        /// Eight arguments: two version ints, language and country enums, then four BSTR strings.
        /// The four strings share one type, so their order is the only thing that keeps them apart.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809755)]
        void TwainSetApplicationInfo(
                    [In()] int nMajorNumVersion, 
                    [In()] int nMinorNumVersion, 
                    [In()] TwainLanguage nLanguageID, 
                    [In()] TwainCountry nCountryID, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sVersionInfo, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCompanyName, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sProductFamily, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sProductName);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        bool TwainUserClosedSource();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809757)]
        bool TwainLastXferFail();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        bool TwainEndAllXfers();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809759)]
        bool TwainEndXfer();
        
        /// <summary>
        /// The available-values members come in threes: an array fill that returns an int, a count,
        /// and a by-number getter. The by-number getters return doubles for brightness and contrast
        /// and ints for the others.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809760)]
        int TwainGetAvailableBrightness([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809761)]
        int TwainGetAvailableBrightnessCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809762)]
        double TwainGetAvailableBrightnessNo([In()] int nNumber);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809763)]
        int TwainGetAvailableContrast([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809764)]
        int TwainGetAvailableContrastCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809765)]
        double TwainGetAvailableContrastNo([In()] int nNumber);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809766)]
        int TwainGetAvailableBitDepths([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809767)]
        int TwainGetAvailableBitDepthsCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        int TwainGetAvailableBitDepthNo([In()] int nNumber);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809769)]
        int TwainGetAvailablePixelTypes([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809770)]
        int TwainGetAvailablePixelTypesCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809771)]
        int TwainGetAvailablePixelTypeNo([In()] int nNumber);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809772)]
        int TwainGetAvailableXResolutions([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809773)]
        int TwainGetAvailableXResolutionsCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809774)]
        int TwainGetAvailableXResolutionNo([In()] int nNumber);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809775)]
        int TwainGetAvailableYResolutions([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809776)]
        int TwainGetAvailableYResolutionsCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809777)]
        int TwainGetAvailableYResolutionNo([In()] int nNumber);
        
        /// <summary>
        /// The capability members take the TwainCapabilities enum and return either a count, a
        /// SAFEARRAY of numbers or strings, or a single value chosen by number.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809778)]
        int TwainGetAvailableCapValuesCount(
                    [In()] TwainCapabilities nCap);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809779)]
        int TwainGetAvailableCapValuesNumeric(
                    [In()] TwainCapabilities nCap, 
                    [In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809780)]
        int TwainGetAvailableCapValuesString(
                    [In()] TwainCapabilities nCap, 
                    [In()][Out()] ref System.Array arValues);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809781)]
        double TwainGetAvailableCapValueNoNumeric(
                    [In()] TwainCapabilities nCap, 
                    [In()] int nNumber);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809782)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetAvailableCapValueNoString(
                    [In()] TwainCapabilities nCap, 
                    [In()] int nNumber);

        /// <summary>
        /// Returns bool and hands the value back through a ref double.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809783)]
        bool TwainGetCapCurrentNumeric(
                    [In()]TwainCapabilities nCap, 
                    [In()][Out()] ref double nCurrentValue);
        
        /// <summary>
        /// Minimum, maximum and step come back through three ref doubles, in that order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809784)]
        bool TwainGetCapRangeNumeric(
                    [In()]TwainCapabilities nCap, 
                    [In()][Out()] ref double nMinValue, 
                    [In()][Out()] ref double nMaxValue, 
                    [In()][Out()] ref double nStepValue);

        /// <summary>
        /// The string is an in/out BSTR passed by reference. The runtime sends the current value
        /// and replaces the caller's string with whatever native code writes back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809785)]
        bool TwainGetCapCurrentString(
                    [In()]TwainCapabilities nCap, 
                    [In()][Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCurrentValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809786)]
        bool TwainHasFeeder();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        bool TwainIsFeederSelected();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        bool TwainSelectFeeder([In()] bool bSelectFeeder);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809789)]
        bool TwainIsAutoFeedOn();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809790)]
        bool TwainIsFeederLoaded();
        
        /// <summary>
        /// Setting takes an int even though reading returns a double, so this slot cannot set a
        /// fractional value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809791)]
        bool TwainSetCapCurrentNumeric(
                    [In()] TwainCapabilities nCap, 
                    [In()] TwainItemTypes nItemType, 
                    [In()] int nNewValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809792)]
        bool TwainSetCapCurrentString(
                    [In()] TwainCapabilities nCap, 
                    [In()] TwainItemTypes nItemType, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sNewValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809793)]
        bool TwainResetCap([In()] TwainCapabilities nCap);

        /// <summary>
        /// Returns the TwainItemTypes value, the type that TwainSetCapCurrentNumeric and
        /// TwainSetCapCurrentString take as their second argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809794)]
        TwainItemTypes TwainGetCapItemType([In()] TwainCapabilities nCap);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809795)]
        int TwainGetCurrentBitDepth();
  
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        int TwainGetCurrentThreshold();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809797)]
        bool TwainSetCurrentThreshold([In()] int nThreshold);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        bool TwainHasCameraPreviewUI();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809799)]
        int TwainGetCurrentPlanarChunky();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809800)]
        bool TwainSetCurrentPlanarChunky([In()] int nPlanarChunky);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809801)]
        int TwainGetCurrentPixelFlavor();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809802)]
        bool TwainSetCurrentPixelFlavor([In()] int nPixelFlavor);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809803)]
        int TwainGetCurrentBrightness();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809804)]
        int TwainGetCurrentContrast();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809805)]
        TwainPixelType TwainGetCurrentPixelType();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809806)]
        int TwainGetCurrentResolution();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809807)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetCurrentSourceName();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809808)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetDefaultSourceName();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809809)]
        int TwainGetDuplexMode();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809810)]
        bool TwainGetHideUI();
        
        /// <summary>
        /// Condition and result codes come back as enums, with no argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809811)]
        TwainConditionCode TwainGetLastConditionCode();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809812)]
        TwainResultCode TwainGetLastResultCode();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809813)]
        TwainPaperSize TwainGetPaperSize();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809814)]
        int TwainGetAvailablePaperSize([In()][Out()] ref System.Array arValues);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809815)]
        int TwainGetAvailablePaperSizeCount();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809816)]
        int TwainGetAvailablePaperSizeNo([In()] int nNumber);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        double TwainGetPhysicalHeight();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809818)]
        double TwainGetPhysicalWidth();

        /// <summary>
        /// TwainGetSourceCount and TwainGetSourceName form a count-and-index pair, and the returned
        /// name is a string of the type TwainOpenSource takes.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809819)]
        int TwainGetSourceCount();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809820)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetSourceName([In()] int nSourceNo);
        
        /// <summary>
        /// Returns the TwainStatus enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809821)]
        TwainStatus TwainGetState();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809822)]
        bool TwainIsAvailable();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809823)]
        bool TwainIsDuplexEnabled();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809824)]
        bool TwainIsPixelTypeAvailable([In()] TwainPixelType nPixelType);

        /// <summary>
        /// TwainOpenDefaultSource and TwainOpenSource return bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809825)]
        bool TwainOpenDefaultSource();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809826)]
        bool TwainOpenSource([In()] [MarshalAs(UnmanagedType.BStr)] string sSourceName);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809827)]
        bool TwainResetImageLayout();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809828)]
        bool TwainSelectSource([In()] int hwnd=0);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809829)]
        bool TwainSetAutoBrightness([In()] bool bAutoBrightness);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        bool TwainSetAutoFeed([In()] bool bAutoFeed);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809831)]
        bool TwainSetAutomaticBorderDetection([In()] bool bAutoBorderDetect);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809832)]
        bool TwainIsAutomaticBorderDetectionAvailable();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809833)]
        bool TwainSetAutomaticDeskew([In()] bool bAutoDeskew);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809834)]
        bool TwainIsAutomaticDeskewAvailable();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809835)]
        bool TwainSetAutomaticRotation([In()] bool bAutoRotate);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809836)]
        bool TwainIsAutomaticRotationAvailable();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809837)]
        bool TwainSetAutoScan([In()] bool bAutoScan);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809838)]
        bool TwainSetCurrentBitDepth([In()] int nBitDepth);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809839)]
        bool TwainSetCurrentBrightness([In()] int nBrightnessValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809840)]
        bool TwainSetCurrentContrast([In()] int nContrastValue);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        bool TwainSetCurrentPixelType([In()] TwainPixelType nPixelType);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809842)]
        bool TwainSetCurrentResolution([In()] int nResolution);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809843)]
        void TwainSetDebugMode([In()] bool bDebugMode);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void TwainSetErrorMessage([In()] bool bShowErrors);

        /// <summary>
        /// Left, top, right and bottom as doubles. Unlike Crop and the drawing members, the last
        /// two are edges, not width and height, so a 2 by 3 area at (1, 1) is passed as 1, 1, 3, 4.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809845)]
        bool TwainSetImageLayout(
                    [In()] double nLeft, 
                    [In()] double nTop, 
                    [In()] double nRight, 
                    [In()] double nBottom);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809846)]
        void TwainSetHideUI([In()] bool bHide);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809847)]
        bool TwainSetIndicators([In()] bool bShowIndicator);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809848)]
        void TwainSetMultiTransfer([In()] bool bMultiTransfer);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809849)]
        bool TwainSetPaperSize([In()] TwainPaperSize nSize);
        
        /// <summary>
        /// The transfer count is an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809850)]
        bool TwainSetXferCount([In()] int nXfers);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809851)]
        bool TwainShowSetupDialogSource([In()] int hwnd=0);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809852)]
        bool TwainUnloadSourceManager();

        /// <summary>
        /// Returns a double and takes no arguments.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809853)]
        double GetVersion();
        
        /// <summary>
        /// Takes the picture by reference, an optional destination path defaulting to an empty
        /// string, and a transparent color defaulting to -1.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809854)]
        int GetIcon(
                    [In()][Out()] [MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oInputPicture, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest="", 
                    [In()] int nRGBTransparentColor=-1);
        
        /// <summary>
        /// The local path comes first, then host and path; the defaults match CreateImageFromFTP.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809855)]
        GdPictureStatus UploadFileToFTP(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sHost, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sLogin="", 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sPassword="", 
                    [In()] int nFTPPort=21);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809856)]
        void SetHttpTransfertBufferSize([In()] int nBuffersize);

        /// <summary>
        /// The fill color is required.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809857)]
        GdPictureStatus ClearImage([In()] Colors nColorARGB);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809858)]
        void SetFtpPassiveMode([In()] bool bPassiveMode);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809859)]
        GdPictureStatus ForceImageValidation([In()] int nImageID);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809860)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetGdiplusVersion();
        
        /// <summary>
        /// Returns a GdPictureStatus and takes no arguments, so its value comes from state held
        /// behind the object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809861)]
        GdPictureStatus GetStat();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809862)]
        bool IsGrayscale();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809863)]
        bool IsBitonal();
        
        /// <summary>
        /// Confidence defaults to 98, two below the 100 default of the crop members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809864)]
        bool IsBlank([In()] int nConfidence=98);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809865)]
        int GetDesktopHwnd();
        
        /// <summary>
        /// Takes a BSTR and returns bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809866)]
        bool SetLicenseNumber(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sKey);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809867)]
        bool LockStat();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809868)]
        int GetLicenseMode();
        
        /// <summary>
        /// ColorPaletteGetEntrie takes an int position and returns an int; ColorPaletteSwapEntries
        /// below takes two positions.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809869)]
        int ColorPaletteGetEntrie([In()] int nEntrie);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809870)]
        GdPictureStatus ColorPaletteSwapEntries([In()] int nEntrie1, [In()] int nEntrie2);
        
        /// <summary>
        /// The operator comes after the destination rectangle and before the optional
        /// interpolation, which makes it required.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809872)]
        GdPictureStatus DrawImageOP(
                    [In()] int nImageID, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] Operators nOperator,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Destination rectangle, source rectangle, then the operator, then interpolation.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809873)]
        GdPictureStatus DrawImageOPRect(
                    [In()] int nImageID, 
                    [In()] int nDstLeft, 
                    [In()] int nDstTop, 
                    [In()] int nDstWidth, 
                    [In()] int nDstHeight,
                    [In()] int nSrcLeft, 
                    [In()] int nSrcTop, 
                    [In()] int nSrcWidth, 
                    [In()] int nSrcHeight,                                        
                    [In()] Operators nOperator,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Returns the ImageColorSpaces enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809874)]
        ImageColorSpaces GetImageColorSpace();
        
        /// <summary>
        /// Checks a file given by path and returns bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809875)]
        bool IsCMYKFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Takes the sources as one BSTR string rather than an array; the native side defines how
        /// entries are separated.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809876)]
        GdPictureStatus TiffMergeFileList(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilesList,
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, 
                    [In()] TifCompression nModeCompression=TifCompression.CompressionLZW);
        
        /// <summary>
        /// Takes an image id and a new size with optional interpolation, and returns a status.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809880)]
        GdPictureStatus GetResizedImage(
                    [In()] int nImageID, 
                    [In()] int nNewImageWidth, 
                    [In()] int nNewImageHeight,
                    [In()] InterpolationMode nInterpolationMode=InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The ICC members take file paths as BSTRs and return a status, except ICCImageHasProfile,
        /// which returns bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809881)]
        GdPictureStatus ICCExportToFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809882)]
        GdPictureStatus ICCRemove();

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809883)]
        GdPictureStatus ICCAddFromFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809884)]
        bool ICCImageHasProfile();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809885)]
        GdPictureStatus ICCRemoveProfileToFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809886)]
        GdPictureStatus ICCAddProfileToFile(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sImagePath,
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sProfilePath);

        /// <summary>
        /// The remap table goes in as a SAFEARRAY by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809887)]
        GdPictureStatus SetColorRemap(
                    [In()] [Out()] ref System.Array arRemapTable);
        
        /// <summary>
        /// Each histogram getter fills a SAFEARRAY passed by reference, so the caller must read the
        /// variable after the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809888)]
        GdPictureStatus HistogramGetRed(
                    [In()] [Out()] ref System.Array arHistoR);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809889)]
        GdPictureStatus HistogramGetGreen(
                    [In()] [Out()] ref System.Array arHistoG);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809890)]
        GdPictureStatus HistogramGetBlue(
                    [In()] [Out()] ref System.Array arHistoB);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809891)]
        GdPictureStatus HistogramGetAlpha(
                    [In()] [Out()] ref System.Array arHistoA);

        /// <summary>
        /// Four arrays in alpha, red, green, blue order, all by reference, with alpha first, unlike
        /// the single-channel getters above, which are declared red first.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809892)]
        GdPictureStatus HistogramGetARGB(
                    [In()] [Out()] ref System.Array arHistoA, 
                    [In()] [Out()] ref System.Array arHistoR, 
                    [In()] [Out()] ref System.Array arHistoG, 
                    [In()] [Out()] ref System.Array arHistoB);
        
        /// <summary>
        /// Fills one histogram array for the palette.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809893)]
        GdPictureStatus HistogramGet8Bpp(
                    [In()] [Out()] ref System.Array ArHistoPal);
        
        /// <summary>
        /// A void switch taking a single bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809894)]
        void DisableGdimgplugCodecs(
                    [In()] bool bDisable);
    }
}
