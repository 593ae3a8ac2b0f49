/*
 * Declares the managed view of a dual COM interface for an imaging component, so .NET code can
 * call its native methods either through the vtable, in declaration order after the placeholder
 * gap, or late-bound through each DispId. Every method is marked InternalCall and has no managed
 * body, so all behaviour lives in the component; this interface only sets names, slot order,
 * parameter types, defaults and marshalling. Images, templates, PDF images and fonts travel as int
 * ids: Create* and Add* calls hand them out, later calls take them back, and CloseImage ends an
 * image's life. Many calls take no id and instead work on state the component keeps between calls,
 * such as the native image, the filter zone, an open PDF or multipage TIFF, print settings and the
 * TWAIN session. No method uses PreserveSig, so a failing HRESULT becomes a managed exception,
 * while ordinary component errors arrive as a GdPictureStatus, a bool or a plain value, depending
 * on the method.
 */
namespace GdPicturePro5
{
    using stdole;
    using System;
    using System.Runtime;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// COM looks this interface up by this IID, so it must match the one in the registered type
    /// library. A different GUID makes the cast from the COM object fail with an invalid-cast
    /// error.
    /// </summary>
    [GuidAttribute("FA9C5D3A-B693-4EFE-A4CF-7B5AC8CF25BA")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface _Imaging
    {
        
        /// <summary>
        /// This placeholder holds vtable slots 7 through 488 (482 slots), which come after the 3
        /// IUnknown and 4 IDispatch slots. The runtime assigns each later method its slot by
        /// declaration order. Removing this line, moving it, or reordering any method below shifts
        /// every call onto the wrong native entry point.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        void _VtblGap7_482();
        
        // Methods
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        GdPictureStatus SetTransparencyColor([In()] Colors nColorARGB);
        
        /// <summary>
        /// Callers pass the value straight to the component, and this declaration sets no range for
        /// it. Any limits belong to the native side, and failures come back only through
        /// GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        GdPictureStatus SetTransparency([In()] int nTransparencyValue);
        
        /// <summary>
        /// The name marks this value as a percentage. The sign convention and the clamping are left
        /// to the component, and nothing here checks them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        GdPictureStatus SetBrightness([In()] int nBrightnessPct);
        
        /// <summary>
        /// Same shape as SetBrightness: one int percentage in and a GdPictureStatus back. Its
        /// vtable slot comes from its position: it is the fourth method after the gap, so slot 489
        /// + 3 = 492. Its DispId sits the same three steps above SetTransparencyColor's (1610809347
        /// + 3). Inserting any declaration above it sends this call to a different native method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        GdPictureStatus SetContrast([In()] int nContrastPct);
        
        /// <summary>
        /// The gamma factor is declared as an int, not a float, so only whole numbers reach the
        /// component through this call. Whatever scale the component reads into that int is not
        /// stated by the declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        GdPictureStatus SetGammaCorrection([In()] int nGammaFactor);
        
        /// <summary>
        /// A percentage like brightness and contrast. Each of these Set* adjustments returns its
        /// own GdPictureStatus, so check the status after every call in a chain rather than once at
        /// the end.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        GdPictureStatus SetSaturation([In()] int nSaturationPct);
        
        /// <summary>
        /// The rectangle is given as origin plus size, not two corners. For example, (10, 20, 100,
        /// 50) covers x 10..109 and y 20..69.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        GdPictureStatus CopyRegionToClipboard([In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Parameterless counterpart of CopyRegionToClipboard. No rectangle is passed, so the
        /// component's current image state decides what is copied. Success or failure comes back as
        /// GdPictureStatus, unlike DeleteClipboardData.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        GdPictureStatus CopyToClipboard();
        
        /// <summary>
        /// This method returns nothing, so a caller cannot tell whether it succeeded from the
        /// return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        void DeleteClipboardData();
        
        /// <summary>
        /// The C, M, Y and K getters return a plain int rather than a status. A failure cannot be
        /// told apart from a legitimate value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        int GetColorChannelFlagsC();
        
        /// <summary>
        /// Magenta reader in the same plain-int form as the C getter, with no status beside it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        int GetColorChannelFlagsM();
        
        /// <summary>
        /// Yellow reader. The four channel-flag getters share one int convention, so code that
        /// interprets one result can interpret the others the same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        int GetColorChannelFlagsY();
        
        /// <summary>
        /// Black (K) reader. The interface declares readers for these flags but no setter, so
        /// callers can only observe them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        int GetColorChannelFlagsK();
        
        /// <summary>
        /// All three channel adjustments travel together as signed ints in red, green, blue order.
        /// The Scale*Component methods need one call per channel; this one needs a single call, but
        /// a caller that changes only red must still pass values for green and blue.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        GdPictureStatus AdjustRGB([In()] int nRedAdjust, [In()] int nGreenAdjust, [In()] int nBlueAdjust);
        
        /// <summary>
        /// Both colors are raw 32-bit ARGB ints here, whereas SetTransparencyColor takes the Colors
        /// enum. Opaque pure red is 0xFFFF0000, which as a signed int is -65536.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        GdPictureStatus SwapColor([In()] int nARGBColorSrc, [In()] int nARGBColorDst);
        
        /// <summary>
        /// Takes no arguments and returns GdPictureStatus. Each Keep* and Remove* method is its own
        /// native entry point with its own status to check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        GdPictureStatus KeepRedComponent();
        
        /// <summary>
        /// Green member of the Keep* trio, with the same empty argument list and status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        GdPictureStatus KeepGreenComponent();
        
        /// <summary>
        /// Blue member of the Keep* trio. The trio is declared in red, green, blue order, and their
        /// vtable slots follow that order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        GdPictureStatus KeepBlueComponent();
        
        /// <summary>
        /// First of the Remove* trio, which mirrors Keep* with the same red, green, blue order and
        /// no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        GdPictureStatus RemoveRedComponent();
        
        /// <summary>
        /// Green member of Remove*. Check its returned status as with the other single-channel
        /// calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        GdPictureStatus RemoveGreenComponent();
        
        /// <summary>
        /// Blue member of Remove*. The Scale* group that follows is declared in blue, green, red
        /// order, the reverse of Keep* and Remove*.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        GdPictureStatus RemoveBlueComponent();
        
        /// <summary>
        /// Each channel scale takes a float factor. The three scales are separate calls, so
        /// adjusting all of R, G and B means three passes over the image.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        GdPictureStatus ScaleBlueComponent([In()] float nFactor);
        
        /// <summary>
        /// Green scale. The factor is a single-precision float, so a value such as 1.1 is stored
        /// only approximately before it reaches the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        GdPictureStatus ScaleGreenComponent([In()] float nFactor);
        
        /// <summary>
        /// Red scale, declared last in its group. Named arguments make call sites indifferent to
        /// order, but vtable slots are not: moving this declaration changes which native method
        /// runs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809370)]
        GdPictureStatus ScaleRedComponent([In()] float nFactor);
        
        /// <summary>
        /// Each SwapColors method names the target channel order. RGBtoBGR, for example, exchanges
        /// the red and blue components and leaves green in place.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809371)]
        GdPictureStatus SwapColorsRGBtoBRG();
        
        /// <summary>
        /// Read as a target order, GBR is a rotation rather than a swap. The new first, second and
        /// third channels come from the old green, blue and red, so three calls in a row give back
        /// the original order, and BRG undoes one call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        GdPictureStatus SwapColorsRGBtoGBR();
        
        /// <summary>
        /// RBG exchanges green and blue and keeps red. Like BGR and GRB, it is its own inverse, so
        /// two calls in a row restore the image.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809373)]
        GdPictureStatus SwapColorsRGBtoRBG();
        
        /// <summary>
        /// One of the three pairwise swaps. Applying it twice returns to the starting order, which
        /// is not true of the BRG and GBR rotations.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        GdPictureStatus SwapColorsRGBtoBGR();
        
        /// <summary>
        /// Exchanges red and green and keeps blue. With BRG, GBR, RBG and BGR, it completes the
        /// five non-identity orders of three channels (3! - 1 = 5).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        GdPictureStatus SwapColorsRGBtoGRB();
        
        /// <summary>
        /// Takes no palette argument, unlike ColorPaletteSet, so the target palette comes from the
        /// component itself. The outcome is reported as GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809376)]
        GdPictureStatus ColorPaletteConvertToHalftone();
        
        /// <summary>
        /// The default -16777216 is 0xFF000000, which is opaque black in ARGB (alpha 255, red 0,
        /// green 0, blue 0). A caller that omits the color gets black, not "no transparent color".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        GdPictureStatus ColorPaletteSetTransparentColor([In()] int nColorARGB = -16777216);
        
        /// <summary>
        /// Returns the color as a plain int in the same packed form the setter accepts. Every int
        /// is a possible color, so this value alone cannot show whether a transparent entry exists;
        /// ask ColorPaletteHasTransparentColor first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        int ColorPaletteGetTransparentColor();
        
        /// <summary>
        /// On a COM interface method, bool is marshalled by default as a VARIANT_BOOL. Use this
        /// result to guard a call to ColorPaletteGetTransparentColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809379)]
        bool ColorPaletteHasTransparentColor();
        
        /// <summary>
        /// Both arguments are ref SAFEARRAY / ref int. The callee may replace the array reference,
        /// so after the call read the array and nEntriesCount from the variables passed in, not
        /// from a copy taken beforehand.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809380)]
        GdPictureStatus ColorPaletteGet([In()] [Out()] ref Array nARGBColorsArray, [In()] [Out()] ref int nEntriesCount);
        
        /// <summary>
        /// Returns the ColorPaletteType enum directly as the COM return value, with no separate
        /// status. An unexpected value can only be compared against the enum members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        ColorPaletteType ColorPaletteGetType();
        
        /// <summary>
        /// This count can be used to size the array before ColorPaletteGet, or to check its result.
        /// An image without a palette is expected to report a count that ColorPaletteGetType can
        /// confirm.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        int ColorPaletteGetColorsCount();
        
        /// <summary>
        /// The array goes in by reference even though this is a setter. The marshaller copies it
        /// back out after the call, so the caller's variable may point to a different array
        /// afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        GdPictureStatus ColorPaletteSet([In()] [Out()] ref Array nARGBColorsArray);
        
        /// <summary>
        /// All ref parameters are in/out. Their incoming values are ignored by name (they are
        /// "Return" slots), but they must still be assigned locals because C# requires definite
        /// assignment for ref.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809384)]
        void ColorRGBtoCMY([In()] int nRedValue, [In()] int nGreenValue, [In()] int nBlueValue, [In()] [Out()] ref int nCyanReturn, [In()] [Out()] ref int nMagentaReturn, [In()] [Out()] ref int nYellowReturn);
        
        /// <summary>
        /// Like ColorRGBtoCMY but with a fourth ref result for black. All four outputs are in/out
        /// ints, so each needs an assigned local before the call. The method returns void, so no
        /// status is available.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809385)]
        void ColorRGBtoCMYK([In()] int nRedValue, [In()] int nGreenValue, [In()] int nBlueValue, [In()] [Out()] ref int nCyanReturn, [In()] [Out()] ref int nMagentaReturn, [In()] [Out()] ref int nYellowReturn, [In()] [Out()] ref int nBlackReturn);
        
        /// <summary>
        /// The reverse direction: four int inputs and three ref int outputs. K is a separate input,
        /// so converting a ColorRGBtoCMYK result back means passing all four of its values in the
        /// same order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809386)]
        void ColorCMYKtoRGB([In()] int nCyan, [In()] int nMagenta, [In()] int nYellow, [In()] int nBlack, [In()] [Out()] ref int nRedReturn, [In()] [Out()] ref int nGreenReturn, [In()] [Out()] ref int nBlueReturn);
        
        /// <summary>
        /// Three-channel reverse of ColorRGBtoCMY. Pair CMY results with this method and CMYK
        /// results with ColorCMYKtoRGB, because the two forms use different channel counts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809387)]
        void ColorCMYtoRGB([In()] int nCyan, [In()] int nMagenta, [In()] int nYellow, [In()] [Out()] ref int nRedReturn, [In()] [Out()] ref int nGreenReturn, [In()] [Out()] ref int nBlueReturn);
        
        /// <summary>
        /// This overload takes bytes, so each channel must be 0..255 before the call. The "l"
        /// variant below takes ints for callers whose values are already int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809388)]
        void ColorRGBtoHSL([In()] byte nRedValue, [In()] byte nGreenValue, [In()] byte nBlueValue, [In()] [Out()] ref float nHueReturn, [In()] [Out()] ref float nSaturationReturn, [In()] [Out()] ref float nLightnessReturn);
        
        /// <summary>
        /// Int inputs spare the caller the narrowing casts that the byte overload forces. In
        /// unchecked C# code such a cast silently wraps, so (byte)300 becomes 44; here the int
        /// reaches the component unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ColorRGBtoHSLl([In()] int nRedValue, [In()] int nGreenValue, [In()] int nBlueValue, [In()] [Out()] ref float nHueReturn, [In()] [Out()] ref float nSaturationReturn, [In()] [Out()] ref float nLightnessReturn);
        
        /// <summary>
        /// The RGB results come back as bytes. The l variant returns the same components as ints.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void ColorHSLtoRGB([In()] float nHueValue, [In()] float nSaturationValue, [In()] float nLightnessValue, [In()] [Out()] ref byte nRedReturn, [In()] [Out()] ref byte nGreenReturn, [In()] [Out()] ref byte nBlueReturn);
        
        /// <summary>
        /// The int outputs mirror ColorRGBtoHSLl. The hue, saturation and lightness inputs are
        /// floats in both variants, and their expected ranges are set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void ColorHSLtoRGBl([In()] float nHueValue, [In()] float nSaturationValue, [In()] float nLightnessValue, [In()] [Out()] ref int nRedReturn, [In()] [Out()] ref int nGreenReturn, [In()] [Out()] ref int nBlueReturn);
        
        /// <summary>
        /// The int packs RGB into one value. Which byte holds which channel is decided by the
        /// component, so pair this only with values produced by GetRGB, not with values from argb.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809392)]
        void ColorGetRGBFromRGBValue([In()] int nRGBValue, [In()] [Out()] ref byte nRed, [In()] [Out()] ref byte nGreen, [In()] [Out()] ref byte nBlue);
        
        /// <summary>
        /// Int-output twin of ColorGetRGBFromRGBValue. The three refs must be assigned before the
        /// call, even though only the values written back matter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        void ColorGetRGBFromRGBValuel([In()] int nRGBValue, [In()] [Out()] ref int nRed, [In()] [Out()] ref int nGreen, [In()] [Out()] ref int nBlue);
        
        /// <summary>
        /// The incoming value is a signed int. Opaque colors have the top bit set and are therefore
        /// negative; 0xFF336699 arrives as -13408615.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        void ColorGetARGBFromARGBValue([In()] int nARGBValue, [In()] [Out()] ref byte nAlpha, [In()] [Out()] ref byte nRed, [In()] [Out()] ref byte nGreen, [In()] [Out()] ref byte nBlue);
        
        /// <summary>
        /// Int-output twin of the byte version. Its four results can go straight back into argb,
        /// whose parameters are also ints, with no casts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        void ColorGetARGBFromARGBValuel([In()] int nARGBValue, [In()] [Out()] ref int nAlpha, [In()] [Out()] ref int nRed, [In()] [Out()] ref int nGreen, [In()] [Out()] ref int nBlue);
        
        /// <summary>
        /// This returns the packed ARGB value as a signed int. With alpha 255 the result is
        /// negative, e.g. argb(255,0,0,0) = -16777216, the same value used as the default
        /// transparent color above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        int argb([In()] int nAlpha, [In()] int nRed, [In()] int nGreen, [In()] int nBlue);
        
        /// <summary>
        /// Builds a packed int from three ints with no alpha argument. ColorGetRGBFromRGBValue and
        /// its l variant read this packed form back into channels.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        int GetRGB([In()] int nRed, [In()] int nGreen, [In()] int nBlue);
        
        /// <summary>
        /// The defaults are a confidence of 100 with no lines skipped. nSkipLinesCount lets a
        /// caller ignore that many edge lines before border detection starts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        GdPictureStatus CropWhiteBorders([In()] int nConfidence = 100, [In()] int nSkipLinesCount = 0);
        
        /// <summary>
        /// Same defaults as CropWhiteBorders: confidence 100 and no skipped lines. C# compiles
        /// default values into each call site, so changing a default here affects only callers that
        /// are rebuilt afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        GdPictureStatus CropBlackBorders([In()] int nConfidence = 100, [In()] int nSkipLinesCount = 0);
        
        /// <summary>
        /// Takes no arguments, so the caller chooses neither the border color nor a confidence,
        /// unlike the white and black variants. Use CropBordersEX when a confidence must be given.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        GdPictureStatus CropBorders();
        
        /// <summary>
        /// Only nConfidence is required here. nPixelReference defaults to 1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        GdPictureStatus CropBordersEX([In()] int nConfidence, [In()] int nPixelReference = 1);
        
        /// <summary>
        /// Like the clipboard copy, this takes origin plus size. The resulting image is nWidth by
        /// nHeight when the call succeeds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        GdPictureStatus Crop([In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Each one-sided crop removes nLines from its own edge only. Cropping 10 from the top of a
        /// 100-pixel-high image leaves 90 rows.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        GdPictureStatus CropTop([In()] int nLines);
        
        /// <summary>
        /// Removes rows from the bottom edge only. The height drops by nLines and the width does
        /// not change, as with CropTop.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809404)]
        GdPictureStatus CropBottom([In()] int nLines);
        
        /// <summary>
        /// Works on columns. A 200-pixel-wide image cropped by 15 keeps 185 columns, and its height
        /// stays the same.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        GdPictureStatus CropLeft([In()] int nLines);
        
        /// <summary>
        /// Right-edge counterpart of CropLeft. Trimming 15 from both sides of a 200-wide image
        /// takes two calls and leaves 170 columns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        GdPictureStatus CropRight([In()] int nLines);
        
        /// <summary>
        /// The device context travels as a 32-bit int. The destination rectangle is origin plus
        /// size, and the image is stretched to fit it with the given interpolation (bilinear when
        /// omitted).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        GdPictureStatus DisplayImageOnHDC([In()] int nHDC, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Same as DisplayImageOnHDC but aimed at a window handle, which also travels as a 32-bit
        /// int. It shares the origin-plus-size rectangle and the bilinear default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809408)]
        GdPictureStatus DisplayImageOnHwnd([In()] int nHWND, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Destination and source are both origin plus size. Drawing a 50x50 source region into a
        /// 100x100 destination doubles it on each axis.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        GdPictureStatus DisplayImageRectOnHDC([In()] int nHDC, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nSrcWidth, [In()] int nSrcHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Window-handle twin of DisplayImageRectOnHDC. Eight ints follow the handle, destination
        /// rectangle first and source second. Swapping the two groups still compiles but draws the
        /// wrong part.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        GdPictureStatus DisplayImageRectOnHwnd([In()] int nHWND, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nSrcWidth, [In()] int nSrcHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// The code and the returned checksum are BSTR strings, so leading zeros in numeric codes
        /// survive the round trip.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksumEAN13([In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Takes the code as a BSTR and returns a bool with no status. A false result does not say
        /// which part of the code was rejected.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        bool BarCodeIsValidEAN13([In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Same string-in, string-out shape as BarCodeGetChecksumEAN13. BarCodeDraw25i has its own
        /// bAddCheckSum flag, so a caller need not compute this digit just to draw it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum25i([In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Counterpart for the 39 symbology with the same BSTR shape. BarCodeDraw39 likewise has
        /// its own bAddCheckSum flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum39([In()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// bAddCheckSum defaults to false, so the encoded bars carry exactly sCode unless the
        /// caller opts in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        GdPictureStatus BarCodeDraw25i([In()] [MarshalAs(UnmanagedType.BStr)] string sCode, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nHeight, [In()] bool bAddCheckSum = false, [In()] Colors nColorARGB = Colors.black);
        
        /// <summary>
        /// Same parameter list as BarCodeDraw25i: position, bar height, an optional checksum flag
        /// and a color defaulting to Colors.black. There is no width argument, so the component
        /// sets the drawn width from the code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        GdPictureStatus BarCodeDraw39([In()] [MarshalAs(UnmanagedType.BStr)] string sCode, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nHeight, [In()] bool bAddCheckSum = false, [In()] Colors nColorARGB = Colors.black);
        
        /// <summary>
        /// Has no bAddCheckSum parameter, unlike the 25i and 39 draws. A positional call that
        /// passes a bool right after nHeight therefore fails to compile here, because the next
        /// parameter is a Colors value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        GdPictureStatus BarCodeDraw128([In()] [MarshalAs(UnmanagedType.BStr)] string sCode, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nHeight, [In()] Colors nColorARGB = Colors.black);
        
        /// <summary>
        /// nFontSize defaults to 0, a value the caller gets without asking for any text size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        GdPictureStatus BarCodeDrawEAN13([In()] [MarshalAs(UnmanagedType.BStr)] string sCode, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nHeight, [In()] int nFontSize = 0, [In()] Colors nColorARGB = Colors.black);
        
        /// <summary>
        /// nImageID names a separate image previously created through one of the Create* methods.
        /// The native image is the drawing target.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809419)]
        GdPictureStatus DrawImage([In()] int nImageID, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// nTransparency is an int whose scale this declaration does not fix. It is the second
        /// parameter, ahead of the destination rectangle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        GdPictureStatus DrawImageTransparency([In()] int nImageID, [In()] int nTransparency, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Takes a Colors value as its second argument where DrawImageTransparency takes an int.
        /// The destination rectangle and the interpolation default are otherwise the same.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        GdPictureStatus DrawImageTransparencyColor([In()] int nImageID, [In()] Colors nTransparentColor, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// arPoints is a SAFEARRAY passed by reference and may be replaced on return. Its element
        /// layout is set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        GdPictureStatus DrawImageClipped([In()] int nImageID, [In()] [Out()] ref Array arPoints);
        
        /// <summary>
        /// Draws part of image nImageID, destination rectangle first and source rectangle second,
        /// both origin plus size. A 40x30 source drawn into an 80x60 destination is scaled by 2 on
        /// each axis.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        GdPictureStatus DrawImageRect([In()] int nImageID, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nSrcWidth, [In()] int nSrcHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Three destination points are given, not four. The fourth corner of the skewed
        /// parallelogram follows from them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809424)]
        GdPictureStatus DrawImageSkewing([In()] int nImageID, [In()] int nDstLeft1, [In()] int nDstTop1, [In()] int nDstLeft2, [In()] int nDstTop2, [In()] int nDstLeft3, [In()] int nDstTop3, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The angles are floats, while the bounding rectangle and pen width are ints. The default
        /// color is black and antialiasing is off.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809425)]
        GdPictureStatus DrawArc([In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] float nStartAngle, [In()] float nSweepAngle, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The four points are the start, two control points and the end, in that order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809426)]
        GdPictureStatus DrawBezier([In()] int nLeft1, [In()] int nTop1, [In()] int nLeft2, [In()] int nTop2, [In()] int nLeft3, [In()] int nTop3, [In()] int nLeft4, [In()] int nTop4, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Here the color comes before the pen width and has no default, so the circle calls differ
        /// from DrawLine's argument order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809427)]
        GdPictureStatus DrawCircle([In()] int nDstLeft, [In()] int nDstTop, [In()] int nDiameter, [In()] Colors nColorARGB, [In()] int nPenWidth = 1, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The points array is by reference, like DrawImageClipped, and can come back as a
        /// different array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809428)]
        GdPictureStatus DrawCurves([In()] [Out()] ref Array arPoints, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The color has no default and comes before nPenWidth (default 1), as in DrawCircle.
        /// Unlike the circle, it takes separate width and height.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809429)]
        GdPictureStatus DrawEllipse([In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] Colors nColorARGB, [In()] int nPenWidth = 1, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The filled form takes no pen width at all, so its argument list ends with the required
        /// color and the antialias flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        GdPictureStatus DrawFillCircle([In()] int nDstLeft, [In()] int nDstTop, [In()] int nDiameter, [In()] Colors nColorARGB, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Filled ellipse: origin-plus-size rectangle, a required color, antialiasing off by
        /// default, and no pen width.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809431)]
        GdPictureStatus DrawFillEllipse([In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] Colors nColorARGB, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Unlike the filled circle and ellipse, the color here is optional and defaults to
        /// Colors.black. So DrawFillRectangle(0, 0, 10, 10) compiles, while DrawFillCircle(0, 0,
        /// 10) does not.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809432)]
        GdPictureStatus DrawFillRectangle([In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// nEndColor is passed by reference even though it is input only. Callers therefore need a
        /// Colors variable, not a literal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        GdPictureStatus DrawGradientCurves([In()] [Out()] ref Array arPoints, [In()] int nPenWidth, [In()] Colors nStartColor, [In()] [Out()] ref Colors nEndColor, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Both colors are plain Colors values here, whereas DrawGradientCurves passes its end
        /// color by reference. Neither color has a default; only bAntiAlias does.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        GdPictureStatus DrawGradientLine([In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nPenWidth, [In()] Colors nStartColor, [In()] Colors nEndColor, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The grid is drawn inside the given rectangle at the given horizontal and vertical step.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809435)]
        GdPictureStatus DrawGrid([In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] int nHorizontalStep, [In()] int nVerticalStep, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black);
        
        /// <summary>
        /// The line is given by two points, not origin plus size. A required pen width comes before
        /// the optional color and antialias flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809436)]
        GdPictureStatus DrawLine([In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Same argument list as DrawLine. The second point is the destination end of the line.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809437)]
        GdPictureStatus DrawLineArrow([In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Outline rectangle: origin plus size, then a required pen width, then an optional color
        /// and antialias flag. DrawFillRectangle has no pen width.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809438)]
        GdPictureStatus DrawRectangle([In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The rotation angle comes first, ahead of the rectangle, in both rotated-rectangle calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        GdPictureStatus DrawRotatedFillRectangle([In()] float nAngle, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Outline form of DrawRotatedFillRectangle, with a pen width added after the height. The
        /// angle is a float while the rectangle stays in ints.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809440)]
        GdPictureStatus DrawRotatedRectangle([In()] float nAngle, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight, [In()] int nPenWidth, [In()] Colors nColorARGB = Colors.black, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// nHotX/nHotY place the bright spot inside the ellipse, and nFocusScale scales the region
        /// of full start color.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809441)]
        GdPictureStatus DrawSpotLight([In()] int nDstLeft, [In()] int nDstTop, [In()] int nRadiusX, [In()] int nRadiusY, [In()] int nHotX, [In()] int nHotY, [In()] float nFocusScale, [In()] Colors nStartColor, [In()] Colors nEndColor);
        
        /// <summary>
        /// The texture is read from sTextureFilePath at call time.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809442)]
        GdPictureStatus DrawTexturedLine([In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nPenWidth, [In()] [MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The font name is a BSTR defaulting to "Arial". Style, color and antialiasing also have
        /// defaults, so only the angle, text, position and size are required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809443)]
        GdPictureStatus DrawRotatedText([In()] float nAngle, [In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] Colors nColorARGB = Colors.black, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// DrawRotatedText plus a background color, placed after the font name and defaulting to
        /// Colors.White. Because it comes before bAntiAlias, a positional call that turns on
        /// antialiasing must also pass the back color.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809444)]
        GdPictureStatus DrawRotatedTextBackColor([In()] float nAngle, [In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] Colors nColorARGB = Colors.black, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] Colors nBackColor = Colors.White, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// Unrotated form of DrawRotatedText with the same defaults. The color parameter is named
        /// nTextARGBColor here rather than nColorARGB, which matters only at call sites that use
        /// named arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809445)]
        GdPictureStatus DrawText([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] Colors nTextARGBColor = Colors.black, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The height is measured, not drawn, and the font arguments come in a different order from
        /// DrawText (name before size). Keep them in step when measuring text for layout.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809446)]
        float GetTextHeight([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [In()] int nFontSize, [In()] FontStyle nFontStyle);
        
        /// <summary>
        /// Same argument order as GetTextHeight. The float result lets widths of several text
        /// pieces be added up before rounding to a pixel position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809447)]
        float GetTextWidth([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [In()] int nFontSize, [In()] FontStyle nFontStyle);
        
        /// <summary>
        /// Unrotated form of DrawRotatedTextBackColor. White is the default back color, and it sits
        /// before bAntiAlias in the same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809448)]
        GdPictureStatus DrawTextBackColor([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] Colors nTextARGBColor = Colors.black, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] Colors nBackColor = Colors.White, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// nAlignment defaults to 1. bDrawTextBox defaults to false, so the box outline is drawn
        /// only on request.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809449)]
        GdPictureStatus DrawTextBox([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nLeft, [In()] int nTop, [In()] int nWidth, [In()] int nHeight, [In()] int nFontSize, [In()] int nAlignment = 1, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] Colors nTextARGBColor = Colors.black, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] bool bDrawTextBox = false, [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The two gradient colors are required and come before the font size, so the argument
        /// order differs from DrawText, where the size follows the position directly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809450)]
        GdPictureStatus DrawTextGradient([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] Colors nStartColor, [In()] Colors nEndColor, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The texture path sits between the position and the font size. There is no color argument
        /// at all.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809451)]
        GdPictureStatus DrawTextTexture([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] [MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// The texture is taken from another loaded image by id rather than from a file, unlike
        /// DrawTextTexture.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809452)]
        GdPictureStatus DrawTextTextureFromGdPictureImage([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nImageID, [In()] int nFontSize, [In()] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In()] [MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In()] bool bAntiAlias = false);
        
        /// <summary>
        /// These two methods set where later filters apply: either the whole image or the given
        /// zone. They return nothing, so a bad zone is not reported here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809453)]
        void FiltersToImage();
        
        /// <summary>
        /// The zone is origin plus size. It stays in force for later filter calls until
        /// FiltersToImage or another FiltersToZone replaces it, so reset it when the zoned work is
        /// done.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809454)]
        void FiltersToZone([In()] int nLeft, [In()] int nTop, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// This returns an int handle to the created matrix, built from the nine values in the
        /// order given. Pass that handle to MatrixFilter3x3x.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        int MatrixCreate3x3x([In()] int n1PixelValue, [In()] int n2PixelValue, [In()] int n3PixelValue, [In()] int n4PixelValue, [In()] int n5PixelValue, [In()] int n6PixelValue, [In()] int n7PixelValue, [In()] int n8PixelValue, [In()] int n9PixelValue);
        
        /// <summary>
        /// Both arguments are matrix handles from MatrixCreate3x3x, not raw values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809456)]
        GdPictureStatus MatrixFilter3x3x([In()] int nMatrix3x3xIN, [In()] int nMatrix3x3xOUT);
        
        /// <summary>
        /// Parameterless Fx* methods share one shape: they work on the target chosen by
        /// FiltersToImage or FiltersToZone and return GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809457)]
        GdPictureStatus FxParasite();
        
        /// <summary>
        /// No arguments. It is declared separately from FxDilate, so the two reach distinct native
        /// entry points.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809458)]
        GdPictureStatus FxDilate8();
        
        /// <summary>
        /// Takes one float factor. FxSwirl below has the identical signature, so mixing up the two
        /// names at a call site compiles without warning.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809459)]
        GdPictureStatus FxTwirl([In()] float nFactor);
        
        /// <summary>
        /// Same single float factor as FxTwirl. The declaration puts no constraint on the range of
        /// nFactor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809460)]
        GdPictureStatus FxSwirl([In()] float nFactor);
        
        /// <summary>
        /// No arguments, and a status result like the other parameterless Fx calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809461)]
        GdPictureStatus FxMirrorRounded();
        
        /// <summary>
        /// FxhWaves and FxvWaves take the same wave width and height. Only the direction differs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        GdPictureStatus FxhWaves([In()] int nWidthWave, [In()] int nHeightWave);
        
        /// <summary>
        /// Declared right after FxhWaves. Reordering the pair would silently swap which native
        /// effect each name runs, since both have the same signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        GdPictureStatus FxvWaves([In()] int nWidthWave, [In()] int nHeightWave);
        
        /// <summary>
        /// Parameterless, so no strength can be passed through this declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809464)]
        GdPictureStatus FxBlur();
        
        /// <summary>
        /// No arguments and a status result. Like every Fx call, it can be limited to a zone set
        /// with FiltersToZone.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809465)]
        GdPictureStatus FxScanLine();
        
        /// <summary>
        /// No arguments. FxColorize is the call that takes an explicit hue, saturation and
        /// luminosity.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809466)]
        GdPictureStatus FxSepia();
        
        /// <summary>
        /// The defaults are hue 0, saturation 50 and luminosity 100.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809467)]
        GdPictureStatus FxColorize([In()] float nHue = 0, [In()] float nSaturation = 50, [In()] float nLuminosity = 100);
        
        /// <summary>
        /// Declared apart from FxDilate8, so it is a separate native entry with the same empty
        /// argument list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809468)]
        GdPictureStatus FxDilate();
        
        /// <summary>
        /// No arguments, unlike SetContrast, which takes a percentage. The stretch amount is left
        /// to the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809469)]
        GdPictureStatus FxStretchContrast();
        
        /// <summary>
        /// No arguments and a status result. The HistogramGet* calls can show the distribution
        /// before and after.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809470)]
        GdPictureStatus FxEqualizeIntensity();
        
        /// <summary>
        /// No arguments and a status result. The pixel format is not a parameter, so the call works
        /// on whatever format the image already has.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809471)]
        GdPictureStatus FxNegative();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        GdPictureStatus FxFire();
        
        /// <summary>
        /// Takes no region. To limit it to part of the image, set a zone with FiltersToZone first
        /// and call FiltersToImage afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        GdPictureStatus FxRedEyesCorrection();
        
        /// <summary>
        /// The int strength is the only argument and has no default. ConvertBitonalToGrayScale has
        /// a parameter of the same name that defaults to 100.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        GdPictureStatus FxSoften([In()] int nSoftenValue);
        
        /// <summary>
        /// No-argument form. FxEmbossColor adds one int color to the same effect name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809475)]
        GdPictureStatus FxEmboss();
        
        /// <summary>
        /// The color is a raw int, not a Colors enum, so a Colors value needs an explicit cast
        /// before it can be passed here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809476)]
        GdPictureStatus FxEmbossColor([In()] int nRGBColor);
        
        /// <summary>
        /// No arguments. FxEmbossMoreColor is its color-taking form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809477)]
        GdPictureStatus FxEmbossMore();
        
        /// <summary>
        /// Same single int nRGBColor parameter as FxEmbossColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809478)]
        GdPictureStatus FxEmbossMoreColor([In()] int nRGBColor);
        
        /// <summary>
        /// No arguments. It pairs with FxEngraveColor the way FxEmboss pairs with FxEmbossColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809479)]
        GdPictureStatus FxEngrave();
        
        /// <summary>
        /// Takes the same int color form as the emboss color variants.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809480)]
        GdPictureStatus FxEngraveColor([In()] int nRGBColor);
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809481)]
        GdPictureStatus FxEngraveMore();
        
        /// <summary>
        /// Last of the four emboss and engrave color variants, each of which takes one int
        /// nRGBColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        GdPictureStatus FxEngraveMoreColor([In()] int nRGBColor);
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        GdPictureStatus FxEdgeEnhance();
        
        /// <summary>
        /// No arguments. It is declared separately from FxContour, so the two reach different
        /// native entries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809484)]
        GdPictureStatus FxConnectedContour();
        
        /// <summary>
        /// No amount parameter, so the component sets the noise level.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809485)]
        GdPictureStatus FxAddNoise();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809486)]
        GdPictureStatus FxContour();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809487)]
        GdPictureStatus FxRelief();
        
        /// <summary>
        /// No arguments. Its vtable slot sits between FxRelief and FxSharpen, so it stays bound
        /// only while that order is kept.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809488)]
        GdPictureStatus FxErode();
        
        /// <summary>
        /// No arguments. FxSharpenMore is a separate native entry with the same shape.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809489)]
        GdPictureStatus FxSharpen();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809490)]
        GdPictureStatus FxSharpenMore();
        
        /// <summary>
        /// No arguments: no seed or amount can be passed through this declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        GdPictureStatus FxDiffuse();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        GdPictureStatus FxDiffuseMore();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        GdPictureStatus FxSmooth();
        
        /// <summary>
        /// No arguments and a status result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        GdPictureStatus FxAqua();
        
        /// <summary>
        /// No block-size argument is declared, so the component chooses the cell size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        GdPictureStatus FxPixelize();
        
        /// <summary>
        /// Declared as a filter that returns status. Whether it also changes the pixel format is
        /// not visible here, so check GetPixelFormat afterwards when the format matters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        GdPictureStatus FxGrayscale();
        
        /// <summary>
        /// nMode is a short defaulting to 1, unlike FxBlackNWhiteT, which takes an explicit int
        /// threshold.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809497)]
        GdPictureStatus FxBlackNWhite([In()] short nMode = 1);
        
        /// <summary>
        /// Takes a required int threshold with no default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809498)]
        GdPictureStatus FxBlackNWhiteT([In()] int nTreshold);
        
        /// <summary>
        /// Font measurement and drawing sizes are read in the unit set here. Changing it between
        /// GetTextWidth and DrawText changes what the same size number means.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809499)]
        void FontSetUnit([In()] UnitMode nUnitMode);
        
        /// <summary>
        /// Returns the unit as the UnitMode enum. Read it before calling FontSetUnit if the old
        /// unit must be restored later.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809500)]
        UnitMode FontGetUnit();
        
        /// <summary>
        /// Int count that bounds the index passed to FontGetName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809501)]
        int FontGetCount();
        
        /// <summary>
        /// Font indexes run up to FontGetCount. The range bounds are set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FontGetName([In()] int nFontNo);
        
        /// <summary>
        /// Checks a font name and FontStyle pair. Pass a name as returned by FontGetName, and check
        /// before drawing text with a non-regular style.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809503)]
        bool FontIsStyleAvailable([In()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [In()] FontStyle nFontStyle);
        
        /// <summary>
        /// Pixel width as a plain int, taking no image id and returning no status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809504)]
        int GetWidth();
        
        /// <summary>
        /// Pixel height as a plain int. There is no status, so a failed read cannot be told apart
        /// from a real height by this call alone.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809505)]
        int GetHeight();
        
        /// <summary>
        /// Both millimetre sizes are floats derived from the pixel size and the stored resolution.
        /// Changing the resolution with the setters below changes these results without touching
        /// the pixels.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809506)]
        float GetHeightMM();
        
        /// <summary>
        /// Float width in millimetres. It depends on resolution in the same way as GetHeightMM.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float GetWidthMM();
        
        /// <summary>
        /// Returns a BSTR naming the format. No enum for the image format is offered here, so
        /// compare it as a string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageFormat();
        
        /// <summary>
        /// Text form of the pixel format. Prefer GetPixelFormat when comparing in code, since the
        /// enum avoids string matching.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809509)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPixelFormatString();
        
        /// <summary>
        /// The PixelFormats enum and GetPixelFormatString describe the same format. GetPixelDepth
        /// gives its bits per pixel.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809510)]
        PixelFormats GetPixelFormat();
        
        /// <summary>
        /// Bits per pixel as an int. For example, 24 means 3 bytes per pixel and 32 means 4.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809511)]
        int GetPixelDepth();
        
        /// <summary>
        /// A true result marks the case where the ColorPalette* calls have a palette to work on.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809512)]
        bool IsPixelFormatIndexed();
        
        /// <summary>
        /// Bool check for an alpha channel. ConvertTo32BppARGB and ConvertTo64BppARGB are the
        /// converters whose names include alpha.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809513)]
        bool IsPixelFormatHasAlpha();
        
        /// <summary>
        /// Float resolution along x. Together with GetWidth, it gives GetWidthMM.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809514)]
        float GetHorizontalResolution();
        
        /// <summary>
        /// Float resolution along y, read separately because the two axes can hold different
        /// values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809515)]
        float GetVerticalResolution();
        
        /// <summary>
        /// These setters only change the stored resolution. GetWidth/GetHeight stay the same.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809516)]
        GdPictureStatus SetHorizontalResolution([In()] float nHorizontalresolution);
        
        /// <summary>
        /// Each axis is set by its own call, so setting only the vertical resolution leaves the
        /// horizontal one as it was.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809517)]
        GdPictureStatus SetVerticalResolution([In()] float nVerticalresolution);
        
        /// <summary>
        /// Int frame count. GifSelectFrame takes a frame number within this count, and its base (0
        /// or 1) is set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809518)]
        int GifGetFrameCount();
        
        /// <summary>
        /// Int loop count stored with the animation. The declaration does not say which value
        /// stands for endless looping.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809519)]
        int GifGetLoopCount();
        
        /// <summary>
        /// Frame delays come back in an array passed by reference. Size or inspect it after the
        /// call, not before.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809520)]
        GdPictureStatus GifGetFrameDelay([In()] [Out()] ref Array arFrameDelay);
        
        /// <summary>
        /// Selecting a frame makes it the current image, so every later edit or save acts on that
        /// frame.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        GdPictureStatus GifSelectFrame([In()] int nFrame);
        
        /// <summary>
        /// The default is opaque black (0xFF000000), the same as ColorPaletteSetTransparentColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        GdPictureStatus GifSetTransparency([In()] int nColorARGB = -16777216);
        
        /// <summary>
        /// This returns an int rather than a status. It draws on the given device context.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809523)]
        int GifDisplayAnimatedGif([In()] int nHDC, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Each CreateClonedImage variant returns a new image id. The new image needs its own
        /// CloseImage, separate from the source's.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809524)]
        int CreateClonedImage([In()] int nImageID);
        
        /// <summary>
        /// Same input and int result as CreateClonedImage; only the native entry differs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        int CreateClonedImageI([In()] int nImageID);
        
        /// <summary>
        /// Clone whose name targets ARGB. Calling IsPixelFormatHasAlpha with the new id made native
        /// shows whether alpha came through.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809526)]
        int CreateClonedImageARGB([In()] int nImageID);
        
        /// <summary>
        /// The area is origin plus size within the source image.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        int CreateClonedImageArea([In()] int nImageID, [In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// The bytes go in by reference as a SAFEARRAY. The ICM variant also applies colour
        /// management on load.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809528)]
        int CreateImageFromByteArray([In()] [Out()] ref Array arBytes);
        
        /// <summary>
        /// ICM counterpart of CreateImageFromByteArray, with the same by-reference SAFEARRAY of
        /// bytes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809529)]
        int CreateImageFromByteArrayICM([In()] [Out()] ref Array arBytes);
        
        /// <summary>
        /// No arguments, and it returns an id like the other Create* calls. It pairs with
        /// CopyToClipboard and CopyRegionToClipboard, which put image data on the clipboard.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        int CreateImageFromClipboard();
        
        /// <summary>
        /// Each Create* function returns an int image id. The id is what later calls (DrawImage,
        /// SetNativeImage, CloseImage) take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809531)]
        int CreateImageFromDIB([In()] int nDib);
        
        /// <summary>
        /// The GDI+ image pointer is passed as a 32-bit int. GetGdiplusImage returns a value of the
        /// same int kind.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809532)]
        int CreateImageFromGdiPlusImage([In()] int nGdiPlusImage);
        
        /// <summary>
        /// The path goes in as a BSTR. The returned int id is what CloseImage must receive later.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809533)]
        int CreateImageFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Same as CreateImageFromFile, but through the ICM path like the other ICM variants.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809534)]
        int CreateImageFromFileICM([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The bitmap handle arrives as a 32-bit int. GetHBitmap returns handles of the same int
        /// type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809535)]
        int CreateImageFromHBitmap([In()] int hBitmap);
        
        /// <summary>
        /// The icon handle arrives as an int. GetHICON goes the other way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809536)]
        int CreateImageFromHICON([In()] int hicon);
        
        /// <summary>
        /// hwnd defaults to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809537)]
        int CreateImageFromHwnd([In()] int hwnd = 0);
        
        /// <summary>
        /// The picture is marshalled as a VARIANT (UnmanagedType.Struct) rather than as an
        /// interface, so it is declared as object. A StdPicture from GetPicture can be passed in as
        /// that object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        int CreateImageFromPicture([In()] [MarshalAs(UnmanagedType.Struct)] object oPicture);
        
        /// <summary>
        /// Takes any COM object, marshalled as IUnknown. SaveAsStream uses the same IUnknown
        /// marshalling, but by reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809539)]
        int CreateImageFromStream([In()] [MarshalAs(UnmanagedType.IUnknown)] object oStream);
        
        /// <summary>
        /// ICM variant with the same IUnknown stream argument and int id result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809540)]
        int CreateImageFromStreamICM([In()] [MarshalAs(UnmanagedType.IUnknown)] object oStream);
        
        /// <summary>
        /// The image data arrives as one BSTR. SaveAsString is the call that gives image data as a
        /// string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809541)]
        int CreateImageFromString([In()] [MarshalAs(UnmanagedType.BStr)] string sImageString);
        
        /// <summary>
        /// ICM variant of CreateImageFromString, with the same single BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809542)]
        int CreateImageFromStringICM([In()] [MarshalAs(UnmanagedType.BStr)] string sImageString);
        
        /// <summary>
        /// The login and password default to empty BSTRs, and the port defaults to 21, the standard
        /// FTP control port.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809543)]
        int CreateImageFromFTP([In()] [MarshalAs(UnmanagedType.BStr)] string sHost, [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, [In()] [MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In()] int nFTPPort = 21);
        
        /// <summary>
        /// sHost and sPath are separate arguments, not one URL. The port defaults to 80, the
        /// standard HTTP port.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809544)]
        int CreateImageFromURL([In()] [MarshalAs(UnmanagedType.BStr)] string sHost, [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, [In()] int nHTTPPort = 80);
        
        /// <summary>
        /// nPixelFormat is a short bit depth defaulting to 32, and the background defaults to
        /// black.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809545)]
        int CreateNewImage([In()] int nWidth, [In()] int nHeight, [In()] short nPixelFormat = 32, [In()] Colors nBackColor = Colors.black);
        
        /// <summary>
        /// This chooses which loaded image every parameterless method (filters, Draw*, Save*, Get*)
        /// works on. Calls made before it act on whatever image was native.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void SetNativeImage([In()] int nImageID);
        
        /// <summary>
        /// Returns a template id built from an image file path. Templates, not images, are what
        /// ADRDeleteTemplate releases.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809547)]
        int ADRCreateTemplateFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// ICM variant with the same BSTR path and template-id result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809548)]
        int ADRCreateTemplateFromFileICM([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Templates are kept by the component under their own ids, separate from image ids.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809549)]
        int ADRCreateTemplateFromGdPictureImage([In()] int nImageID);
        
        /// <summary>
        /// Adds an image id to an existing template id. The two ids come from different Create
        /// calls and are not interchangeable, but both are ints, so swapping them still compiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809550)]
        GdPictureStatus ADRAddImageToTemplate([In()] int nTemplateID, [In()] int nImageID);
        
        /// <summary>
        /// Deleting a template returns bool, not GdPictureStatus, as do the tag and config calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809551)]
        bool ADRDeleteTemplate([In()] int nTemplateID);
        
        /// <summary>
        /// Attaches a BSTR tag to a template, which ADRGetTemplateTag reads back. The bool result
        /// is the only success signal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809552)]
        bool ADRSetTemplateTag([In()] int nTemplateID, [In()] [MarshalAs(UnmanagedType.BStr)] string sTemplateTag);
        
        /// <summary>
        /// Loads template state from a config file path. Pairs with ADRSaveTemplateConfig on the
        /// same path, and the bool result is the only success signal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809553)]
        bool ADRLoadTemplateConfig([In()] [MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        
        /// <summary>
        /// Writes template state to the given path and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        bool ADRSaveTemplateConfig([In()] [MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        
        /// <summary>
        /// Returns, as a BSTR, the tag stored for that template id by ADRSetTemplateTag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ADRGetTemplateTag([In()] int nTemplateID);
        
        /// <summary>
        /// Template count. Positions passed to ADRGetTemplateID run within it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        int ADRGetTemplateCount();
        
        /// <summary>
        /// Maps a position (nTemplateNo) to a template id. Position and id are different ints: loop
        /// over positions, then pass the returned id to the other ADR calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        int ADRGetTemplateID([In()] int nTemplateNo);
        
        /// <summary>
        /// This returns the id of the closest template. ADRGetLastRelevance then reports the score
        /// of that match as a double.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
        int ADRGetCloserTemplateForGdPictureImage([In()] int nImageID);
        
        /// <summary>
        /// Same lookup as the image-id variant but from a file path, with ADRGetLastRelevance
        /// reporting the score afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        int ADRGetCloserTemplateForFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Unlike ADRGetCloserTemplateForFile, this declares the path as an int. Leave the
        /// declaration as it stands, because it must match the type library's slot signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809560)]
        int ADRGetCloserTemplateForFileICM([In()] int sFilePath);
        
        /// <summary>
        /// Double score of the most recent closer-template lookup. Read it right after that call,
        /// before another lookup replaces it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809561)]
        double ADRGetLastRelevance();
        
        /// <summary>
        /// Opens a file as a multipage image and returns its id. TiffGetPageCount, TiffSelectPage
        /// and the page edits take that id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809562)]
        int TiffCreateMultiPageFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// ICM variant with the same path argument and id result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809563)]
        int TiffCreateMultiPageFromFileICM([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This returns a new multipage image id. Pages are then added to that id with the
        /// Append/Insert calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        int TiffCreateMultiPageFromGdPictureImage([In()] int nImageID);
        
        /// <summary>
        /// Bool check on an image id. Use it before applying the Tiff* page calls to an id of
        /// unknown origin.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809565)]
        bool TiffIsMultiPage([In()] int nImageID);
        
        /// <summary>
        /// Adds the image at sFilePath as a new page of nImageID, with both the target id and the
        /// path required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809566)]
        GdPictureStatus TiffAppendPageFromFile([In()] int nImageID, [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Takes two image ids: nImageID is the multipage target and nAddImageID the page source.
        /// Both are ints, so swapping them compiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        GdPictureStatus TiffAppendPageFromGdPictureImage([In()] int nImageID, [In()] int nAddImageID);
        
        /// <summary>
        /// nPosition names the page the new page is inserted at. Its base, 0 or 1, is set by the
        /// component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809568)]
        GdPictureStatus TiffInsertPageFromFile([In()] int nImageID, [In()] int nPosition, [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Same position rule as TiffInsertPageFromFile, with the page taken from image
        /// nAddImageID.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        GdPictureStatus TiffInsertPageFromGdPictureImage([In()] int nImageID, [In()] int nPosition, [In()] int nAddImageID);
        
        /// <summary>
        /// Exchanges two pages by number within nImageID. Swapping pages 2 and 5 twice restores the
        /// original order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809570)]
        GdPictureStatus TiffSwapPages([In()] int nImageID, [In()] int nPage1, [In()] int nPage2);
        
        /// <summary>
        /// Removes page nPage. If later pages are renumbered, deleting several pages from the
        /// highest number down keeps the remaining numbers valid.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        GdPictureStatus TiffDeletePage([In()] int nImageID, [In()] int nPage);
        
        /// <summary>
        /// Compression defaults to LZW, like every other TIFF save here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809572)]
        GdPictureStatus TiffSaveMultiPageToFile([In()] int nImageID, [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] TifCompression nModeCompression = TifCompression.CompressionLZW);
        
        /// <summary>
        /// Int page count for nImageID. It bounds the page numbers passed to the select, swap,
        /// insert and delete calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809573)]
        int TiffGetPageCount([In()] int nImageID);
        
        /// <summary>
        /// Chooses which page of nImageID later calls work on, much as GifSelectFrame does for GIF
        /// frames.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809574)]
        GdPictureStatus TiffSelectPage([In()] int nImageID, [In()] int nPage);
        
        /// <summary>
        /// This opens a multipage file on disk. Pages are added with TiffAddToNativeMultiPage and
        /// finished with TiffCloseNativeMultiPage, and the file is not complete until the close.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809575)]
        GdPictureStatus TiffSaveAsNativeMultiPage([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] TifCompression nModeCompression = TifCompression.CompressionLZW);
        
        /// <summary>
        /// Takes no path or id, so it can only address the one native multipage file opened by
        /// TiffSaveAsNativeMultiPage.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809576)]
        GdPictureStatus TiffCloseNativeMultiPage();
        
        /// <summary>
        /// Adds image nImageID as the next page of the open native multipage file. The compression
        /// was chosen when that file was opened.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809577)]
        GdPictureStatus TiffAddToNativeMultiPage([In()] int nImageID);
        
        /// <summary>
        /// Two source paths and then a destination path, all BSTRs. No image ids are involved, so
        /// nothing needs to be loaded or closed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809578)]
        GdPictureStatus TiffMerge2Files([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath1, [In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath2, [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, [In()] TifCompression nModeCompression = TifCompression.CompressionLZW);
        
        /// <summary>
        /// The file list is a SAFEARRAY of paths passed by reference. TiffMergeFileList takes the
        /// same list as a single string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809579)]
        GdPictureStatus TiffMergeFiles([In()] [Out()] ref Array sFilesPath, [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, [In()] TifCompression nModeCompression = TifCompression.CompressionLZW);
        
        /// <summary>
        /// This returns a font id for PdfDrawText, PdfDrawTextAlign and PdfGetTextWidth. Fonts must
        /// be added before they can be referenced.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809580)]
        int PdfAddFont([In()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [In()] bool bBold = false, [In()] bool bItalic = false);
        
        /// <summary>
        /// This returns a PDF image number, which is separate from GdPicture image ids. It is the
        /// number PdfDrawImage and PdfGetImage* take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809581)]
        int PdfAddImageFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string sImagePath);
        
        /// <summary>
        /// Registers a loaded image id as a PDF image and returns a PDF image number for
        /// PdfDrawImage.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809582)]
        int PdfAddImageFromGdPictureImage([In()] int nImageID);
        
        /// <summary>
        /// The PDF drawing calls take colors as RGB ints defaulting to 0 and coordinates as floats
        /// in the units set by PdfSetMeasurementUnits. The arc defaults to a full circle, 0 to 360
        /// degrees, with a ratio of 1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809583)]
        void PdfDrawArc([In()] float nDstLeft, [In()] float nDstTop, [In()] float nRay, [In()] float nBorderWidth, [In()] int nStartAngle = 0, [In()] int nEndAngle = 360, [In()] float nRatio = 1, [In()] bool bPie = false, [In()] int nRGBColor = 0);
        
        /// <summary>
        /// Takes a PDF image number, not an image id, with a float position and size in the current
        /// measurement unit. Passing PdfGetImageWidth and PdfGetImageHeight, or both halved, keeps
        /// the aspect ratio.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809584)]
        void PdfDrawImage([In()] int nPdfImageNo, [In()] float nDstLeft, [In()] float nDstTop, [In()] float nWidth, [In()] float nHeight);
        
        /// <summary>
        /// Float height of a PDF image number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        float PdfGetImageHeight([In()] int nPdfImageNo);
        
        /// <summary>
        /// Float width of a PDF image number. Dividing it by the height gives the ratio needed to
        /// fit the image into a box.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809586)]
        float PdfGetImageWidth([In()] int nPdfImageNo);
        
        /// <summary>
        /// nRay defaults to 0, which gives square corners.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809587)]
        void PdfDrawFillRectangle([In()] float nDstLeft, [In()] float nDstTop, [In()] float nWidth, [In()] float nHeight, [In()] float nBorderWidth, [In()] int nRGBColor = 0, [In()] float nRay = 0);
        
        /// <summary>
        /// Circle outline from a position and nRay. Unlike PdfDrawArc, it has no angle or ratio
        /// arguments, and the border width is required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809588)]
        void PdfDrawCircle([In()] float nDstLeft, [In()] float nDstTop, [In()] float nRay, [In()] float nBorderWidth, [In()] int nRGBColor = 0);
        
        /// <summary>
        /// Same arguments as PdfDrawCircle; nBorderWidth is required for the filled form too.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809589)]
        void PdfDrawFillCircle([In()] float nDstLeft, [In()] float nDstTop, [In()] float nRay, [In()] float nBorderWidth, [In()] int nRGBColor = 0);
        
        /// <summary>
        /// Three points as float pairs, then the border width and an RGB int defaulting to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809590)]
        void PdfDrawCurve([In()] float nDstLeft1, [In()] float nDstTop1, [In()] float nDstLeft2, [In()] float nDstTop2, [In()] float nDstLeft3, [In()] float nDstTop3, [In()] float nBorderWidth, [In()] int nRGBColor = 0);
        
        /// <summary>
        /// Two points, then the border width and an optional color. All coordinates are floats in
        /// the current measurement unit.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809591)]
        void PdfDrawLine([In()] float nSrcLeft, [In()] float nSrcTop, [In()] float nDstLeft, [In()] float nDstTop, [In()] float nBorderWidth, [In()] int nRGBColor = 0);
        
        /// <summary>
        /// Outline counterpart of PdfDrawFillRectangle with the same arguments, including the nRay
        /// default of 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809592)]
        void PdfDrawRectangle([In()] float nDstLeft, [In()] float nDstTop, [In()] float nWidth, [In()] float nHeight, [In()] float nBorderWidth, [In()] int nRGBColor = 0, [In()] float nRay = 0);
        
        /// <summary>
        /// nRotation defaults to 0. The font is referenced by the id from PdfAddFont, not by name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809593)]
        void PdfDrawText([In()] float nDstLeft, [In()] float nDstTop, [In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nFontID, [In()] int nFontSize, [In()] int nRotation = 0);
        
        /// <summary>
        /// Measures text for a font id and size. To right-align with PdfDrawText, subtract it from
        /// the right edge: an edge at 500 and a width of 120 gives a left position of 380.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        float PdfGetTextWidth([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nFontID, [In()] int nFontSize);
        
        /// <summary>
        /// Like PdfDrawText but with a required int nTextAlign and no rotation. The alignment codes
        /// are not defined by the declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void PdfDrawTextAlign([In()] float nDstLeft, [In()] float nDstTop, [In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] int nFontID, [In()] int nFontSize, [In()] int nTextAlign);
        
        /// <summary>
        /// The PDF build order is PdfNewPdf, then PdfNewPage, drawing, PdfEndPage for each page,
        /// and PdfSavePdf at the end. All these calls return void, so errors in the sequence do not
        /// show up here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        void PdfEndPage();
        
        /// <summary>
        /// Int number of the page being built. Its numbering base is set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809597)]
        int PdfGetCurrentPage();
        
        /// <summary>
        /// Returns an int, unlike PdfEndPage, which returns void. It comes after PdfNewPdf and
        /// before that page's drawing calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809598)]
        int PdfNewPage();
        
        /// <summary>
        /// The creator and author default to the product name string, and the title and producer
        /// default to empty.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809599)]
        bool PdfNewPdf([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        
        /// <summary>
        /// This converts an already-loaded multipage image id into a PDF file in one call, outside
        /// the page sequence.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        GdPictureStatus PdfCreateFromMultipageTIFF([In()] int nImageID, [In()] [MarshalAs(UnmanagedType.BStr)] string sPdfFileDest, [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        
        /// <summary>
        /// Void, like PdfEndPage, so it reports nothing back. It takes no path because PdfNewPdf
        /// already received one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809601)]
        void PdfSavePdf();
        
        /// <summary>
        /// Float spacing applied to later PDF text. It takes no page or font argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809602)]
        void PdfSetCharSpacing([In()] float nCharSpacing);
        
        /// <summary>
        /// Int level, read back by PdfGetCompressionLevel. Set it before PdfSavePdf.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809603)]
        void PdfSetCompressionLevel([In()] int nLevel);
        
        /// <summary>
        /// Reads back, as an int, the level set above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809604)]
        int PdfGetCompressionLevel();
        
        /// <summary>
        /// Later coordinates and sizes for PDF drawing are read in this unit, so set it before
        /// drawing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809605)]
        void PdfSetMeasurementUnits([In()] int nUnitValue);
        
        /// <summary>
        /// Int code with no enum. The paired getter returns the same int form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809606)]
        void PdfSetPageOrientation([In()] int nOrientation);
        
        /// <summary>
        /// Returns the orientation in the same int code the setter takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809607)]
        int PdfGetPageOrientation();
        
        /// <summary>
        /// Float width and height, read in the unit chosen by PdfSetMeasurementUnits, so set the
        /// unit first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809608)]
        void PdfSetPageDimensions([In()] float nWidth, [In()] float nHeight);
        
        /// <summary>
        /// One float margin; there is no per-side form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809609)]
        void PdfSetPageMargin([In()] float nMargin);
        
        /// <summary>
        /// Float margin as last set.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809610)]
        float PdfGetPageMargin();
        
        /// <summary>
        /// Int RGB color for later PDF text. PdfDrawText and PdfDrawTextAlign have no color
        /// parameter, so this setter is the only way to color them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809611)]
        void PdfSetTextColor([In()] int nRGBColor);
        
        /// <summary>
        /// Float horizontal scaling for later PDF text, with no page or font argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809612)]
        void PdfSetTextHorizontalScaling([In()] float nTextHScaling);
        
        /// <summary>
        /// Float word spacing. Together with PdfSetCharSpacing and the horizontal scaling, these
        /// three setters shape all later PDF text.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809613)]
        void PdfSetWordSpacing([In()] float nWordSpacing);
        
        /// <summary>
        /// ConvertToPixelFormatCR takes a bit depth; the other converters are fixed-target
        /// versions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809614)]
        GdPictureStatus ConvertToPixelFormatCR([In()] int nPixelDepth);
        
        /// <summary>
        /// Targets 1 bit per pixel, which allows two colors (2^1), and reports GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809615)]
        GdPictureStatus ConvertTo1Bpp();
        
        /// <summary>
        /// A separate entry from ConvertTo1Bpp with the same empty argument list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809616)]
        GdPictureStatus ConvertTo1BppFast();
        
        /// <summary>
        /// 4 bpp allows 16 palette entries (2^4). No palette argument is taken.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809617)]
        GdPictureStatus ConvertTo4Bpp();
        
        /// <summary>
        /// Same target depth as ConvertTo4Bpp, through a separate native entry.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
        GdPictureStatus ConvertTo4Bpp16();
        
        /// <summary>
        /// The target palette comes in by reference. A 4 bpp image can hold at most 16 colors.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809619)]
        GdPictureStatus ConvertTo4BppPal([In()] [Out()] ref Array nARGBColorsArray);
        
        /// <summary>
        /// Parameterless 4 bpp conversion. ConvertTo4BppPal is the form that takes a palette.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809620)]
        GdPictureStatus ConvertTo4BppQ();
        
        /// <summary>
        /// nSoftenValue defaults to 100.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809621)]
        GdPictureStatus ConvertBitonalToGrayScale([In()] int nSoftenValue = 100);
        
        /// <summary>
        /// 8 bpp allows 256 levels (2^8). No arguments are taken.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809622)]
        GdPictureStatus ConvertTo8BppGrayScale();
        
        /// <summary>
        /// A separate 8 bpp grayscale entry with the same empty arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809623)]
        GdPictureStatus ConvertTo8BppGrayScaleAdv();
        
        /// <summary>
        /// 8 bpp target with no arguments. Quantize8Bpp is the form where the caller chooses the
        /// color count.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809624)]
        GdPictureStatus ConvertTo8Bpp216();
        
        /// <summary>
        /// 8 bpp conversion with no arguments. See Quantize8Bpp for an explicit color count.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809625)]
        GdPictureStatus ConvertTo8BppQ();
        
        /// <summary>
        /// nColors sets the palette size. In 8 bpp at most 256 entries fit.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809626)]
        GdPictureStatus Quantize8Bpp([In()] int nColors);
        
        /// <summary>
        /// The standard RGB555 layout gives 5 bits each to red, green and blue, 32 levels per
        /// channel (2^5), with one bit of the 16 unused.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809627)]
        GdPictureStatus ConvertTo16BppRGB555();
        
        /// <summary>
        /// RGB565 gives green 6 bits: 64 green levels against 32 for red and blue, using all 16
        /// bits.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809628)]
        GdPictureStatus ConvertTo16BppRGB565();
        
        /// <summary>
        /// Three bytes per pixel and no alpha, so a 100-pixel row holds 300 bytes of pixel data.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809629)]
        GdPictureStatus ConvertTo24BppRGB();
        
        /// <summary>
        /// Four bytes per pixel including alpha, so a 100-pixel row holds 400 bytes of pixel data.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809630)]
        GdPictureStatus ConvertTo32BppARGB();
        
        /// <summary>
        /// Also four bytes per pixel, but no alpha in the name, unlike ConvertTo32BppARGB.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809631)]
        GdPictureStatus ConvertTo32BppRGB();
        
        /// <summary>
        /// Six bytes per pixel, 16 bits for each of red, green and blue.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809632)]
        GdPictureStatus ConvertTo48BppRGB();
        
        /// <summary>
        /// Eight bytes per pixel, 16 bits for each of alpha, red, green and blue.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809633)]
        GdPictureStatus ConvertTo64BppARGB();
        
        /// <summary>
        /// Note the order: top comes before left here and in all the pixel array calls, the reverse
        /// of PixelGetColor's left, top. Swapping them silently reads the wrong region when the
        /// image is not square.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809634)]
        GdPictureStatus GetPixelArray2D([In()] [Out()] ref Array arPixels, [In()] int nSrcTop, [In()] int nSrcLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Same arguments as GetPixelArray2D but with a flat array. A 10x4 region gives 40 pixels
        /// in total.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809635)]
        GdPictureStatus GetPixelArray1D([In()] [Out()] ref Array arPixels, [In()] int nSrcTop, [In()] int nSrcLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// The byte variants return separate channel bytes per pixel instead of one int per pixel.
        /// A 10x10 region gives 400 bytes in ARGB and 300 in RGB.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809636)]
        GdPictureStatus GetPixelArrayBytesARGB([In()] [Out()] ref Array arPixels, [In()] int nSrcTop, [In()] int nSrcLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Three bytes per pixel, so the array holds nWidth * nHeight * 3 entries; a 4x2 region
        /// gives 24.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809637)]
        GdPictureStatus GetPixelArrayBytesRGB([In()] [Out()] ref Array arPixels, [In()] int nSrcTop, [In()] int nSrcLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// One value per pixel rather than separate bytes, so a 4x2 region gives 8 entries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        GdPictureStatus GetPixelArrayARGB([In()] [Out()] ref Array arPixels, [In()] int nSrcTop, [In()] int nSrcLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// The setters take a destination rectangle with the same top-before-left order. The array
        /// must hold nWidth x nHeight pixels in the layout of the matching getter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809639)]
        GdPictureStatus SetPixelArrayARGB([In()] [Out()] ref Array arPixels, [In()] int nDstTop, [In()] int nDstLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Setter with no format in its name. It uses the same top, left, width, height order as
        /// the other pixel-array setters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809640)]
        GdPictureStatus SetPixelArray([In()] [Out()] ref Array arPixels, [In()] int nDstTop, [In()] int nDstLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Expects four bytes per pixel, so a 4x2 rectangle needs 32 bytes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809641)]
        GdPictureStatus SetPixelArrayBytesARGB([In()] [Out()] ref Array arPixels, [In()] int nDstTop, [In()] int nDstLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Expects three bytes per pixel, so a 4x2 rectangle needs 24 bytes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809642)]
        GdPictureStatus SetPixelArrayBytesRGB([In()] [Out()] ref Array arPixels, [In()] int nDstTop, [In()] int nDstLeft, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// This returns the color as an int at (left, top).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809643)]
        int PixelGetColor([In()] int nSrcLeft, [In()] int nSrcTop);
        
        /// <summary>
        /// Left comes before top, matching PixelGetColor rather than the pixel-array calls. The
        /// color is a raw int: half-transparent blue, 0x800000FF, is passed as
        /// unchecked((int)0x800000FF), which is -2147483393.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809644)]
        GdPictureStatus PixelSetColor([In()] int nDstLeft, [In()] int nDstTop, [In()] int nARGBColor);
        
        /// <summary>
        /// Int mode with no enum. PrintSetColorMode takes the same int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809645)]
        int PrintGetColorMode();
        
        /// <summary>
        /// BSTR job name, as set by PrintSetDocumentName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809646)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetDocumentName();
        
        /// <summary>
        /// Sets the job name as a BSTR. It returns void, so there is nothing to check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        void PrintSetDocumentName([In()] [MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        
        /// <summary>
        /// Int bin code with a bool result, unlike most print setters here, which return void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809648)]
        bool PrintSetPaperBin([In()] int nPaperBin);
        
        /// <summary>
        /// Reads back the bin code as an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809649)]
        int PrintGetPaperBin();
        
        /// <summary>
        /// Void setter taking an int mode.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809650)]
        void PrintSetColorMode([In()] int nColorMode);
        
        /// <summary>
        /// Page bounds are inclusive numbers chosen by the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809651)]
        void PrintSetFromToPage([In()] int nFrom, [In()] int nTo);
        
        /// <summary>
        /// Returns the PrintQuality enum, the same type PrintSetQuality takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809652)]
        PrintQuality PrintGetQuality();
        
        /// <summary>
        /// Returns PrinterStatus, a status type separate from GdPictureStatus, so compare it only
        /// against its own enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809653)]
        PrinterStatus PrintGetStat();
        
        /// <summary>
        /// Void setter taking the PrintQuality enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809654)]
        void PrintSetQuality([In()] PrintQuality nQuality);
        
        /// <summary>
        /// Void setter; the copy count is an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809655)]
        void PrintSetCopies([In()] int nCopies);
        
        /// <summary>
        /// Reads back the copy count as an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809656)]
        int PrintGetCopies();
        
        /// <summary>
        /// Int mode code with no enum. The getter below returns the same int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809657)]
        void PrintSetDuplexMode([In()] int nDuplexMode);
        
        /// <summary>
        /// Int duplex code in the form the setter takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809658)]
        int PrintGetDuplexMode();
        
        /// <summary>
        /// Takes a short, while PdfSetPageOrientation takes an int. A constant int that fits in 16
        /// bits converts implicitly in C#, but an int variable needs an explicit cast. The
        /// interface declares no print-orientation getter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809659)]
        void PrintSetOrientation([In()] short nOrientation);
        
        /// <summary>
        /// BSTR name of the printer in use. PrintSetActivePrinter changes it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809660)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetActivePrinter();
        
        /// <summary>
        /// Count that bounds nPrinterNo in PrintGetPrinterName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809661)]
        int PrintGetPrintersCount();
        
        /// <summary>
        /// BSTR name for printer number nPrinterNo.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetPrinterName([In()] int nPrinterNo);
        
        /// <summary>
        /// The Dialog variants return bool, which reports the outcome of the print dialog. The
        /// plain PrintImage variants return void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809663)]
        bool PrintImageDialog();
        
        /// <summary>
        /// Dialog form whose name says the image is fitted. Its bool result has the same meaning as
        /// PrintImageDialog's.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809664)]
        bool PrintImageDialogFit();
        
        /// <summary>
        /// Dialog form with a float position and size, the same four values PrintImageBySize takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809665)]
        bool PrintImageDialogBySize([In()] float nDstLeft, [In()] float nDstTop, [In()] float nWidth, [In()] float nHeight);
        
        /// <summary>
        /// Prints without a dialog and returns void, so this call reports no failure; PrintGetStat
        /// is the separate reader for printer status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809666)]
        void PrintImage();
        
        /// <summary>
        /// Fitted form of PrintImage, also void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809667)]
        void PrintImageFit();
        
        /// <summary>
        /// The printer is named by string, and the name must match one from PrintGetPrinterName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809668)]
        bool PrintImage2Printer([In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        
        /// <summary>
        /// The bool result is the only sign that the name was accepted, so check it before printing
        /// without a dialog.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809669)]
        bool PrintSetActivePrinter([In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        
        /// <summary>
        /// The position and size are floats in the unit the print setup uses.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809670)]
        void PrintImageBySize([In()] float nDstLeft, [In()] float nDstTop, [In()] float nWidth, [In()] float nHeight);
        
        /// <summary>
        /// A named printer plus a float position and size. It returns bool, unlike the void
        /// PrintImageBySize.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        bool PrintImageBySize2Printer([In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName, [In()] float nDstLeft, [In()] float nDstTop, [In()] float nWidth, [In()] float nHeight);
        
        /// <summary>
        /// Int paper-size code. PrintGetPaperSize returns the same kind of code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809672)]
        void PrintSetStdPaperSize([In()] int nPaperSize);
        
        /// <summary>
        /// Custom paper size as two floats, width first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809673)]
        void PrintSetUserPaperSize([In()] float nPaperWidth, [In()] float nPaperHeight);
        
        /// <summary>
        /// Float height of the current paper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809674)]
        float PrintGetPaperHeight();
        
        /// <summary>
        /// Float width of the current paper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809675)]
        float PrintGetPaperWidth();
        
        /// <summary>
        /// Int alignment code in the form PrintSetImageAlignment takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809676)]
        int PrintGetImageAlignment();
        
        /// <summary>
        /// Void setter with an int code and no enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809677)]
        void PrintSetImageAlignment([In()] int nImageAlignment);
        
        /// <summary>
        /// The bool is marshalled as a VARIANT_BOOL, and the method returns void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809678)]
        void PrintSetAutoRotation([In()] bool bAutoRotation);
        
        /// <summary>
        /// Int paper-size code, matching PrintSetStdPaperSize.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809679)]
        int PrintGetPaperSize();
        
        /// <summary>
        /// Reports only the left and top margins, through two ref floats, so both locals must be
        /// assigned before the call. Right and bottom margins are not returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        void PrintGetMargins([In()] [Out()] ref float nLeftMargin, [In()] [Out()] ref float nTopMargin);
        
        /// <summary>
        /// RotateFlipType covers only right-angle rotations and flips. Arbitrary angles use the
        /// RotateAngle family.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        GdPictureStatus Rotate([In()] RotateFlipType nRotation);
        
        /// <summary>
        /// The PreserveDimentions variants keep the width and height, so corners rotated outside
        /// are clipped. The BackColor forms also choose the fill for uncovered areas.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        GdPictureStatus RotateAnglePreserveDimentions([In()] float nAngle);
        
        /// <summary>
        /// Angle first, then fill color, both required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809683)]
        GdPictureStatus RotateAnglePreserveDimentionsBackColor([In()] float nAngle, [In()] Colors nBackColor);
        
        /// <summary>
        /// Float angle only. Like the plain PreserveDimentions form, it keeps the width and height.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809684)]
        GdPictureStatus RotateAnglePreserveDimentionsCenter([In()] float nAngle);
        
        /// <summary>
        /// Centre form with a required fill color after the angle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809685)]
        GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor([In()] float nAngle, [In()] Colors nBackColor);
        
        /// <summary>
        /// RotateAngle may change the canvas size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809686)]
        GdPictureStatus RotateAngle([In()] float nAngle);
        
        /// <summary>
        /// RotateAngle with a required Colors fill; no default color is declared.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809687)]
        GdPictureStatus RotateAngleBackColor([In()] float nAngle, [In()] Colors nBackColor);
        
        /// <summary>
        /// Both new sizes are given, so the aspect ratio is kept only if the caller computes it:
        /// resizing 400x300 to 200x200 distorts the image, while 200x150 keeps its shape.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809688)]
        GdPictureStatus ResizeImage([In()] int nNewImageWidth, [In()] int nNewImageHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Only one dimension is given, and the other scales to keep the aspect ratio. Resizing a
        /// 400x300 image to height 150 gives 200x150.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809689)]
        GdPictureStatus ResizeHeightRatio([In()] int nNewImageHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Width-driven counterpart of ResizeHeightRatio: 400x300 resized to width 100 gives
        /// 100x75.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809690)]
        GdPictureStatus ResizeWidthRatio([In()] int nNewImageWidth, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// The scale is a percentage. 50 halves each dimension, so 400x300 becomes 200x150.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        GdPictureStatus ScaleImage([In()] float nScalePercent, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// AddBorders grows the image on all four sides. A border of 10 on 100x100 gives 120x120.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809692)]
        GdPictureStatus AddBorders([In()] int nBorderWidth, [In()] Colors nBorderColor = Colors.black);
        
        /// <summary>
        /// Grows only the top edge, so a 20-pixel border on 100x100 gives 100x120.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        GdPictureStatus AddBorderTop([In()] int nBorderHeight, [In()] Colors nBorderColor = Colors.black);
        
        /// <summary>
        /// Bottom edge only: the width is unchanged and the height grows by nBorderHeight.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809694)]
        GdPictureStatus AddBorderBottom([In()] int nBorderHeight, [In()] Colors nBorderColor = Colors.black);
        
        /// <summary>
        /// Left edge only, so 100x100 with 20 gives 120x100.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809695)]
        GdPictureStatus AddBorderLeft([In()] int nBorderWidth, [In()] Colors nBorderColor = Colors.black);
        
        /// <summary>
        /// Right edge only. Paired with AddBorderLeft of the same width, it widens the image as
        /// AddBorders does along the horizontal axis.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809696)]
        GdPictureStatus AddBorderRight([In()] int nBorderWidth, [In()] Colors nBorderColor = Colors.black);
        
        /// <summary>
        /// Returns the current native image id. Save it before calling SetNativeImage if the
        /// previous image must be restored later.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809697)]
        int GetNativeImage();
        
        /// <summary>
        /// This releases the image with the given id. Do not pass that id to later calls once it is
        /// closed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809698)]
        GdPictureStatus CloseImage([In()] int nImageID);
        
        /// <summary>
        /// Releases the native image without naming an id. An id read earlier from GetNativeImage
        /// refers to that same image.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809699)]
        GdPictureStatus CloseNativeImage();
        
        /// <summary>
        /// The returned StdPicture is a separate object. DeletePictureObject releases it, and it
        /// takes the object by reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809700)]
        [return: MarshalAs(UnmanagedType.Interface)]
        StdPicture GetPicture();
        
        /// <summary>
        /// Same StdPicture result as GetPicture, but for a named image id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809701)]
        [return: MarshalAs(UnmanagedType.Interface)]
        StdPicture GetPictureFromGdPictureImage([In()] int nImageID);
        
        /// <summary>
        /// The StdPicture goes by reference, so pass the variable that holds it; the call may
        /// change that variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809702)]
        void DeletePictureObject([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref StdPicture oPictureObject);
        
        /// <summary>
        /// The handle comes back as an int. DeleteHBitmap frees it, so every HBITMAP obtained here
        /// needs that call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809703)]
        int GetHBitmap();
        
        /// <summary>
        /// Returns a GDI+ image pointer as an int. CreateImageFromGdiPlusImage accepts the same
        /// kind of value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809704)]
        int GetGdiplusImage();
        
        /// <summary>
        /// Takes the int handle from GetHBitmap. It returns void, so a bad handle is not reported
        /// here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809705)]
        void DeleteHBitmap([In()] int nHbitmap);
        
        /// <summary>
        /// Icon handle as an int. CreateImageFromHICON reads the same kind of handle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809706)]
        int GetHICON();
        
        /// <summary>
        /// Writes to a BSTR path with no encoder options.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809707)]
        GdPictureStatus SaveAsBmp([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Path only, no encoder options.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809708)]
        GdPictureStatus SaveAsWBMP([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Path only, no encoder options.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809709)]
        GdPictureStatus SaveAsXPM([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Path only, no encoder options.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809710)]
        GdPictureStatus SaveAsPNM([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The byte array is passed by reference and replaced with the encoded data. nBytesRead
        /// reports how many bytes are valid, and sImageFormat names the encoder.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809711)]
        GdPictureStatus SaveAsByteArray([In()] [Out()] ref Array arBytes, [In()] [Out()] ref int nBytesRead, [In()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In()] int nEncoderParameter = 0);
        
        /// <summary>
        /// nTransparentColor defaults to -1 (0xFFFFFFFF, opaque white). It takes effect only when
        /// bTransparentColor is true.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809712)]
        GdPictureStatus SaveAsICO([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] bool bTransparentColor = false, [In()] int nTransparentColor = -1);
        
        /// <summary>
        /// This returns bool rather than GdPictureStatus, unlike the other SaveAs methods.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809713)]
        bool SaveAsPDF([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        
        /// <summary>
        /// Path only. SaveAsGIFi is a separate entry with the same argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809714)]
        GdPictureStatus SaveAsGIF([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Same BSTR path as SaveAsGIF, through a separate native entry.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809715)]
        GdPictureStatus SaveAsGIFi([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Path only; there is no compression parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809716)]
        GdPictureStatus SaveAsPNG([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The quality defaults to 75.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809717)]
        GdPictureStatus SaveAsJPEG([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] int nQuality = 75);
        
        /// <summary>
        /// Path only, returning GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809718)]
        GdPictureStatus SaveAsTGA([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// nRate defaults to 16.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809719)]
        GdPictureStatus SaveAsJ2K([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] int nRate = 16);
        
        /// <summary>
        /// The encoder name and parameter come first and are both required here, unlike
        /// SaveAsByteArray, where the parameter defaults to 0. Host and path are separate, as in
        /// CreateImageFromFTP.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        GdPictureStatus SaveToFTP([In()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In()] int nEncoderParameter, [In()] [MarshalAs(UnmanagedType.BStr)] string sHost, [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, [In()] [MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In()] int nFTPPort = 21);
        
        /// <summary>
        /// The stream is an IUnknown passed by reference, and the encoder is named by string as in
        /// SaveAsByteArray.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        GdPictureStatus SaveAsStream([In()] [Out()] [MarshalAs(UnmanagedType.IUnknown)] ref object oStream, [In()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In()] int nEncoderParameter = 0);
        
        /// <summary>
        /// Returns the encoded image as a BSTR instead of a status, so this call reports no
        /// GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809722)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveAsString([In()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In()] int nEncoderParameter = 0);
        
        /// <summary>
        /// Single-image TIFF save. Multipage output goes through TiffSaveMultiPageToFile or the
        /// native multipage sequence.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809723)]
        GdPictureStatus SaveAsTIFF([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] TifCompression nModeCompression = TifCompression.CompressionLZW);
        
        /// <summary>
        /// Both thumbnail calls return a new image id, which needs its own CloseImage.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809724)]
        int CreateThumbnail([In()] int nImageID, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// Same arguments as CreateThumbnail: a source image id and a target width and height.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809725)]
        int CreateThumbnailHQ([In()] int nImageID, [In()] int nWidth, [In()] int nHeight);
        
        /// <summary>
        /// This sets whether tags are kept when the image is saved. It returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809726)]
        void TagsSetPreserve([In()] bool bPreserve);
        
        /// <summary>
        /// Int count of EXIF tags, which bounds nTagNo for the ExifTag* getters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809727)]
        int ExifTagCount();
        
        /// <summary>
        /// Separate count for IPTC tags. IPTC positions are not EXIF positions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809728)]
        int IPTCTagCount();
        
        /// <summary>
        /// Tags are addressed by position (nTagNo), which runs up to ExifTagCount. Deleting one may
        /// shift the positions of those after it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809729)]
        GdPictureStatus ExifTagDelete([In()] int nTagNo);
        
        /// <summary>
        /// Removes every EXIF tag in one call, so no position shifting matters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809730)]
        GdPictureStatus ExifTagDeleteAll();
        
        /// <summary>
        /// Maps a position to the tag's id, the form the setters address tags by.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809731)]
        int ExifTagGetID([In()] int nTagNo);
        
        /// <summary>
        /// IPTC counterpart of ExifTagGetID, indexed by IPTC position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809732)]
        int IPTCTagGetID([In()] int nTagNo);
        
        /// <summary>
        /// Int length of the IPTC tag's data.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809733)]
        int IPTCTagGetLength([In()] int nTagNo);
        
        /// <summary>
        /// Int length of the EXIF tag's data, useful for checking what ExifTagGetValueBytes
        /// returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809734)]
        int ExifTagGetLength([In()] int nTagNo);
        
        /// <summary>
        /// BSTR name of the tag at that position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809735)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetName([In()] int nTagNo);
        
        /// <summary>
        /// Returns TagTypes, the same enum ExifTagSetValueBytes and ExifTagSetValueString take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809736)]
        TagTypes ExifTagGetType([In()] int nTagNo);
        
        /// <summary>
        /// TagTypes for an IPTC position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        TagTypes IPTCTagGetType([In()] int nTagNo);
        
        /// <summary>
        /// The EXIF value rendered as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809738)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetValueString([In()] int nTagNo);
        
        /// <summary>
        /// The IPTC value rendered as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809739)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueString([In()] int nTagNo);
        
        /// <summary>
        /// The tag bytes come back in the by-reference array, and the int result is a separate
        /// value from the array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809740)]
        int ExifTagGetValueBytes([In()] int nTagNo, [In()] [Out()] ref Array arTagData);
        
        /// <summary>
        /// Fills arTagData like ExifTagGetValueBytes but returns a BSTR instead of an int, so the
        /// two byte readers are not interchangeable at a call site.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809741)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueBytes([In()] int nTagNo, [In()] [Out()] ref Array arTagData);
        
        /// <summary>
        /// The setters address tags by Tags id, not by position, and the data type must be given
        /// explicitly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809742)]
        GdPictureStatus ExifTagSetValueBytes([In()] Tags nTagID, [In()] TagTypes nTagType, [In()] [Out()] ref Array arTagData);
        
        /// <summary>
        /// String form of the EXIF setter. The tag type is still given explicitly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809743)]
        GdPictureStatus ExifTagSetValueString([In()] Tags nTagID, [In()] TagTypes nTagType, [In()] [MarshalAs(UnmanagedType.BStr)] string sTagData);
        
        /// <summary>
        /// hwnd defaults to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809744)]
        int CreateImageFromTwain([In()] int hwnd = 0);
        
        /// <summary>
        /// TwainPdfStart, then TwainAddGdPictureImageToPdf per page, then TwainPdfStop form one
        /// sequence. The PDF is only complete after the stop call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809745)]
        GdPictureStatus TwainPdfStart([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] [MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In()] [MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        
        /// <summary>
        /// The image id is marshalled as a VARIANT (Struct), so pass it as a boxed int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        GdPictureStatus TwainAddGdPictureImageToPdf([In()] [MarshalAs(UnmanagedType.Struct)] object nImageID);
        
        /// <summary>
        /// Ends the TWAIN PDF sequence and returns GdPictureStatus rather than bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        GdPictureStatus TwainPdfStop();
        
        /// <summary>
        /// This returns a DIB handle as an int. CreateImageFromDIB can turn it into an image id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809748)]
        int TwainAcquireToDib([In()] int hwnd = 0);
        
        /// <summary>
        /// Takes no arguments, whereas TwainCloseSourceManager also takes a window handle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809749)]
        bool TwainCloseSource();
        
        /// <summary>
        /// hwnd defaults to 0, like the other TWAIN window arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809750)]
        bool TwainCloseSourceManager([In()] int hwnd = 0);
        
        /// <summary>
        /// Void setter taking one bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809751)]
        void TwainDisableAutoSourceClose([In()] bool bDisableAutoSourceClose);
        
        /// <summary>
        /// Bool result with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809752)]
        bool TwainDisableSource();
        
        /// <summary>
        /// Takes and returns a bool. TwainIsDuplexEnabled reads back the resulting state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809753)]
        bool TwainEnableDuplex([In()] bool bDuplex);
        
        /// <summary>
        /// Void. It takes version numbers, language and country enums, then four BSTRs in a set
        /// order: version info, company, product family, product name. Swapping two strings
        /// compiles, so keep to the declared order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809754)]
        void TwainSetApplicationInfo([In()] int nMajorNumVersion, [In()] int nMinorNumVersion, [In()] TwainLanguage nLanguageID, [In()] TwainCountry nCountryID, [In()] [MarshalAs(UnmanagedType.BStr)] string sVersionInfo, [In()] [MarshalAs(UnmanagedType.BStr)] string sCompanyName, [In()] [MarshalAs(UnmanagedType.BStr)] string sProductFamily, [In()] [MarshalAs(UnmanagedType.BStr)] string sProductName);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809755)]
        bool TwainUserClosedSource();
        
        /// <summary>
        /// Bool about the most recent transfer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        bool TwainLastXferFail();
        
        /// <summary>
        /// Bool result. TwainEndXfer is the single-transfer form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809757)]
        bool TwainEndAllXfers();
        
        /// <summary>
        /// Bool result with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        bool TwainEndXfer();
        
        /// <summary>
        /// Each capability comes in three forms: an array fill, a count, and indexed access by
        /// number. The index runs up to the count.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809759)]
        int TwainGetAvailableBrightness([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the brightness list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809760)]
        int TwainGetAvailableBrightnessCount();
        
        /// <summary>
        /// Returns a double, while BitDepthNo and the resolution No readers return int, so keep the
        /// type when storing results.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809761)]
        double TwainGetAvailableBrightnessNo([In()] int nNumber);
        
        /// <summary>
        /// Fills arValues with the contrast list. The int return is a separate value from the
        /// array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809762)]
        int TwainGetAvailableContrast([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the contrast list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809763)]
        int TwainGetAvailableContrastCount();
        
        /// <summary>
        /// Double result, like the brightness reader.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809764)]
        double TwainGetAvailableContrastNo([In()] int nNumber);
        
        /// <summary>
        /// Fills arValues with the available bit depths.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809765)]
        int TwainGetAvailableBitDepths([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the bit-depth list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809766)]
        int TwainGetAvailableBitDepthsCount();
        
        /// <summary>
        /// Int result, unlike brightness and contrast, which return doubles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809767)]
        int TwainGetAvailableBitDepthNo([In()] int nNumber);
        
        /// <summary>
        /// Fills arValues with the available pixel types.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        int TwainGetAvailablePixelTypes([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the pixel-type list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809769)]
        int TwainGetAvailablePixelTypesCount();
        
        /// <summary>
        /// Returns an int, not the TwainPixelType enum that TwainSetCurrentPixelType takes, so cast
        /// it before passing it there.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809770)]
        int TwainGetAvailablePixelTypeNo([In()] int nNumber);
        
        /// <summary>
        /// Fills arValues with the horizontal resolutions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809771)]
        int TwainGetAvailableXResolutions([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the horizontal list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809772)]
        int TwainGetAvailableXResolutionsCount();
        
        /// <summary>
        /// Int resolution at index nNumber.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809773)]
        int TwainGetAvailableXResolutionNo([In()] int nNumber);
        
        /// <summary>
        /// Fills arValues with the vertical resolutions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809774)]
        int TwainGetAvailableYResolutions([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the vertical list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809775)]
        int TwainGetAvailableYResolutionsCount();
        
        /// <summary>
        /// Int resolution at index nNumber.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809776)]
        int TwainGetAvailableYResolutionNo([In()] int nNumber);
        
        /// <summary>
        /// These generic forms take any TwainCapabilities value. TwainGetCapItemType tells whether
        /// the numeric or the string variant applies.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809777)]
        int TwainGetAvailableCapValuesCount([In()] TwainCapabilities nCap);
        
        /// <summary>
        /// Fills arValues for capability nCap. It is the numeric path, chosen when
        /// TwainGetCapItemType reports a numeric type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809778)]
        int TwainGetAvailableCapValuesNumeric([In()] TwainCapabilities nCap, [In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// String path for nCap, through a by-reference array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809779)]
        int TwainGetAvailableCapValuesString([In()] TwainCapabilities nCap, [In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Double value at index nNumber for nCap.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809780)]
        double TwainGetAvailableCapValueNoNumeric([In()] TwainCapabilities nCap, [In()] int nNumber);
        
        /// <summary>
        /// BSTR value at index nNumber for nCap.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809781)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetAvailableCapValueNoString([In()] TwainCapabilities nCap, [In()] int nNumber);
        
        /// <summary>
        /// The current value comes back through ref double, and the bool reports success. Check the
        /// bool before reading the value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809782)]
        bool TwainGetCapCurrentNumeric([In()] TwainCapabilities nCap, [In()] [Out()] ref double nCurrentValue);
        
        /// <summary>
        /// Min, max and step come back through the ref doubles and are valid only when the call
        /// returns true.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809783)]
        bool TwainGetCapRangeNumeric([In()] TwainCapabilities nCap, [In()] [Out()] ref double nMinValue, [In()] [Out()] ref double nMaxValue, [In()] [Out()] ref double nStepValue);
        
        /// <summary>
        /// Current value through a ref BSTR. As with the numeric form, read the string only when
        /// the bool is true.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809784)]
        bool TwainGetCapCurrentString([In()] TwainCapabilities nCap, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCurrentValue);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809785)]
        bool TwainHasFeeder();
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809786)]
        bool TwainIsFeederSelected();
        
        /// <summary>
        /// Takes a bool and returns a bool. TwainIsFeederSelected reads back the resulting state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        bool TwainSelectFeeder([In()] bool bSelectFeeder);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        bool TwainIsAutoFeedOn();
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809789)]
        bool TwainIsFeederLoaded();
        
        /// <summary>
        /// The new value is an int even for caps whose item type is not integral, and nItemType
        /// must name that type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809790)]
        bool TwainSetCapCurrentNumeric([In()] TwainCapabilities nCap, [In()] TwainItemTypes nItemType, [In()] int nNewValue);
        
        /// <summary>
        /// String counterpart of TwainSetCapCurrentNumeric. The item type is still passed
        /// explicitly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809791)]
        bool TwainSetCapCurrentString([In()] TwainCapabilities nCap, [In()] TwainItemTypes nItemType, [In()] [MarshalAs(UnmanagedType.BStr)] string sNewValue);
        
        /// <summary>
        /// Resets the one capability named by nCap and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809792)]
        bool TwainResetCap([In()] TwainCapabilities nCap);
        
        /// <summary>
        /// Returns TwainItemTypes, the enum the Set calls need for nItemType.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809793)]
        TwainItemTypes TwainGetCapItemType([In()] TwainCapabilities nCap);
        
        /// <summary>
        /// Int bit depth. TwainSetCurrentBitDepth takes the same int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809794)]
        int TwainGetCurrentBitDepth();
        
        /// <summary>
        /// Int threshold, with a matching bool-returning setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809795)]
        int TwainGetCurrentThreshold();
        
        /// <summary>
        /// Bool result. TwainGetCurrentThreshold reads the value back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        bool TwainSetCurrentThreshold([In()] int nThreshold);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809797)]
        bool TwainHasCameraPreviewUI();
        
        /// <summary>
        /// Int code with no enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        int TwainGetCurrentPlanarChunky();
        
        /// <summary>
        /// Int code in, bool out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809799)]
        bool TwainSetCurrentPlanarChunky([In()] int nPlanarChunky);
        
        /// <summary>
        /// Int code with no enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809800)]
        int TwainGetCurrentPixelFlavor();
        
        /// <summary>
        /// Int code in, bool out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809801)]
        bool TwainSetCurrentPixelFlavor([In()] int nPixelFlavor);
        
        /// <summary>
        /// Int here, while TwainGetAvailableBrightnessNo returns double.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809802)]
        int TwainGetCurrentBrightness();
        
        /// <summary>
        /// Int here, while TwainGetAvailableContrastNo returns double.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809803)]
        int TwainGetCurrentContrast();
        
        /// <summary>
        /// Returns the TwainPixelType enum, unlike TwainGetAvailablePixelTypeNo.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809804)]
        TwainPixelType TwainGetCurrentPixelType();
        
        /// <summary>
        /// A single int with no split into x and y, unlike the separate available-resolution lists.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809805)]
        int TwainGetCurrentResolution();
        
        /// <summary>
        /// BSTR name of the open source.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809806)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetCurrentSourceName();
        
        /// <summary>
        /// BSTR name of the default source.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809807)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetDefaultSourceName();
        
        /// <summary>
        /// Int duplex code with no enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809808)]
        int TwainGetDuplexMode();
        
        /// <summary>
        /// Bool flag in the form TwainSetHideUI sets.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809809)]
        bool TwainGetHideUI();
        
        /// <summary>
        /// Returns the TwainConditionCode enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809810)]
        TwainConditionCode TwainGetLastConditionCode();
        
        /// <summary>
        /// Returns the TwainResultCode enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809811)]
        TwainResultCode TwainGetLastResultCode();
        
        /// <summary>
        /// Returns the TwainPaperSize enum, the type TwainSetPaperSize takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809812)]
        TwainPaperSize TwainGetPaperSize();
        
        /// <summary>
        /// Fills arValues with the available paper sizes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809813)]
        int TwainGetAvailablePaperSize([In()] [Out()] ref Array arValues);
        
        /// <summary>
        /// Int count for the paper-size list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809814)]
        int TwainGetAvailablePaperSizeCount();
        
        /// <summary>
        /// Returns an int, not TwainPaperSize, so cast it before passing it to TwainSetPaperSize.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809815)]
        int TwainGetAvailablePaperSizeNo([In()] int nNumber);
        
        /// <summary>
        /// Double height, unlike the int-based image getters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809816)]
        double TwainGetPhysicalHeight();
        
        /// <summary>
        /// Double width, in the same form as the height.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        double TwainGetPhysicalWidth();
        
        /// <summary>
        /// Int count that bounds nSourceNo in TwainGetSourceName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809818)]
        int TwainGetSourceCount();
        
        /// <summary>
        /// BSTR name for source nSourceNo, the form TwainOpenSource takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809819)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetSourceName([In()] int nSourceNo);
        
        /// <summary>
        /// TwainGetState reports where the session stands. TwainGetLastConditionCode and
        /// TwainGetLastResultCode explain the last failed bool call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809820)]
        TwainStatus TwainGetState();
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809821)]
        bool TwainIsAvailable();
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809822)]
        bool TwainIsDuplexEnabled();
        
        /// <summary>
        /// Takes the TwainPixelType enum and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809823)]
        bool TwainIsPixelTypeAvailable([In()] TwainPixelType nPixelType);
        
        /// <summary>
        /// Bool result with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809824)]
        bool TwainOpenDefaultSource();
        
        /// <summary>
        /// Takes a source name as a BSTR, such as one from TwainGetSourceName.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809825)]
        bool TwainOpenSource([In()] [MarshalAs(UnmanagedType.BStr)] string sSourceName);
        
        /// <summary>
        /// Bool result with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809826)]
        bool TwainResetImageLayout();
        
        /// <summary>
        /// hwnd defaults to 0; bool result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809827)]
        bool TwainSelectSource([In()] int hwnd = 0);
        
        /// <summary>
        /// Takes and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809828)]
        bool TwainSetAutoBrightness([In()] bool bAutoBrightness);
        
        /// <summary>
        /// Takes and returns a bool. TwainIsAutoFeedOn reads back the state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809829)]
        bool TwainSetAutoFeed([In()] bool bAutoFeed);
        
        /// <summary>
        /// Takes and returns a bool. TwainIsAutomaticBorderDetectionAvailable is the matching
        /// query.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        bool TwainSetAutomaticBorderDetection([In()] bool bAutoBorderDetect);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809831)]
        bool TwainIsAutomaticBorderDetectionAvailable();
        
        /// <summary>
        /// Takes and returns a bool. TwainIsAutomaticDeskewAvailable is the matching query.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809832)]
        bool TwainSetAutomaticDeskew([In()] bool bAutoDeskew);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809833)]
        bool TwainIsAutomaticDeskewAvailable();
        
        /// <summary>
        /// Takes and returns a bool. TwainIsAutomaticRotationAvailable is the matching query.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809834)]
        bool TwainSetAutomaticRotation([In()] bool bAutoRotate);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809835)]
        bool TwainIsAutomaticRotationAvailable();
        
        /// <summary>
        /// Takes and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809836)]
        bool TwainSetAutoScan([In()] bool bAutoScan);
        
        /// <summary>
        /// Int depth in, bool out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809837)]
        bool TwainSetCurrentBitDepth([In()] int nBitDepth);
        
        /// <summary>
        /// Int value in, bool out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809838)]
        bool TwainSetCurrentBrightness([In()] int nBrightnessValue);
        
        /// <summary>
        /// Int value in, bool out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809839)]
        bool TwainSetCurrentContrast([In()] int nContrastValue);
        
        /// <summary>
        /// Takes the TwainPixelType enum and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809840)]
        bool TwainSetCurrentPixelType([In()] TwainPixelType nPixelType);
        
        /// <summary>
        /// One int for both axes, bool out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        bool TwainSetCurrentResolution([In()] int nResolution);
        
        /// <summary>
        /// Void setter taking one bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809842)]
        void TwainSetDebugMode([In()] bool bDebugMode);
        
        /// <summary>
        /// Void setter taking one bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809843)]
        void TwainSetErrorMessage([In()] bool bShowErrors);
        
        /// <summary>
        /// The layout is given as left, top, right, bottom edges, not origin plus size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        bool TwainSetImageLayout([In()] double nLeft, [In()] double nTop, [In()] double nRight, [In()] double nBottom);
        
        /// <summary>
        /// Void setter. TwainGetHideUI reads the flag back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809845)]
        void TwainSetHideUI([In()] bool bHide);
        
        /// <summary>
        /// Takes and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809846)]
        bool TwainSetIndicators([In()] bool bShowIndicator);
        
        /// <summary>
        /// Void setter taking one bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809847)]
        void TwainSetMultiTransfer([In()] bool bMultiTransfer);
        
        /// <summary>
        /// Takes the TwainPaperSize enum and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809848)]
        bool TwainSetPaperSize([In()] TwainPaperSize nSize);
        
        /// <summary>
        /// nXfers is the number of transfers to request.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809849)]
        bool TwainSetXferCount([In()] int nXfers);
        
        /// <summary>
        /// hwnd defaults to 0; bool result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809850)]
        bool TwainShowSetupDialogSource([In()] int hwnd = 0);
        
        /// <summary>
        /// Bool result with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809851)]
        bool TwainUnloadSourceManager();
        
        /// <summary>
        /// Returns a double rather than a string, so compare versions numerically.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809852)]
        double GetVersion();
        
        /// <summary>
        /// The picture is passed by reference. sFileDest defaults to empty, and the transparent
        /// color defaults to -1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809853)]
        int GetIcon([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref StdPicture oInputPicture, [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest = "", [In()] int nRGBTransparentColor = -1);
        
        /// <summary>
        /// Sends a file already on disk, taking its path first. Host, path and optional credentials
        /// follow in the same order as CreateImageFromFTP, with port 21 by default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809854)]
        GdPictureStatus UploadFileToFTP([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [In()] [MarshalAs(UnmanagedType.BStr)] string sHost, [In()] [MarshalAs(UnmanagedType.BStr)] string sPath, [In()] [MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In()] [MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In()] int nFTPPort = 21);
        
        /// <summary>
        /// Void setter taking one int size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809855)]
        void SetHttpTransfertBufferSize([In()] int nBuffersize);
        
        /// <summary>
        /// Takes a required Colors value with no default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809856)]
        GdPictureStatus ClearImage([In()] Colors nColorARGB);
        
        /// <summary>
        /// Void setter taking one bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809857)]
        void SetFtpPassiveMode([In()] bool bPassiveMode);
        
        /// <summary>
        /// This takes an image id and returns a status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809858)]
        GdPictureStatus ForceImageValidation([In()] int nImageID);
        
        /// <summary>
        /// Returns a BSTR, unlike GetVersion's double.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809859)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetGdiplusVersion();
        
        /// <summary>
        /// Takes no arguments and returns a GdPictureStatus on its own. It is the status reader to
        /// use after calls whose result is void, int or bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809860)]
        GdPictureStatus GetStat();
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809861)]
        bool IsGrayscale();
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809862)]
        bool IsBitonal();
        
        /// <summary>
        /// nConfidence defaults to 98.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809863)]
        bool IsBlank([In()] int nConfidence = 98);
        
        /// <summary>
        /// Returns a window handle as an int, the same type the hwnd parameters take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809864)]
        int GetDesktopHwnd();
        
        /// <summary>
        /// The key goes in as a BSTR, and the bool result is the only sign that it was accepted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809865)]
        bool SetLicenseNumber([In()] [MarshalAs(UnmanagedType.BStr)] string sKey);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809866)]
        bool LockStat();
        
        /// <summary>
        /// Int mode with no enum.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809867)]
        int GetLicenseMode();
        
        /// <summary>
        /// The DispIds jump here from 1610809867 to 1610809871. Late-bound callers use these
        /// numbers, so they must stay as the type library assigns them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809871)]
        int ColorPaletteGetEntrie([In()] int nEntrie);
        
        /// <summary>
        /// Swapping entries moves palette positions. Pixel indexes are not changed by this
        /// declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809872)]
        GdPictureStatus ColorPaletteSwapEntries([In()] int nEntrie1, [In()] int nEntrie2);
        
        /// <summary>
        /// The operator combines source and destination pixels. The OPRect form adds a source
        /// rectangle of origin plus size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809873)]
        GdPictureStatus DrawImageOP([In()] int nImageID, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] Operators nOperator, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Destination rectangle, then source rectangle, then the operator. The operator comes
        /// after all eight ints, not right after the id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809874)]
        GdPictureStatus DrawImageOPRect([In()] int nImageID, [In()] int nDstLeft, [In()] int nDstTop, [In()] int nDstWidth, [In()] int nDstHeight, [In()] int nSrcLeft, [In()] int nSrcTop, [In()] int nSrcWidth, [In()] int nSrcHeight, [In()] Operators nOperator, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Returns the ImageColorSpaces enum. IsCMYKFile checks a file on disk instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809875)]
        ImageColorSpaces GetImageColorSpace();
        
        /// <summary>
        /// Takes a path, not an id, so it can be called before any image is loaded.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809876)]
        bool IsCMYKFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The list is one BSTR. How paths are separated inside it is decided by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809877)]
        GdPictureStatus TiffMergeFileList([In()] [MarshalAs(UnmanagedType.BStr)] string sFilesList, [In()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, [In()] TifCompression nModeCompression = TifCompression.CompressionLZW);
        
        /// <summary>
        /// Same size and interpolation arguments as ResizeImage, with an image id in front.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809878)]
        GdPictureStatus GetResizedImage([In()] int nImageID, [In()] int nNewImageWidth, [In()] int nNewImageHeight, [In()] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        
        /// <summary>
        /// Writes a profile to the given BSTR path and returns GdPictureStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809879)]
        GdPictureStatus ICCExportToFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// No arguments. ICCImageHasProfile shows the state afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809880)]
        GdPictureStatus ICCRemove();
        
        /// <summary>
        /// Attaches a profile read from a path.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809881)]
        GdPictureStatus ICCAddFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Bool query with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809882)]
        bool ICCImageHasProfile();
        
        /// <summary>
        /// Works on a file path rather than on an image id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809883)]
        GdPictureStatus ICCRemoveProfileToFile([In()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Image path first and profile path second. Both are BSTRs, so swapping them compiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809884)]
        GdPictureStatus ICCAddProfileToFile([In()] [MarshalAs(UnmanagedType.BStr)] string sImagePath, [In()] [MarshalAs(UnmanagedType.BStr)] string sProfilePath);
        
        /// <summary>
        /// The remap table is passed by reference. Its length and layout are set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809885)]
        GdPictureStatus SetColorRemap([In()] [Out()] ref Array arRemapTable);
        
        /// <summary>
        /// Fills arHistoR through a by-reference SAFEARRAY. The bin count is set by the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809886)]
        GdPictureStatus HistogramGetRed([In()] [Out()] ref Array arHistoR);
        
        /// <summary>
        /// Green histogram through its own by-reference array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809887)]
        GdPictureStatus HistogramGetGreen([In()] [Out()] ref Array arHistoG);
        
        /// <summary>
        /// Blue histogram through its own by-reference array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809888)]
        GdPictureStatus HistogramGetBlue([In()] [Out()] ref Array arHistoB);
        
        /// <summary>
        /// Alpha histogram through its own by-reference array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809889)]
        GdPictureStatus HistogramGetAlpha([In()] [Out()] ref Array arHistoA);
        
        /// <summary>
        /// The four histograms come back in alpha, red, green, blue order, each through its own
        /// by-reference array.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809890)]
        GdPictureStatus HistogramGetARGB([In()] [Out()] ref Array arHistoA, [In()] [Out()] ref Array arHistoR, [In()] [Out()] ref Array arHistoG, [In()] [Out()] ref Array arHistoB);
        
        /// <summary>
        /// A single by-reference array, rather than one per channel as in HistogramGetARGB.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809891)]
        GdPictureStatus HistogramGet8Bpp([In()] [Out()] ref Array ArHistoPal);
        
        /// <summary>
        /// This switches the component's own codecs on or off for later load and save calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809892)]
        void DisableGdimgplugCodecs([In()] bool bDisable);
    }
}
