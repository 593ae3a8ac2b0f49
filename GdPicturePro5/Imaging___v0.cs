/*
 * Declares a managed view of a COM imaging server in which every member is an InternalCall stub
 * that the runtime routes through IDispatch by its DispId, so no call here runs managed code of
 * its own. Images live on the server side and travel as int values: the Create, CreateCloned,
 * CreateThumbnail and TiffCreateMultiPage members return them, and drawing, TIFF, PDF, template
 * and close members take them back as nImageID. Members with no ID argument can only act on state
 * kept inside the server object. Results come back as GdPictureStatus, bool or plain values, or
 * through ref arguments and SAFEARRAYs that the caller must initialise first. Several groups are
 * used as sequences, such as PdfNewPdf, then page and drawing calls, then PdfSavePdf, or
 * TwainPdfStart, TwainAddGdPictureImageToPdf, then TwainPdfStop.
 */
namespace GdPicturePro5 {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;
    
    
    /// <summary>
    /// The runtime binds this interface to the imaging COM object only through IDispatch, because
    /// it is declared InterfaceIsIDispatch. Each call is sent to IDispatch::Invoke with the
    /// member's DispId, not through a vtable slot. Reordering, adding or removing members here
    /// therefore does not shift any call. Changing a DispId does: it routes the call to whatever
    /// member the server has under the new number. The GUID must stay equal to the interface
    /// identifier in the server's type library, or the cast from the COM object to this interface
    /// fails. The TypeLibTypeAttribute flag FHidden is copied from the type library.
    /// </summary>
    [GuidAttribute("7DF2666F-C1E8-4245-90A0-2EBCD2403DD0")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ComImport()]
    public interface Imaging___v0 {
        
        /// <summary>
        /// Every member carries MethodImplOptions.InternalCall because a ComImport interface has no
        /// managed body; the runtime supplies the call stub. The DispId is the only link to the
        /// server's method, so it must be kept exactly as the type library gives it.
        /// </summary>
        [DispIdAttribute(1610809347)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetTransparencyColor([InAttribute()] Colors nColorARGB);
        
        /// <summary>
        /// Unlike SetTransparencyColor, which takes a Colors value, this takes the level as a plain
        /// int. The signature sets no range, so whether a value was accepted shows only in the
        /// returned GdPictureStatus.
        /// </summary>
        [DispIdAttribute(1610809348)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetTransparency([InAttribute()] int nTransparencyValue);
        
        /// <summary>
        /// The brightness percentage is an unbounded int. A negative value compiles just as a
        /// positive one does, and the server's answer comes back only as the GdPictureStatus.
        /// </summary>
        [DispIdAttribute(1610809349)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetBrightness([InAttribute()] int nBrightnessPct);
        
        /// <summary>
        /// This has the same single-int, status-returning shape as SetBrightness. Each adjustment
        /// is its own dispatch round trip, so changing brightness and contrast together takes two
        /// calls and two statuses to check.
        /// </summary>
        [DispIdAttribute(1610809350)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetContrast([InAttribute()] int nContrastPct);
        
        /// <summary>
        /// The gamma factor is an int, not a float. Passing 1.5 is a compile error, because C# has
        /// no implicit conversion from a floating-point value to int.
        /// </summary>
        [DispIdAttribute(1610809351)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetGammaCorrection([InAttribute()] int nGammaFactor);
        
        /// <summary>
        /// This follows the SetContrast pattern: one int percentage goes in and one GdPictureStatus
        /// comes out.
        /// </summary>
        [DispIdAttribute(1610809352)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetSaturation([InAttribute()] int nSaturationPct);
        
        /// <summary>
        /// The region is left, top, width, height, matching Crop. For example, a 50-by-20 block
        /// whose corner is at (10, 5) is passed as 10, 5, 50, 20, not as 10, 5, 60, 25.
        /// </summary>
        [DispIdAttribute(1610809353)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CopyRegionToClipboard([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// It takes no rectangle; CopyRegionToClipboard is the variant for part of the image.
        /// CreateImageFromClipboard reads clipboard content back as a new int image ID.
        /// </summary>
        [DispIdAttribute(1610809354)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CopyToClipboard();
        
        /// <summary>
        /// This returns void, so no GdPictureStatus reports a failure. An error HRESULT from the
        /// server reaches managed code as a COMException instead.
        /// </summary>
        [DispIdAttribute(1610809355)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DeleteClipboardData();
        
        /// <summary>
        /// The channel-flag getters C, M, Y and K take no arguments and each returns its own int,
        /// so reading all four costs four separate dispatch calls.
        /// </summary>
        [DispIdAttribute(1610809356)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsC();
        
        /// <summary>
        /// This is the second of the four channel-flag getters, with the same argument-free int
        /// result.
        /// </summary>
        [DispIdAttribute(1610809357)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsM();
        
        /// <summary>
        /// This is the third channel-flag getter; its int comes from a call independent of the
        /// other three.
        /// </summary>
        [DispIdAttribute(1610809358)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsY();
        
        /// <summary>
        /// This is the last channel-flag getter. Because these getters return plain ints, no
        /// GdPictureStatus accompanies them.
        /// </summary>
        [DispIdAttribute(1610809359)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsK();
        
        /// <summary>
        /// The three signed int adjustments go in red, green, blue order. Negative values compile,
        /// and since all three share a type, a transposed order compiles too.
        /// </summary>
        [DispIdAttribute(1610809360)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus AdjustRGB([InAttribute()] int nRedAdjust, [InAttribute()] int nGreenAdjust, [InAttribute()] int nBlueAdjust);
        
        /// <summary>
        /// Both colours are raw ARGB ints rather than Colors values, source first and destination
        /// second. An int such as -16777216 can be passed directly, whereas a Colors member needs a
        /// cast to int.
        /// </summary>
        [DispIdAttribute(1610809361)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColor([InAttribute()] int nARGBColorSrc, [InAttribute()] int nARGBColorDst);
        
        /// <summary>
        /// The Keep and Remove calls take no arguments. The channel is chosen by choosing the
        /// member, since none of these calls takes the channel as a parameter.
        /// </summary>
        [DispIdAttribute(1610809362)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus KeepRedComponent();
        
        /// <summary>
        /// This is the green counterpart of KeepRedComponent, with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809363)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus KeepGreenComponent();
        
        /// <summary>
        /// This is the blue counterpart, with the same argument-free, status-returning shape.
        /// </summary>
        [DispIdAttribute(1610809364)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus KeepBlueComponent();
        
        /// <summary>
        /// The Remove calls mirror the Keep calls one for one, again with the channel chosen by
        /// member rather than by argument.
        /// </summary>
        [DispIdAttribute(1610809365)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RemoveRedComponent();
        
        /// <summary>
        /// This is the green counterpart of RemoveRedComponent.
        /// </summary>
        [DispIdAttribute(1610809366)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RemoveGreenComponent();
        
        /// <summary>
        /// This is the blue counterpart of RemoveRedComponent.
        /// </summary>
        [DispIdAttribute(1610809367)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RemoveBlueComponent();
        
        /// <summary>
        /// nFactor is a float. An int literal such as 2 converts implicitly, but a double such as
        /// 0.5 needs an f suffix or a cast. The scale calls are declared blue, green, red, which
        /// does not matter because dispatch uses the DispId.
        /// </summary>
        [DispIdAttribute(1610809368)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleBlueComponent([InAttribute()] float nFactor);
        
        /// <summary>
        /// This takes the same float factor as ScaleBlueComponent; only the DispId differs.
        /// </summary>
        [DispIdAttribute(1610809369)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleGreenComponent([InAttribute()] float nFactor);
        
        /// <summary>
        /// This is the red member of the scale trio, again with one float factor.
        /// </summary>
        [DispIdAttribute(1610809370)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleRedComponent([InAttribute()] float nFactor);
        
        /// <summary>
        /// The five SwapColorsRGBto calls take no arguments. The suffix alone picks the channel
        /// order, so changing the order means calling a different member.
        /// </summary>
        [DispIdAttribute(1610809371)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoBRG();
        
        /// <summary>
        /// This is another fixed channel order; like the rest of the swap group it has no
        /// parameters.
        /// </summary>
        [DispIdAttribute(1610809372)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoGBR();
        
        /// <summary>
        /// This has the same argument-free swap shape, with a different suffix and DispId.
        /// </summary>
        [DispIdAttribute(1610809373)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoRBG();
        
        /// <summary>
        /// This has the same argument-free shape; each swap is one dispatch call returning its own
        /// status.
        /// </summary>
        [DispIdAttribute(1610809374)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoBGR();
        
        /// <summary>
        /// This is the last of the five swap members.
        /// </summary>
        [DispIdAttribute(1610809375)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoGRB();
        
        /// <summary>
        /// This is an argument-free palette conversion. ColorPaletteGetType and
        /// ColorPaletteGetColorsCount are the calls that expose the palette's type and size
        /// afterwards.
        /// </summary>
        [DispIdAttribute(1610809376)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteConvertToHalftone();
        
        /// <summary>
        /// The default -16777216 is the two's-complement int with bit pattern 0xFF000000. Read as
        /// ARGB, that is alpha 255 with red, green and blue all zero. The C# compiler inserts the
        /// default at each call site when the argument is omitted. Editing it here changes only
        /// callers compiled afterwards, and the server always sees just the value passed.
        /// </summary>
        [DispIdAttribute(1610809377)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteSetTransparentColor([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(-16777216)] int nColorARGB);
        
        /// <summary>
        /// This returns the colour as a raw int, not a Colors value. An int has no spare value
        /// meaning "none", so ColorPaletteHasTransparentColor is the separate call to consult about
        /// presence.
        /// </summary>
        [DispIdAttribute(1610809378)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ColorPaletteGetTransparentColor();
        
        /// <summary>
        /// The interop layer converts the server's VARIANT boolean into a managed bool.
        /// </summary>
        [DispIdAttribute(1610809379)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ColorPaletteHasTransparentColor();
        
        /// <summary>
        /// Both arguments are passed by reference as a SAFEARRAY and an int. The server may hand
        /// back a different array object, so read the array variable after the call, not a copy
        /// taken before it. C# requires both variables to be assigned before the call, even though
        /// they serve as outputs.
        /// </summary>
        [DispIdAttribute(1610809380)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteGet([InAttribute()] [OutAttribute()] ref System.Array nARGBColorsArray, [InAttribute()] [OutAttribute()] ref int nEntriesCount);
        
        /// <summary>
        /// This returns a ColorPaletteType. C# enums can hold any integer of their base type, so a
        /// value with no named member can still arrive, and a switch over it should have a default
        /// branch.
        /// </summary>
        [DispIdAttribute(1610809381)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        ColorPaletteType ColorPaletteGetType();
        
        /// <summary>
        /// This returns the count as a plain int. ColorPaletteGet also reports a count, through its
        /// nEntriesCount ref argument.
        /// </summary>
        [DispIdAttribute(1610809382)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ColorPaletteGetColorsCount();
        
        /// <summary>
        /// The array goes by reference, so the server may replace or resize it. Callers should not
        /// keep an earlier reference to it and assume it matches what was sent.
        /// </summary>
        [DispIdAttribute(1610809383)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteSet([InAttribute()] [OutAttribute()] ref System.Array nARGBColorsArray);
        
        /// <summary>
        /// All three results come back through ref ints, which C# requires to be initialised before
        /// the call. Nothing in the signature limits the input components to a range; the server
        /// decides how to treat values outside it.
        /// </summary>
        [DispIdAttribute(1610809384)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorRGBtoCMY([InAttribute()] int nRedValue, [InAttribute()] int nGreenValue, [InAttribute()] int nBlueValue, [InAttribute()] [OutAttribute()] ref int nCyanReturn, [InAttribute()] [OutAttribute()] ref int nMagentaReturn, [InAttribute()] [OutAttribute()] ref int nYellowReturn);
        
        /// <summary>
        /// This is the same pattern as the three-channel conversion, with a fourth ref int for
        /// black. All four outputs must be definitely assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809385)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorRGBtoCMYK([InAttribute()] int nRedValue, [InAttribute()] int nGreenValue, [InAttribute()] int nBlueValue, [InAttribute()] [OutAttribute()] ref int nCyanReturn, [InAttribute()] [OutAttribute()] ref int nMagentaReturn, [InAttribute()] [OutAttribute()] ref int nYellowReturn, [InAttribute()] [OutAttribute()] ref int nBlackReturn);
        
        /// <summary>
        /// This is the inverse shape of ColorRGBtoCMYK: four int inputs in cyan, magenta, yellow,
        /// black order and three ref int outputs, each of which must hold a value before the call.
        /// </summary>
        [DispIdAttribute(1610809386)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorCMYKtoRGB([InAttribute()] int nCyan, [InAttribute()] int nMagenta, [InAttribute()] int nYellow, [InAttribute()] int nBlack, [InAttribute()] [OutAttribute()] ref int nRedReturn, [InAttribute()] [OutAttribute()] ref int nGreenReturn, [InAttribute()] [OutAttribute()] ref int nBlueReturn);
        
        /// <summary>
        /// This takes three inputs and has no slot for black. When a K value exists, ColorCMYKtoRGB
        /// is the member that accepts it.
        /// </summary>
        [DispIdAttribute(1610809387)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorCMYtoRGB([InAttribute()] int nCyan, [InAttribute()] int nMagenta, [InAttribute()] int nYellow, [InAttribute()] [OutAttribute()] ref int nRedReturn, [InAttribute()] [OutAttribute()] ref int nGreenReturn, [InAttribute()] [OutAttribute()] ref int nBlueReturn);
        
        /// <summary>
        /// This overload takes and returns bytes, while ColorRGBtoHSLl takes ints. Pick the one
        /// that matches the caller's variable types, so that byte values are never narrowed from
        /// ints in calling code. Both return hue, saturation and lightness as floats.
        /// </summary>
        [DispIdAttribute(1610809388)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorRGBtoHSL([InAttribute()] byte nRedValue, [InAttribute()] byte nGreenValue, [InAttribute()] byte nBlueValue, [InAttribute()] [OutAttribute()] ref float nHueReturn, [InAttribute()] [OutAttribute()] ref float nSaturationReturn, [InAttribute()] [OutAttribute()] ref float nLightnessReturn);
        
        /// <summary>
        /// The int-typed twin of ColorRGBtoHSL. An int argument can carry values a byte cannot, and
        /// the signature does not bound them.
        /// </summary>
        [DispIdAttribute(1610809389)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorRGBtoHSLl([InAttribute()] int nRedValue, [InAttribute()] int nGreenValue, [InAttribute()] int nBlueValue, [InAttribute()] [OutAttribute()] ref float nHueReturn, [InAttribute()] [OutAttribute()] ref float nSaturationReturn, [InAttribute()] [OutAttribute()] ref float nLightnessReturn);
        
        /// <summary>
        /// The outputs are ref bytes, so each component reaches the caller already narrowed to
        /// 0..255 by the marshalled type. Use ColorHSLtoRGBl when int variables are wanted.
        /// </summary>
        [DispIdAttribute(1610809390)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorHSLtoRGB([InAttribute()] float nHueValue, [InAttribute()] float nSaturationValue, [InAttribute()] float nLightnessValue, [InAttribute()] [OutAttribute()] ref byte nRedReturn, [InAttribute()] [OutAttribute()] ref byte nGreenReturn, [InAttribute()] [OutAttribute()] ref byte nBlueReturn);
        
        /// <summary>
        /// The int-output twin of ColorHSLtoRGB. All three ref ints must be assigned before the
        /// call.
        /// </summary>
        [DispIdAttribute(1610809391)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorHSLtoRGBl([InAttribute()] float nHueValue, [InAttribute()] float nSaturationValue, [InAttribute()] float nLightnessValue, [InAttribute()] [OutAttribute()] ref int nRedReturn, [InAttribute()] [OutAttribute()] ref int nGreenReturn, [InAttribute()] [OutAttribute()] ref int nBlueReturn);
        
        /// <summary>
        /// This splits a packed RGB int into byte components. The byte and int variants differ only
        /// in output type. ColorGetARGBFromARGBValue is the one to use when an alpha byte is also
        /// needed.
        /// </summary>
        [DispIdAttribute(1610809392)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorGetRGBFromRGBValue([InAttribute()] int nRGBValue, [InAttribute()] [OutAttribute()] ref byte nRed, [InAttribute()] [OutAttribute()] ref byte nGreen, [InAttribute()] [OutAttribute()] ref byte nBlue);
        
        /// <summary>
        /// This is the same split as ColorGetRGBFromRGBValue, but into ref ints. For example,
        /// declare int r = 0, g = 0, b = 0 and pass ref r, ref g, ref b.
        /// </summary>
        [DispIdAttribute(1610809393)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorGetRGBFromRGBValuel([InAttribute()] int nRGBValue, [InAttribute()] [OutAttribute()] ref int nRed, [InAttribute()] [OutAttribute()] ref int nGreen, [InAttribute()] [OutAttribute()] ref int nBlue);
        
        /// <summary>
        /// Alpha is returned first, in argument order alpha, red, green, blue. Swapping variables
        /// in a call compiles without complaint, because all four have the same type.
        /// </summary>
        [DispIdAttribute(1610809394)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorGetARGBFromARGBValue([InAttribute()] int nARGBValue, [InAttribute()] [OutAttribute()] ref byte nAlpha, [InAttribute()] [OutAttribute()] ref byte nRed, [InAttribute()] [OutAttribute()] ref byte nGreen, [InAttribute()] [OutAttribute()] ref byte nBlue);
        
        /// <summary>
        /// This is the int-output variant of ColorGetARGBFromARGBValue; the four ref ints keep
        /// alpha, red, green, blue order.
        /// </summary>
        [DispIdAttribute(1610809395)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColorGetARGBFromARGBValuel([InAttribute()] int nARGBValue, [InAttribute()] [OutAttribute()] ref int nAlpha, [InAttribute()] [OutAttribute()] ref int nRed, [InAttribute()] [OutAttribute()] ref int nGreen, [InAttribute()] [OutAttribute()] ref int nBlue);
        
        /// <summary>
        /// This packs four components into one int in alpha, red, green, blue argument order. The
        /// lower-case name is kept as the type library spells it, since IDispatch can also bind by
        /// name.
        /// </summary>
        [DispIdAttribute(1610809396)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int argb([InAttribute()] int nAlpha, [InAttribute()] int nRed, [InAttribute()] int nGreen, [InAttribute()] int nBlue);
        
        /// <summary>
        /// This returns a packed colour without an alpha argument. Its result should not be assumed
        /// interchangeable with argb's, since the two take different component sets.
        /// </summary>
        [DispIdAttribute(1610809397)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetRGB([InAttribute()] int nRed, [InAttribute()] int nGreen, [InAttribute()] int nBlue);
        
        /// <summary>
        /// Both parameters are optional: nConfidence defaults to 100 and nSkipLinesCount to 0. The
        /// defaults are compiled into callers, so a call with no arguments always sends 100 and 0.
        /// </summary>
        [DispIdAttribute(1610809398)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropWhiteBorders([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(100)] int nConfidence, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nSkipLinesCount);
        
        /// <summary>
        /// This has the same optional defaults as CropWhiteBorders (100 and 0), and the same
        /// compile-time binding of those defaults.
        /// </summary>
        [DispIdAttribute(1610809399)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBlackBorders([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(100)] int nConfidence, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nSkipLinesCount);
        
        /// <summary>
        /// Unlike CropWhiteBorders and CropBlackBorders, this takes no confidence or skip-lines
        /// arguments. Tuning needs one of those or CropBordersEX.
        /// </summary>
        [DispIdAttribute(1610809400)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBorders();
        
        /// <summary>
        /// nConfidence has no default here, unlike the other border crops. Only nPixelReference is
        /// optional, defaulting to 1.
        /// </summary>
        [DispIdAttribute(1610809401)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBordersEX([InAttribute()] int nConfidence, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(1)] int nPixelReference);
        
        /// <summary>
        /// The arguments are left, top, width and height, not two corners. A caller holding right
        /// and bottom must subtract first. For example, left 10 and right 110 give a width of 100.
        /// </summary>
        [DispIdAttribute(1610809402)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus Crop([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This is a single-edge crop taking one int count. The four edge calls share this shape,
        /// and each returns its own status.
        /// </summary>
        [DispIdAttribute(1610809403)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropTop([InAttribute()] int nLines);
        
        /// <summary>
        /// This is the bottom-edge member of the single-edge crops; trimming two edges takes two
        /// calls.
        /// </summary>
        [DispIdAttribute(1610809404)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBottom([InAttribute()] int nLines);
        
        /// <summary>
        /// This is the left-edge member; the parameter is still named nLines on a vertical edge.
        /// </summary>
        [DispIdAttribute(1610809405)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropLeft([InAttribute()] int nLines);
        
        /// <summary>
        /// This is the right-edge member of the four; only the DispId and the edge differ.
        /// </summary>
        [DispIdAttribute(1610809406)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CropRight([InAttribute()] int nLines);
        
        /// <summary>
        /// nHDC is a device-context handle passed as a 32-bit int. The caller keeps ownership of
        /// the DC and must keep it valid for the whole call. Interpolation defaults to bilinear
        /// when omitted.
        /// </summary>
        [DispIdAttribute(1610809407)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageOnHDC([InAttribute()] int nHDC, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// This has the same layout as DisplayImageOnHDC, but the first int is a window handle. The
        /// destination rectangle is left, top, width, height.
        /// </summary>
        [DispIdAttribute(1610809408)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageOnHwnd([InAttribute()] int nHWND, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The destination rectangle comes first and the source rectangle second, each as left,
        /// top, width, height. Because all eight values are ints, swapping the two groups still
        /// compiles.
        /// </summary>
        [DispIdAttribute(1610809409)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageRectOnHDC([InAttribute()] int nHDC, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcWidth, [InAttribute()] int nSrcHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// This is the window-handle twin of DisplayImageRectOnHDC. The destination rectangle comes
        /// before the source rectangle, and interpolation defaults to bilinear.
        /// </summary>
        [DispIdAttribute(1610809410)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageRectOnHwnd([InAttribute()] int nHWND, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcWidth, [InAttribute()] int nSrcHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The return value and the argument are both BSTRs. The interop layer converts the managed
        /// string to and from a BSTR on each call.
        /// </summary>
        [DispIdAttribute(1610809411)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksumEAN13([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// This returns a bool, while BarCodeGetChecksumEAN13 returns a string. Both take the code
        /// as a BSTR.
        /// </summary>
        [DispIdAttribute(1610809412)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool BarCodeIsValidEAN13([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// This is string in, string out, like the EAN13 checksum call. BarCodeDraw25i has a
        /// bAddCheckSum flag of its own.
        /// </summary>
        [DispIdAttribute(1610809413)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum25i([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// This has the same string-to-string shape for code 39. BarCodeDraw39 likewise carries an
        /// optional bAddCheckSum.
        /// </summary>
        [DispIdAttribute(1610809414)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum39([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode);
        
        /// <summary>
        /// Argument order is code, position, height, then the optional checksum flag (false) and
        /// colour (black). The width is not a parameter here.
        /// </summary>
        [DispIdAttribute(1610809415)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDraw25i([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAddCheckSum, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB);
        
        /// <summary>
        /// The argument order matches BarCodeDraw25i: code, left, top, height, then the optional
        /// checksum flag (false) and colour (black).
        /// </summary>
        [DispIdAttribute(1610809416)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDraw39([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAddCheckSum, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB);
        
        /// <summary>
        /// There is no checksum flag, so the only optional argument is the colour. A bool passed
        /// after the height does not convert to Colors and fails to compile.
        /// </summary>
        [DispIdAttribute(1610809417)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDraw128([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB);
        
        /// <summary>
        /// nFontSize defaults to 0 when omitted; how the server treats 0 is not visible from this
        /// signature.
        /// </summary>
        [DispIdAttribute(1610809418)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDrawEAN13([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCode, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB);
        
        /// <summary>
        /// This takes an image ID and a destination rectangle but no source rectangle;
        /// DrawImageRect is the variant that adds one.
        /// </summary>
        [DispIdAttribute(1610809419)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImage([InAttribute()] int nImageID, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// nTransparency is an int between the image ID and the rectangle. A call written as for
        /// DrawImage shifts every coordinate one slot and leaves nDstHeight unfilled, which the
        /// compiler reports.
        /// </summary>
        [DispIdAttribute(1610809420)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageTransparency([InAttribute()] int nImageID, [InAttribute()] int nTransparency, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The second argument is a Colors value rather than an int level. An int variable needs an
        /// explicit cast to Colors, though the literal 0 converts to any enum implicitly.
        /// </summary>
        [DispIdAttribute(1610809421)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageTransparencyColor([InAttribute()] int nImageID, [InAttribute()] Colors nTransparentColor, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The point array goes by reference as a SAFEARRAY. The server may replace it, so reread
        /// the variable after the call.
        /// </summary>
        [DispIdAttribute(1610809422)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageClipped([InAttribute()] int nImageID, [InAttribute()] [OutAttribute()] ref System.Array arPoints);
        
        /// <summary>
        /// The destination rectangle comes first and the source rectangle second. For example,
        /// drawing the top-left 100-by-50 block at (10, 10) at double size passes 10, 10, 200, 100,
        /// then 0, 0, 100, 50.
        /// </summary>
        [DispIdAttribute(1610809423)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageRect([InAttribute()] int nImageID, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcWidth, [InAttribute()] int nSrcHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The three destination points go in argument order. nInterpolationMode comes before
        /// bAntiAlias, so a positional call that passes only a bool will not compile.
        /// </summary>
        [DispIdAttribute(1610809424)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageSkewing([InAttribute()] int nImageID, [InAttribute()] int nDstLeft1, [InAttribute()] int nDstTop1, [InAttribute()] int nDstLeft2, [InAttribute()] int nDstTop2, [InAttribute()] int nDstLeft3, [InAttribute()] int nDstTop3, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The angles are floats, while position, size and pen width are ints. The second angle is
        /// named as a sweep, whereas PdfDrawArc takes a start angle and an end angle as ints.
        /// </summary>
        [DispIdAttribute(1610809425)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawArc([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] float nStartAngle, [InAttribute()] float nSweepAngle, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The four control points go as eight ints in left, top pairs. The required pen width
        /// follows, then the optional colour and antialias flag.
        /// </summary>
        [DispIdAttribute(1610809426)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawBezier([InAttribute()] int nLeft1, [InAttribute()] int nTop1, [InAttribute()] int nLeft2, [InAttribute()] int nTop2, [InAttribute()] int nLeft3, [InAttribute()] int nTop3, [InAttribute()] int nLeft4, [InAttribute()] int nTop4, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// Unlike DrawLine, the colour here is required and comes before the optional pen width
        /// (default 1). Argument order differs between the shape methods, so match each signature
        /// separately.
        /// </summary>
        [DispIdAttribute(1610809427)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawCircle([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDiameter, [InAttribute()] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(1)] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The point array goes by reference and may be replaced by the server. Pen width is
        /// required; colour (black) and antialiasing (false) are optional.
        /// </summary>
        [DispIdAttribute(1610809428)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawCurves([InAttribute()] [OutAttribute()] ref System.Array arPoints, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// This has the same layout as DrawCircle, with width and height in place of the diameter.
        /// The colour is required and comes before the optional pen width.
        /// </summary>
        [DispIdAttribute(1610809429)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawEllipse([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(1)] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// Filled shapes take no pen width, so after the required colour the only optional argument
        /// is the antialias flag.
        /// </summary>
        [DispIdAttribute(1610809430)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawFillCircle([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDiameter, [InAttribute()] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// This is the fill counterpart of DrawEllipse; the colour is required here as well.
        /// </summary>
        [DispIdAttribute(1610809431)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawFillEllipse([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// Unlike the filled circle and ellipse, this takes an optional colour, defaulting to
        /// black.
        /// </summary>
        [DispIdAttribute(1610809432)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawFillRectangle([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// Both the point array and nEndColor go by reference, so a literal cannot be passed for
        /// the end colour; it must be a variable. nStartColor goes by value.
        /// </summary>
        [DispIdAttribute(1610809433)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawGradientCurves([InAttribute()] [OutAttribute()] ref System.Array arPoints, [InAttribute()] int nPenWidth, [InAttribute()] Colors nStartColor, [InAttribute()] [OutAttribute()] ref Colors nEndColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// Both end colours go by value here, unlike DrawGradientCurves, where the end colour is a
        /// ref. The line runs from the Src point to the Dst point.
        /// </summary>
        [DispIdAttribute(1610809434)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawGradientLine([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nPenWidth, [InAttribute()] Colors nStartColor, [InAttribute()] Colors nEndColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The two step values are plain ints, so zero or negative steps compile. The pen width is
        /// required and the colour is optional.
        /// </summary>
        [DispIdAttribute(1610809435)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawGrid([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] int nHorizontalStep, [InAttribute()] int nVerticalStep, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB);
        
        /// <summary>
        /// This takes a start point (nSrcLeft, nSrcTop) and an end point (nDstLeft, nDstTop) rather
        /// than a rectangle. A line from (0, 0) to (100, 50) is passed as 0, 0, 100, 50.
        /// </summary>
        [DispIdAttribute(1610809436)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawLine([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The parameter list is identical to DrawLine's, so switching between the two needs no
        /// argument changes.
        /// </summary>
        [DispIdAttribute(1610809437)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawLineArrow([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The pen width is required and comes before the optional colour. DrawCircle and
        /// DrawEllipse reverse this: colour required first, pen width optional.
        /// </summary>
        [DispIdAttribute(1610809438)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRectangle([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The float angle comes first, ahead of the rectangle. There is no pen width, unlike
        /// DrawRotatedRectangle.
        /// </summary>
        [DispIdAttribute(1610809439)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedFillRectangle([InAttribute()] float nAngle, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// This is the outline form of DrawRotatedFillRectangle, adding a required pen width after
        /// the rectangle.
        /// </summary>
        [DispIdAttribute(1610809440)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedRectangle([InAttribute()] float nAngle, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] int nPenWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// nFocusScale is the only float argument. Passing an int literal converts implicitly, so a
        /// wrong argument order may still compile.
        /// </summary>
        [DispIdAttribute(1610809441)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawSpotLight([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nRadiusX, [InAttribute()] int nRadiusY, [InAttribute()] int nHotX, [InAttribute()] int nHotY, [InAttribute()] float nFocusScale, [InAttribute()] Colors nStartColor, [InAttribute()] Colors nEndColor);
        
        /// <summary>
        /// The texture comes from a file path passed as a BSTR; DrawTextTexture takes a path of the
        /// same kind.
        /// </summary>
        [DispIdAttribute(1610809442)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTexturedLine([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nPenWidth, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// sFontName defaults to "Arial". That default string is stored in each caller's assembly
        /// when the argument is omitted. The optional arguments run style, colour, font name, then
        /// antialiasing.
        /// </summary>
        [DispIdAttribute(1610809443)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedText([InAttribute()] float nAngle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// This has the same defaults as DrawRotatedText, plus nBackColor (White). In the signature
        /// nBackColor sits after the font name and before antialiasing.
        /// </summary>
        [DispIdAttribute(1610809444)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedTextBackColor([InAttribute()] float nAngle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nColorARGB, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.White)] Colors nBackColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The text colour is named nTextARGBColor but is still a Colors value. The optional
        /// arguments run style, colour, font name, antialias, as in DrawRotatedText without the
        /// angle.
        /// </summary>
        [DispIdAttribute(1610809445)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawText([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nTextARGBColor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The font name comes before the size and style, whereas the drawing calls put the size
        /// before the name. Match this order when reusing arguments.
        /// </summary>
        [DispIdAttribute(1610809446)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float GetTextHeight([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [InAttribute()] int nFontSize, [InAttribute()] FontStyle nFontStyle);
        
        /// <summary>
        /// The argument order matches GetTextHeight, with the font name before size and style. The
        /// result is a float, not an int.
        /// </summary>
        [DispIdAttribute(1610809447)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float GetTextWidth([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [InAttribute()] int nFontSize, [InAttribute()] FontStyle nFontStyle);
        
        /// <summary>
        /// This is DrawText plus an optional back colour (White), placed after the font name and
        /// before the antialias flag.
        /// </summary>
        [DispIdAttribute(1610809448)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextBackColor([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nTextARGBColor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.White)] Colors nBackColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// nAlignment is a bare int defaulting to 1, not an enum, so any int compiles. bDrawTextBox
        /// comes before bAntiAlias, and both default to false.
        /// </summary>
        [DispIdAttribute(1610809449)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextBox([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nLeft, [InAttribute()] int nTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(1)] int nAlignment, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nTextARGBColor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bDrawTextBox, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The two colours come right after the position, so the font size moves to the sixth slot
        /// instead of the fourth as in DrawText.
        /// </summary>
        [DispIdAttribute(1610809450)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextGradient([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] Colors nStartColor, [InAttribute()] Colors nEndColor, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// The texture path sits between the position and the font size, and there is no colour
        /// argument.
        /// </summary>
        [DispIdAttribute(1610809451)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextTexture([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// This takes an image ID where DrawTextTexture takes a file path. Apart from that, the
        /// argument lists match.
        /// </summary>
        [DispIdAttribute(1610809452)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextTextureFromGdPictureImage([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nImageID, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(FontStyle.FontStyleRegular)] FontStyle nFontStyle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("Arial")] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bAntiAlias);
        
        /// <summary>
        /// This is void and argument-free; FiltersToZone is the variant that carries a rectangle.
        /// </summary>
        [DispIdAttribute(1610809453)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FiltersToImage();
        
        /// <summary>
        /// This returns nothing, so the signature has no way of reporting bad zone values to the
        /// caller.
        /// </summary>
        [DispIdAttribute(1610809454)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FiltersToZone([InAttribute()] int nLeft, [InAttribute()] int nTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This takes nine ints in order 1 to 9 and returns an int. MatrixFilter3x3x then takes
        /// that int as its input or output matrix argument.
        /// </summary>
        [DispIdAttribute(1610809455)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int MatrixCreate3x3x([InAttribute()] int n1PixelValue, [InAttribute()] int n2PixelValue, [InAttribute()] int n3PixelValue, [InAttribute()] int n4PixelValue, [InAttribute()] int n5PixelValue, [InAttribute()] int n6PixelValue, [InAttribute()] int n7PixelValue, [InAttribute()] int n8PixelValue, [InAttribute()] int n9PixelValue);
        
        /// <summary>
        /// Both matrix arguments are the int values returned by MatrixCreate3x3x. Any int compiles,
        /// so a raw number is not rejected at compile time.
        /// </summary>
        [DispIdAttribute(1610809456)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus MatrixFilter3x3x([InAttribute()] int nMatrix3x3xIN, [InAttribute()] int nMatrix3x3xOUT);
        
        /// <summary>
        /// This is an argument-free effect returning one GdPictureStatus. Chaining several Fx calls
        /// means one dispatch and one status per effect.
        /// </summary>
        [DispIdAttribute(1610809457)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxParasite();
        
        /// <summary>
        /// This is argument-free; FxDilate is a separate member with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809458)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDilate8();
        
        /// <summary>
        /// This takes one float factor; FxSwirl takes the same single float.
        /// </summary>
        [DispIdAttribute(1610809459)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxTwirl([InAttribute()] float nFactor);
        
        /// <summary>
        /// This has the same float shape as FxTwirl; an int literal converts implicitly.
        /// </summary>
        [DispIdAttribute(1610809460)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSwirl([InAttribute()] float nFactor);
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809461)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxMirrorRounded();
        
        /// <summary>
        /// Wave width comes first and wave height second, both ints. FxvWaves takes the same pair
        /// in the same order.
        /// </summary>
        [DispIdAttribute(1610809462)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxhWaves([InAttribute()] int nWidthWave, [InAttribute()] int nHeightWave);
        
        /// <summary>
        /// This takes the same int pair as FxhWaves. Since both are ints, reversing them compiles.
        /// </summary>
        [DispIdAttribute(1610809463)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxvWaves([InAttribute()] int nWidthWave, [InAttribute()] int nHeightWave);
        
        /// <summary>
        /// This is argument-free, so no strength can be passed, unlike FxSoften, which takes an
        /// int.
        /// </summary>
        [DispIdAttribute(1610809464)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxBlur();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809465)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxScanLine();
        
        /// <summary>
        /// This is argument-free. FxColorize is the member that takes hue, saturation and
        /// luminosity.
        /// </summary>
        [DispIdAttribute(1610809466)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSepia();
        
        /// <summary>
        /// All three float arguments are optional, with defaults 0, 50 and 100 in hue, saturation,
        /// luminosity order.
        /// </summary>
        [DispIdAttribute(1610809467)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxColorize([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0f)] float nHue, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(50f)] float nSaturation, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(100f)] float nLuminosity);
        
        /// <summary>
        /// This is argument-free; the other dilate member is FxDilate8.
        /// </summary>
        [DispIdAttribute(1610809468)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDilate();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809469)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxStretchContrast();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809470)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEqualizeIntensity();
        
        /// <summary>
        /// This is an argument-free effect; there is no region parameter.
        /// </summary>
        [DispIdAttribute(1610809471)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxNegative();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809472)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxFire();
        
        /// <summary>
        /// This is argument-free and takes no rectangle or coordinates.
        /// </summary>
        [DispIdAttribute(1610809473)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxRedEyesCorrection();
        
        /// <summary>
        /// nSoftenValue is an unbounded int. ConvertBitonalToGrayScale has an int parameter of the
        /// same name, which defaults to 100 there.
        /// </summary>
        [DispIdAttribute(1610809474)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSoften([InAttribute()] int nSoftenValue);
        
        /// <summary>
        /// This is argument-free; FxEmbossColor is the variant that takes a colour.
        /// </summary>
        [DispIdAttribute(1610809475)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmboss();
        
        /// <summary>
        /// The colour is a raw int, not a Colors value, so a Colors member needs a cast to int.
        /// </summary>
        [DispIdAttribute(1610809476)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmbossColor([InAttribute()] int nRGBColor);
        
        /// <summary>
        /// This is argument-free; FxEmbossMoreColor is its coloured twin.
        /// </summary>
        [DispIdAttribute(1610809477)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmbossMore();
        
        /// <summary>
        /// This takes the same raw int colour as FxEmbossColor.
        /// </summary>
        [DispIdAttribute(1610809478)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmbossMoreColor([InAttribute()] int nRGBColor);
        
        /// <summary>
        /// This is argument-free; FxEngraveColor adds a colour.
        /// </summary>
        [DispIdAttribute(1610809479)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngrave();
        
        /// <summary>
        /// This takes a raw int colour, like the emboss colour variants.
        /// </summary>
        [DispIdAttribute(1610809480)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngraveColor([InAttribute()] int nRGBColor);
        
        /// <summary>
        /// This is argument-free; FxEngraveMoreColor adds a colour.
        /// </summary>
        [DispIdAttribute(1610809481)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngraveMore();
        
        /// <summary>
        /// This takes a raw int colour and is the last of the four colour-taking emboss and engrave
        /// calls.
        /// </summary>
        [DispIdAttribute(1610809482)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngraveMoreColor([InAttribute()] int nRGBColor);
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809483)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEdgeEnhance();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809484)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxConnectedContour();
        
        /// <summary>
        /// This is argument-free, so no amount can be passed.
        /// </summary>
        [DispIdAttribute(1610809485)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxAddNoise();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809486)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxContour();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809487)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxRelief();
        
        /// <summary>
        /// This is an argument-free effect; the dilate calls are separate members.
        /// </summary>
        [DispIdAttribute(1610809488)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxErode();
        
        /// <summary>
        /// This is argument-free; FxSharpenMore is a separate member with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809489)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSharpen();
        
        /// <summary>
        /// This is argument-free and has its own DispId.
        /// </summary>
        [DispIdAttribute(1610809490)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSharpenMore();
        
        /// <summary>
        /// This is argument-free; FxDiffuseMore is a separate member.
        /// </summary>
        [DispIdAttribute(1610809491)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDiffuse();
        
        /// <summary>
        /// This is argument-free and has its own DispId.
        /// </summary>
        [DispIdAttribute(1610809492)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDiffuseMore();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809493)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSmooth();
        
        /// <summary>
        /// This is an argument-free effect with a status result.
        /// </summary>
        [DispIdAttribute(1610809494)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxAqua();
        
        /// <summary>
        /// This is argument-free, so no block size can be passed.
        /// </summary>
        [DispIdAttribute(1610809495)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxPixelize();
        
        /// <summary>
        /// This is argument-free. ConvertTo8BppGrayScale is a separate member with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809496)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxGrayscale();
        
        /// <summary>
        /// nMode is a short with default 1. The literal is written (short)1 because
        /// DefaultParameterValue must match the parameter's type exactly.
        /// </summary>
        [DispIdAttribute(1610809497)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxBlackNWhite([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)1)] short nMode);
        
        /// <summary>
        /// The parameter is spelled nTreshold, as in the type library. Named-argument calls must
        /// use that spelling.
        /// </summary>
        [DispIdAttribute(1610809498)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus FxBlackNWhiteT([InAttribute()] int nTreshold);
        
        /// <summary>
        /// This takes a UnitMode value; FontGetUnit returns the same enum type.
        /// </summary>
        [DispIdAttribute(1610809499)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FontSetUnit([InAttribute()] UnitMode nUnitMode);
        
        /// <summary>
        /// This returns a UnitMode; like any enum result, it may carry an integer with no named
        /// member.
        /// </summary>
        [DispIdAttribute(1610809500)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        UnitMode FontGetUnit();
        
        /// <summary>
        /// This returns the font count as an int; FontGetName takes an int index.
        /// </summary>
        [DispIdAttribute(1610809501)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int FontGetCount();
        
        /// <summary>
        /// The font index is an int and the name comes back as a BSTR. Use FontGetCount for the
        /// number of fonts.
        /// </summary>
        [DispIdAttribute(1610809502)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FontGetName([InAttribute()] int nFontNo);
        
        /// <summary>
        /// This takes a font name and a FontStyle. Calling it before DrawText with a non-regular
        /// style gives a bool answer rather than relying on the draw call's status alone.
        /// </summary>
        [DispIdAttribute(1610809503)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool FontIsStyleAvailable([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [InAttribute()] FontStyle nFontStyle);
        
        /// <summary>
        /// This returns the width as an int; GetWidthMM returns a float.
        /// </summary>
        [DispIdAttribute(1610809504)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetWidth();
        
        /// <summary>
        /// This returns the height as an int; GetHeightMM returns a float.
        /// </summary>
        [DispIdAttribute(1610809505)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetHeight();
        
        /// <summary>
        /// This returns a float. It is declared before GetWidthMM, the reverse of GetWidth and
        /// GetHeight, which has no effect under DispId binding.
        /// </summary>
        [DispIdAttribute(1610809506)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float GetHeightMM();
        
        /// <summary>
        /// This is the float width companion of GetHeightMM.
        /// </summary>
        [DispIdAttribute(1610809507)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float GetWidthMM();
        
        /// <summary>
        /// This returns the format as a BSTR, which the interop layer converts to a managed string.
        /// </summary>
        [DispIdAttribute(1610809508)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageFormat();
        
        /// <summary>
        /// This is the string form. GetPixelFormat returns the PixelFormats enum, and GetPixelDepth
        /// returns an int.
        /// </summary>
        [DispIdAttribute(1610809509)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPixelFormatString();
        
        /// <summary>
        /// This is the enum form of the pixel format; integer values with no named member can still
        /// arrive.
        /// </summary>
        [DispIdAttribute(1610809510)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        PixelFormats GetPixelFormat();
        
        /// <summary>
        /// This returns the depth as an int; ConvertToPixelFormatCR also takes an int depth.
        /// </summary>
        [DispIdAttribute(1610809511)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetPixelDepth();
        
        /// <summary>
        /// This is a bool query with no arguments.
        /// </summary>
        [DispIdAttribute(1610809512)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool IsPixelFormatIndexed();
        
        /// <summary>
        /// This is a bool query with no arguments.
        /// </summary>
        [DispIdAttribute(1610809513)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool IsPixelFormatHasAlpha();
        
        /// <summary>
        /// This is a float getter; SetHorizontalResolution takes a float.
        /// </summary>
        [DispIdAttribute(1610809514)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float GetHorizontalResolution();
        
        /// <summary>
        /// This is the float getter paired with SetVerticalResolution.
        /// </summary>
        [DispIdAttribute(1610809515)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float GetVerticalResolution();
        
        /// <summary>
        /// This takes a float, so 300 and 299.5 both compile. The outcome is the returned
        /// GdPictureStatus.
        /// </summary>
        [DispIdAttribute(1610809516)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetHorizontalResolution([InAttribute()] float nHorizontalresolution);
        
        /// <summary>
        /// This is the vertical twin of SetHorizontalResolution; setting both takes two calls.
        /// </summary>
        [DispIdAttribute(1610809517)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetVerticalResolution([InAttribute()] float nVerticalresolution);
        
        /// <summary>
        /// This returns the frame count as an int; GifSelectFrame takes a frame number.
        /// </summary>
        [DispIdAttribute(1610809518)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GifGetFrameCount();
        
        /// <summary>
        /// This returns the loop count as an int.
        /// </summary>
        [DispIdAttribute(1610809519)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GifGetLoopCount();
        
        /// <summary>
        /// The frame-delay array goes by reference as a SAFEARRAY, so the server can allocate or
        /// replace it. Read it from the variable after the call.
        /// </summary>
        [DispIdAttribute(1610809520)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GifGetFrameDelay([InAttribute()] [OutAttribute()] ref System.Array arFrameDelay);
        
        /// <summary>
        /// This takes one int frame number; GifGetFrameCount supplies the count.
        /// </summary>
        [DispIdAttribute(1610809521)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GifSelectFrame([InAttribute()] int nFrame);
        
        /// <summary>
        /// This has the same optional ARGB int default as ColorPaletteSetTransparentColor.
        /// </summary>
        [DispIdAttribute(1610809522)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GifSetTransparency([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(-16777216)] int nColorARGB);
        
        /// <summary>
        /// nHDC is a device-context handle passed as an int. The caller keeps ownership of it.
        /// </summary>
        [DispIdAttribute(1610809523)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GifDisplayAnimatedGif([InAttribute()] int nHDC, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// Each of the CreateClonedImage variants returns an int image ID for a new image. That ID
        /// is what CloseImage accepts.
        /// </summary>
        [DispIdAttribute(1610809524)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateClonedImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// This has the same shape as CreateClonedImage: one source ID in, one new ID out.
        /// </summary>
        [DispIdAttribute(1610809525)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateClonedImageI([InAttribute()] int nImageID);
        
        /// <summary>
        /// This has the same ID-in, ID-out shape as CreateClonedImage.
        /// </summary>
        [DispIdAttribute(1610809526)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateClonedImageARGB([InAttribute()] int nImageID);
        
        /// <summary>
        /// The source rectangle is left, top, width, height on the image given by nImageID.
        /// </summary>
        [DispIdAttribute(1610809527)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateClonedImageArea([InAttribute()] int nImageID, [InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// The byte array goes by reference although it is input data. Because of that, C# needs a
        /// System.Array variable, not an expression.
        /// </summary>
        [DispIdAttribute(1610809528)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromByteArray([InAttribute()] [OutAttribute()] ref System.Array arBytes);
        
        /// <summary>
        /// This takes the same ref-array input as CreateImageFromByteArray but has its own DispId.
        /// The ICM suffix recurs on the File, Stream, String and template calls.
        /// </summary>
        [DispIdAttribute(1610809529)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromByteArrayICM([InAttribute()] [OutAttribute()] ref System.Array arBytes);
        
        /// <summary>
        /// This is argument-free; the result is an int image ID.
        /// </summary>
        [DispIdAttribute(1610809530)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromClipboard();
        
        /// <summary>
        /// The DIB is passed as a 32-bit int; TwainAcquireToDib returns an int of the same kind.
        /// </summary>
        [DispIdAttribute(1610809531)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromDIB([InAttribute()] int nDib);
        
        /// <summary>
        /// The GDI+ image is passed as an int; GetGdiplusImage returns one.
        /// </summary>
        [DispIdAttribute(1610809532)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromGdiPlusImage([InAttribute()] int nGdiPlusImage);
        
        /// <summary>
        /// The path goes as a BSTR; the int result is an image ID.
        /// </summary>
        [DispIdAttribute(1610809533)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This is the ICM twin of CreateImageFromFile, with the same BSTR path.
        /// </summary>
        [DispIdAttribute(1610809534)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromFileICM([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The bitmap handle is passed as an int; GetHBitmap returns an int of this kind.
        /// </summary>
        [DispIdAttribute(1610809535)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromHBitmap([InAttribute()] int hBitmap);
        
        /// <summary>
        /// The icon handle is passed as an int; GetHICON returns one.
        /// </summary>
        [DispIdAttribute(1610809536)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromHICON([InAttribute()] int hicon);
        
        /// <summary>
        /// hwnd is optional and defaults to 0 when omitted; GetDesktopHwnd returns an int handle.
        /// </summary>
        [DispIdAttribute(1610809537)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromHwnd([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int hwnd);
        
        /// <summary>
        /// oPicture is marshalled as a VARIANT (UnmanagedType.Struct on an object). Any object that
        /// marshals to a VARIANT compiles, including one of the wrong kind.
        /// </summary>
        [DispIdAttribute(1610809538)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromPicture([InAttribute()] [MarshalAs(UnmanagedType.Struct)] object oPicture);
        
        /// <summary>
        /// The stream is passed as a raw IUnknown, so the compiler does not check what interface it
        /// carries.
        /// </summary>
        [DispIdAttribute(1610809539)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromStream([InAttribute()] [MarshalAs(UnmanagedType.IUnknown)] object oStream);
        
        /// <summary>
        /// This is the ICM twin of CreateImageFromStream, with the same raw IUnknown marshalling.
        /// </summary>
        [DispIdAttribute(1610809540)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromStreamICM([InAttribute()] [MarshalAs(UnmanagedType.IUnknown)] object oStream);
        
        /// <summary>
        /// This takes a BSTR image string and returns an int image ID.
        /// </summary>
        [DispIdAttribute(1610809541)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromString([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImageString);
        
        /// <summary>
        /// This is the ICM twin of CreateImageFromString.
        /// </summary>
        [DispIdAttribute(1610809542)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromStringICM([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImageString);
        
        /// <summary>
        /// sLogin and sPassword default to empty strings and nFTPPort to 21, the standard FTP
        /// control port. All of these defaults are compiled into the caller.
        /// </summary>
        [DispIdAttribute(1610809543)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromFTP([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sHost, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sLogin, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sPassword, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(21)] int nFTPPort);
        
        /// <summary>
        /// The host and path are separate arguments, with nHTTPPort defaulting to 80, the standard
        /// HTTP port.
        /// </summary>
        [DispIdAttribute(1610809544)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromURL([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sHost, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(80)] int nHTTPPort);
        
        /// <summary>
        /// nPixelFormat is a short defaulting to 32, written as (short)32 because the default's
        /// type must match the parameter. The back colour defaults to black.
        /// </summary>
        [DispIdAttribute(1610809545)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateNewImage([InAttribute()] int nWidth, [InAttribute()] int nHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)32)] short nPixelFormat, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nBackColor);
        
        /// <summary>
        /// This takes an image ID; GetNativeImage returns one of the same kind.
        /// </summary>
        [DispIdAttribute(1610809546)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetNativeImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// The ADRCreateTemplate methods return an int template ID. ADRAddImageToTemplate,
        /// ADRDeleteTemplate and the tag methods then take that ID.
        /// </summary>
        [DispIdAttribute(1610809547)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRCreateTemplateFromFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This is the ICM twin of ADRCreateTemplateFromFile.
        /// </summary>
        [DispIdAttribute(1610809548)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRCreateTemplateFromFileICM([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This builds from an existing image ID and returns a template ID.
        /// </summary>
        [DispIdAttribute(1610809549)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRCreateTemplateFromGdPictureImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// The template ID comes first and the image ID second. Both are ints, so swapping them
        /// compiles.
        /// </summary>
        [DispIdAttribute(1610809550)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ADRAddImageToTemplate([InAttribute()] int nTemplateID, [InAttribute()] int nImageID);
        
        /// <summary>
        /// This returns a bool rather than a GdPictureStatus.
        /// </summary>
        [DispIdAttribute(1610809551)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ADRDeleteTemplate([InAttribute()] int nTemplateID);
        
        /// <summary>
        /// The tag is a BSTR and success is a bool; ADRGetTemplateTag reads a tag back by template
        /// ID.
        /// </summary>
        [DispIdAttribute(1610809552)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ADRSetTemplateTag([InAttribute()] int nTemplateID, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sTemplateTag);
        
        /// <summary>
        /// The config path goes as a BSTR; success is a bool.
        /// </summary>
        [DispIdAttribute(1610809553)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ADRLoadTemplateConfig([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        
        /// <summary>
        /// This is the save counterpart of ADRLoadTemplateConfig and also returns a bool.
        /// </summary>
        [DispIdAttribute(1610809554)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ADRSaveTemplateConfig([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        
        /// <summary>
        /// This reads a tag as a string by template ID.
        /// </summary>
        [DispIdAttribute(1610809555)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ADRGetTemplateTag([InAttribute()] int nTemplateID);
        
        /// <summary>
        /// This returns the count as an int; ADRGetTemplateID maps positions to IDs.
        /// </summary>
        [DispIdAttribute(1610809556)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRGetTemplateCount();
        
        /// <summary>
        /// This maps a position in the template list to the template ID, which is not necessarily
        /// the same number. Use ADRGetTemplateCount for the upper bound.
        /// </summary>
        [DispIdAttribute(1610809557)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRGetTemplateID([InAttribute()] int nTemplateNo);
        
        /// <summary>
        /// This returns an int template ID for an image ID.
        /// </summary>
        [DispIdAttribute(1610809558)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRGetCloserTemplateForGdPictureImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// This is the same lookup from a file path given as a BSTR.
        /// </summary>
        [DispIdAttribute(1610809559)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRGetCloserTemplateForFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This returns an int template ID, like the other ADRGetCloserTemplate calls.
        /// </summary>
        [DispIdAttribute(1610809560)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ADRGetCloserTemplateForFileICM([InAttribute()] int sFilePath);
        
        /// <summary>
        /// This returns a double. The name ties it to the most recent closest-template lookup.
        /// </summary>
        [DispIdAttribute(1610809561)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double ADRGetLastRelevance();
        
        /// <summary>
        /// This returns an int ID that the Tiff page calls take as nImageID.
        /// </summary>
        [DispIdAttribute(1610809562)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TiffCreateMultiPageFromFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This is the ICM twin of TiffCreateMultiPageFromFile.
        /// </summary>
        [DispIdAttribute(1610809563)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TiffCreateMultiPageFromFileICM([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This starts from an existing image ID and returns an int ID.
        /// </summary>
        [DispIdAttribute(1610809564)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TiffCreateMultiPageFromGdPictureImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// This is a bool check taking an image ID.
        /// </summary>
        [DispIdAttribute(1610809565)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TiffIsMultiPage([InAttribute()] int nImageID);
        
        /// <summary>
        /// The first argument is the ID of the multipage image being extended, not of the page
        /// being added.
        /// </summary>
        [DispIdAttribute(1610809566)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffAppendPageFromFile([InAttribute()] int nImageID, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Two image IDs: the target first and the added page second. Both are ints, so a swap
        /// compiles.
        /// </summary>
        [DispIdAttribute(1610809567)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffAppendPageFromGdPictureImage([InAttribute()] int nImageID, [InAttribute()] int nAddImageID);
        
        /// <summary>
        /// nPosition comes between the target image ID and the source. Because both are ints,
        /// swapping them still compiles.
        /// </summary>
        [DispIdAttribute(1610809568)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffInsertPageFromFile([InAttribute()] int nImageID, [InAttribute()] int nPosition, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The target ID, position and source ID are all ints, so any two can be swapped without a
        /// compile error.
        /// </summary>
        [DispIdAttribute(1610809569)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffInsertPageFromGdPictureImage([InAttribute()] int nImageID, [InAttribute()] int nPosition, [InAttribute()] int nAddImageID);
        
        /// <summary>
        /// This takes an image ID followed by two page ints.
        /// </summary>
        [DispIdAttribute(1610809570)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSwapPages([InAttribute()] int nImageID, [InAttribute()] int nPage1, [InAttribute()] int nPage2);
        
        /// <summary>
        /// This takes an image ID followed by one page int.
        /// </summary>
        [DispIdAttribute(1610809571)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffDeletePage([InAttribute()] int nImageID, [InAttribute()] int nPage);
        
        /// <summary>
        /// Compression defaults to LZW when omitted. The same TifCompression default appears on the
        /// other TIFF save and merge methods.
        /// </summary>
        [DispIdAttribute(1610809572)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSaveMultiPageToFile([InAttribute()] int nImageID, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(TifCompression.CompressionLZW)] TifCompression nModeCompression);
        
        /// <summary>
        /// This returns the page count as an int for the given image ID.
        /// </summary>
        [DispIdAttribute(1610809573)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TiffGetPageCount([InAttribute()] int nImageID);
        
        /// <summary>
        /// This takes an image ID, then a page int; the signature does not state whether pages
        /// count from 0 or 1.
        /// </summary>
        [DispIdAttribute(1610809574)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSelectPage([InAttribute()] int nImageID, [InAttribute()] int nPage);
        
        /// <summary>
        /// This starts a native multipage file. TiffAddToNativeMultiPage and
        /// TiffCloseNativeMultiPage are its companion calls.
        /// </summary>
        [DispIdAttribute(1610809575)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSaveAsNativeMultiPage([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(TifCompression.CompressionLZW)] TifCompression nModeCompression);
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809576)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffCloseNativeMultiPage();
        
        /// <summary>
        /// This takes only an image ID; it has no path argument of its own.
        /// </summary>
        [DispIdAttribute(1610809577)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffAddToNativeMultiPage([InAttribute()] int nImageID);
        
        /// <summary>
        /// Two source paths, then the destination, all as BSTRs, so swapping the sources compiles.
        /// Compression defaults to LZW.
        /// </summary>
        [DispIdAttribute(1610809578)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffMerge2Files([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath1, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath2, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(TifCompression.CompressionLZW)] TifCompression nModeCompression);
        
        /// <summary>
        /// The file list goes by reference as a SAFEARRAY. TiffMergeFileList takes a single string
        /// instead.
        /// </summary>
        [DispIdAttribute(1610809579)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffMergeFiles([InAttribute()] [OutAttribute()] ref System.Array sFilesPath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(TifCompression.CompressionLZW)] TifCompression nModeCompression);
        
        /// <summary>
        /// This returns an int font ID, which PdfDrawText, PdfDrawTextAlign and PdfGetTextWidth
        /// take as nFontID.
        /// </summary>
        [DispIdAttribute(1610809580)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfAddFont([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFontName, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bBold, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bItalic);
        
        /// <summary>
        /// This returns an int image number, which PdfDrawImage and the PdfGetImage size calls take
        /// as nPdfImageNo.
        /// </summary>
        [DispIdAttribute(1610809581)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfAddImageFromFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImagePath);
        
        /// <summary>
        /// This takes an image ID and returns a PDF image number, the value PdfDrawImage expects.
        /// </summary>
        [DispIdAttribute(1610809582)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfAddImageFromGdPictureImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// nStartAngle and nEndAngle default to 0 and 360 (a full sweep), nRatio to 1 and the
        /// colour to 0. The angles here are ints, while DrawArc takes floats.
        /// </summary>
        [DispIdAttribute(1610809583)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawArc([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nRay, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nStartAngle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(360)] int nEndAngle, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(1f)] float nRatio, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bPie, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor);
        
        /// <summary>
        /// Position and size are floats, unlike DrawImage's ints, and the first argument is the PDF
        /// image number.
        /// </summary>
        [DispIdAttribute(1610809584)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawImage([InAttribute()] int nPdfImageNo, [InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nWidth, [InAttribute()] float nHeight);
        
        /// <summary>
        /// This returns the float height for a PDF image number.
        /// </summary>
        [DispIdAttribute(1610809585)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float PdfGetImageHeight([InAttribute()] int nPdfImageNo);
        
        /// <summary>
        /// This returns the float width for a PDF image number.
        /// </summary>
        [DispIdAttribute(1610809586)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float PdfGetImageWidth([InAttribute()] int nPdfImageNo);
        
        /// <summary>
        /// The border width is required. The int colour defaults to 0 and nRay to 0f, with nRay
        /// last, after the colour.
        /// </summary>
        [DispIdAttribute(1610809587)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawFillRectangle([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nWidth, [InAttribute()] float nHeight, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0f)] float nRay);
        
        /// <summary>
        /// Position, nRay and border width are floats, and the int colour defaults to 0. The result
        /// is void, so nothing reports a bad value.
        /// </summary>
        [DispIdAttribute(1610809588)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawCircle([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nRay, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor);
        
        /// <summary>
        /// The parameter list is the same as PdfDrawCircle's.
        /// </summary>
        [DispIdAttribute(1610809589)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawFillCircle([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nRay, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor);
        
        /// <summary>
        /// Three points go as six floats, then the border width and the optional int colour.
        /// </summary>
        [DispIdAttribute(1610809590)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawCurve([InAttribute()] float nDstLeft1, [InAttribute()] float nDstTop1, [InAttribute()] float nDstLeft2, [InAttribute()] float nDstTop2, [InAttribute()] float nDstLeft3, [InAttribute()] float nDstTop3, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor);
        
        /// <summary>
        /// The start point, end point and border width are all floats.
        /// </summary>
        [DispIdAttribute(1610809591)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawLine([InAttribute()] float nSrcLeft, [InAttribute()] float nSrcTop, [InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor);
        
        /// <summary>
        /// The parameter list is the same as PdfDrawFillRectangle's.
        /// </summary>
        [DispIdAttribute(1610809592)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawRectangle([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nWidth, [InAttribute()] float nHeight, [InAttribute()] float nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRGBColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0f)] float nRay);
        
        /// <summary>
        /// nRotation is an optional int defaulting to 0. The font is referenced by the ID that
        /// PdfAddFont returns.
        /// </summary>
        [DispIdAttribute(1610809593)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawText([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nFontID, [InAttribute()] int nFontSize, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nRotation);
        
        /// <summary>
        /// This returns a float width for a text, font ID and size; the argument order differs from
        /// PdfDrawText, which puts position first.
        /// </summary>
        [DispIdAttribute(1610809594)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float PdfGetTextWidth([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nFontID, [InAttribute()] int nFontSize);
        
        /// <summary>
        /// nTextAlign is a bare int with no enum, so any value compiles.
        /// </summary>
        [DispIdAttribute(1610809595)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfDrawTextAlign([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sText, [InAttribute()] int nFontID, [InAttribute()] int nFontSize, [InAttribute()] int nTextAlign);
        
        /// <summary>
        /// This is void and argument-free.
        /// </summary>
        [DispIdAttribute(1610809596)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfEndPage();
        
        /// <summary>
        /// This returns the current page as an int.
        /// </summary>
        [DispIdAttribute(1610809597)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfGetCurrentPage();
        
        /// <summary>
        /// This returns an int and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809598)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfNewPage();
        
        /// <summary>
        /// The result is a bool, not a GdPictureStatus. Title and producer default to empty
        /// strings, and creator and author default to "GdPicture ToolKit".
        /// </summary>
        [DispIdAttribute(1610809599)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PdfNewPdf([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sTitle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sCreator, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sAuthor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sProducer);
        
        /// <summary>
        /// This takes the same four metadata defaults as PdfNewPdf, after the image ID and
        /// destination path.
        /// </summary>
        [DispIdAttribute(1610809600)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus PdfCreateFromMultipageTIFF([InAttribute()] int nImageID, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPdfFileDest, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sTitle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sCreator, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sAuthor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sProducer);
        
        /// <summary>
        /// This is void and takes no path; PdfNewPdf is the call that receives one.
        /// </summary>
        [DispIdAttribute(1610809601)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSavePdf();
        
        /// <summary>
        /// This takes a float character spacing and returns void.
        /// </summary>
        [DispIdAttribute(1610809602)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetCharSpacing([InAttribute()] float nCharSpacing);
        
        /// <summary>
        /// The level is an int with no enum, so the signature does not limit its range.
        /// </summary>
        [DispIdAttribute(1610809603)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetCompressionLevel([InAttribute()] int nLevel);
        
        /// <summary>
        /// This is the int getter paired with PdfSetCompressionLevel.
        /// </summary>
        [DispIdAttribute(1610809604)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfGetCompressionLevel();
        
        /// <summary>
        /// The unit value is a bare int with no enum.
        /// </summary>
        [DispIdAttribute(1610809605)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetMeasurementUnits([InAttribute()] int nUnitValue);
        
        /// <summary>
        /// The orientation is an int here; PrintSetOrientation takes a short.
        /// </summary>
        [DispIdAttribute(1610809606)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetPageOrientation([InAttribute()] int nOrientation);
        
        /// <summary>
        /// This is the int getter paired with PdfSetPageOrientation.
        /// </summary>
        [DispIdAttribute(1610809607)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PdfGetPageOrientation();
        
        /// <summary>
        /// Width comes before height, both floats.
        /// </summary>
        [DispIdAttribute(1610809608)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetPageDimensions([InAttribute()] float nWidth, [InAttribute()] float nHeight);
        
        /// <summary>
        /// This takes one float margin and returns void.
        /// </summary>
        [DispIdAttribute(1610809609)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetPageMargin([InAttribute()] float nMargin);
        
        /// <summary>
        /// This is the float getter paired with PdfSetPageMargin.
        /// </summary>
        [DispIdAttribute(1610809610)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float PdfGetPageMargin();
        
        /// <summary>
        /// The colour is an int, matching the nRGBColor ints of the Pdf draw calls, not a Colors
        /// value.
        /// </summary>
        [DispIdAttribute(1610809611)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetTextColor([InAttribute()] int nRGBColor);
        
        /// <summary>
        /// This takes a float scaling and returns void.
        /// </summary>
        [DispIdAttribute(1610809612)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetTextHorizontalScaling([InAttribute()] float nTextHScaling);
        
        /// <summary>
        /// This takes a float word spacing and returns void.
        /// </summary>
        [DispIdAttribute(1610809613)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PdfSetWordSpacing([InAttribute()] float nWordSpacing);
        
        /// <summary>
        /// The depth is a plain int; the named ConvertTo methods each fix one target format
        /// instead.
        /// </summary>
        [DispIdAttribute(1610809614)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertToPixelFormatCR([InAttribute()] int nPixelDepth);
        
        /// <summary>
        /// This is argument-free; ConvertTo1BppFast is a separate member.
        /// </summary>
        [DispIdAttribute(1610809615)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo1Bpp();
        
        /// <summary>
        /// This has its own DispId, separate from ConvertTo1Bpp.
        /// </summary>
        [DispIdAttribute(1610809616)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo1BppFast();
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809617)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4Bpp();
        
        /// <summary>
        /// This is argument-free, with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809618)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4Bpp16();
        
        /// <summary>
        /// The palette array goes by reference, so the variable must be assigned and should be
        /// reread after the call.
        /// </summary>
        [DispIdAttribute(1610809619)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4BppPal([InAttribute()] [OutAttribute()] ref System.Array nARGBColorsArray);
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809620)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4BppQ();
        
        /// <summary>
        /// nSoftenValue is optional and defaults to 100.
        /// </summary>
        [DispIdAttribute(1610809621)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertBitonalToGrayScale([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(100)] int nSoftenValue);
        
        /// <summary>
        /// This is argument-free; ConvertTo8BppGrayScaleAdv is a separate member.
        /// </summary>
        [DispIdAttribute(1610809622)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8BppGrayScale();
        
        /// <summary>
        /// This is argument-free, with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809623)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8BppGrayScaleAdv();
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809624)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8Bpp216();
        
        /// <summary>
        /// This is argument-free; Quantize8Bpp is the variant that takes a colour count.
        /// </summary>
        [DispIdAttribute(1610809625)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8BppQ();
        
        /// <summary>
        /// nColors is an int whose range the signature does not limit.
        /// </summary>
        [DispIdAttribute(1610809626)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus Quantize8Bpp([InAttribute()] int nColors);
        
        /// <summary>
        /// This is argument-free; RGB565 is a separate member.
        /// </summary>
        [DispIdAttribute(1610809627)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo16BppRGB555();
        
        /// <summary>
        /// This is argument-free, with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809628)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo16BppRGB565();
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809629)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo24BppRGB();
        
        /// <summary>
        /// This is argument-free; ConvertTo32BppRGB is a separate member.
        /// </summary>
        [DispIdAttribute(1610809630)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo32BppARGB();
        
        /// <summary>
        /// This is argument-free, with its own DispId.
        /// </summary>
        [DispIdAttribute(1610809631)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo32BppRGB();
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809632)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo48BppRGB();
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809633)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo64BppARGB();
        
        /// <summary>
        /// The arguments run top then left, the reverse of the left-then-top order used by Crop and
        /// DrawImage. All four bounds are ints, so a swapped order still compiles. The pixel array
        /// goes by reference and may be replaced.
        /// </summary>
        [DispIdAttribute(1610809634)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArray2D([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// The top-then-left order is the same as GetPixelArray2D. A 10-wide, 4-high region at left
        /// 3, top 7 is passed as 7, 3, 10, 4.
        /// </summary>
        [DispIdAttribute(1610809635)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArray1D([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This has the same ref array and top, left, width, height order as the other getters.
        /// </summary>
        [DispIdAttribute(1610809636)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArrayBytesARGB([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This has the same argument order as GetPixelArrayBytesARGB.
        /// </summary>
        [DispIdAttribute(1610809637)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArrayBytesRGB([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This has the same top-first argument order as GetPixelArray2D.
        /// </summary>
        [DispIdAttribute(1610809638)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArrayARGB([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// The destination order is top then left, as in the GetPixelArray methods. The array is
        /// passed by reference even though it supplies the pixels.
        /// </summary>
        [DispIdAttribute(1610809639)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArrayARGB([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nDstTop, [InAttribute()] int nDstLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This has the same top-then-left order and ref array as SetPixelArrayARGB.
        /// </summary>
        [DispIdAttribute(1610809640)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArray([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nDstTop, [InAttribute()] int nDstLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This has the same argument order as the other SetPixelArray calls.
        /// </summary>
        [DispIdAttribute(1610809641)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArrayBytesARGB([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nDstTop, [InAttribute()] int nDstLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This has the same argument order as SetPixelArrayBytesARGB.
        /// </summary>
        [DispIdAttribute(1610809642)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArrayBytesRGB([InAttribute()] [OutAttribute()] ref System.Array arPixels, [InAttribute()] int nDstTop, [InAttribute()] int nDstLeft, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// The arguments here are left then top, unlike the pixel-array methods that take top
        /// first. The colour comes back as an int.
        /// </summary>
        [DispIdAttribute(1610809643)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PixelGetColor([InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop);
        
        /// <summary>
        /// Left comes first, then top, then an ARGB int; PixelGetColor returns the colour as an int
        /// too.
        /// </summary>
        [DispIdAttribute(1610809644)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus PixelSetColor([InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nARGBColor);
        
        /// <summary>
        /// This returns an int colour mode; PrintSetColorMode takes an int.
        /// </summary>
        [DispIdAttribute(1610809645)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetColorMode();
        
        /// <summary>
        /// This returns the document name as a string.
        /// </summary>
        [DispIdAttribute(1610809646)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetDocumentName();
        
        /// <summary>
        /// The name goes as a BSTR; the result is void.
        /// </summary>
        [DispIdAttribute(1610809647)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetDocumentName([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        
        /// <summary>
        /// This takes an int bin and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809648)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintSetPaperBin([InAttribute()] int nPaperBin);
        
        /// <summary>
        /// This is the int getter paired with PrintSetPaperBin.
        /// </summary>
        [DispIdAttribute(1610809649)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetPaperBin();
        
        /// <summary>
        /// This takes an int mode and returns void.
        /// </summary>
        [DispIdAttribute(1610809650)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetColorMode([InAttribute()] int nColorMode);
        
        /// <summary>
        /// The first and last pages are two separate ints in from-to order.
        /// </summary>
        [DispIdAttribute(1610809651)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetFromToPage([InAttribute()] int nFrom, [InAttribute()] int nTo);
        
        /// <summary>
        /// This returns a PrintQuality enum value.
        /// </summary>
        [DispIdAttribute(1610809652)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        PrintQuality PrintGetQuality();
        
        /// <summary>
        /// This returns a PrinterStatus enum value, which is distinct from GdPictureStatus.
        /// </summary>
        [DispIdAttribute(1610809653)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        PrinterStatus PrintGetStat();
        
        /// <summary>
        /// This takes a PrintQuality and returns void.
        /// </summary>
        [DispIdAttribute(1610809654)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetQuality([InAttribute()] PrintQuality nQuality);
        
        /// <summary>
        /// This takes an int copy count and returns void; PrintGetCopies reads it.
        /// </summary>
        [DispIdAttribute(1610809655)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetCopies([InAttribute()] int nCopies);
        
        /// <summary>
        /// This is the int getter for copies.
        /// </summary>
        [DispIdAttribute(1610809656)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetCopies();
        
        /// <summary>
        /// This takes an int duplex mode and returns void.
        /// </summary>
        [DispIdAttribute(1610809657)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetDuplexMode([InAttribute()] int nDuplexMode);
        
        /// <summary>
        /// This is the int getter paired with PrintSetDuplexMode.
        /// </summary>
        [DispIdAttribute(1610809658)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetDuplexMode();
        
        /// <summary>
        /// The orientation is a short here, while PDF orientation uses an int.
        /// </summary>
        [DispIdAttribute(1610809659)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetOrientation([InAttribute()] short nOrientation);
        
        /// <summary>
        /// This returns the active printer's name as a string.
        /// </summary>
        [DispIdAttribute(1610809660)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetActivePrinter();
        
        /// <summary>
        /// This returns the count as an int; PrintGetPrinterName takes an index.
        /// </summary>
        [DispIdAttribute(1610809661)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetPrintersCount();
        
        /// <summary>
        /// This returns a printer name by int index.
        /// </summary>
        [DispIdAttribute(1610809662)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetPrinterName([InAttribute()] int nPrinterNo);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809663)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintImageDialog();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809664)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintImageDialogFit();
        
        /// <summary>
        /// This returns a bool, while PrintImageBySize returns nothing. The rectangle is given in
        /// floats.
        /// </summary>
        [DispIdAttribute(1610809665)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintImageDialogBySize([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nWidth, [InAttribute()] float nHeight);
        
        /// <summary>
        /// This is void and argument-free, so no status is returned.
        /// </summary>
        [DispIdAttribute(1610809666)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintImage();
        
        /// <summary>
        /// This is void and argument-free.
        /// </summary>
        [DispIdAttribute(1610809667)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintImageFit();
        
        /// <summary>
        /// The printer name goes as a BSTR; the result is a bool.
        /// </summary>
        [DispIdAttribute(1610809668)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintImage2Printer([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        
        /// <summary>
        /// The printer name goes as a BSTR; the result is a bool.
        /// </summary>
        [DispIdAttribute(1610809669)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintSetActivePrinter([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        
        /// <summary>
        /// This takes four floats in left, top, width, height order and returns void.
        /// </summary>
        [DispIdAttribute(1610809670)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintImageBySize([InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nWidth, [InAttribute()] float nHeight);
        
        /// <summary>
        /// The printer name comes first, then the four float bounds.
        /// </summary>
        [DispIdAttribute(1610809671)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PrintImageBySize2Printer([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPrinterName, [InAttribute()] float nDstLeft, [InAttribute()] float nDstTop, [InAttribute()] float nWidth, [InAttribute()] float nHeight);
        
        /// <summary>
        /// This takes an int paper size and returns void.
        /// </summary>
        [DispIdAttribute(1610809672)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetStdPaperSize([InAttribute()] int nPaperSize);
        
        /// <summary>
        /// Width comes before height, both floats.
        /// </summary>
        [DispIdAttribute(1610809673)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetUserPaperSize([InAttribute()] float nPaperWidth, [InAttribute()] float nPaperHeight);
        
        /// <summary>
        /// This returns a float.
        /// </summary>
        [DispIdAttribute(1610809674)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float PrintGetPaperHeight();
        
        /// <summary>
        /// This returns a float.
        /// </summary>
        [DispIdAttribute(1610809675)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        float PrintGetPaperWidth();
        
        /// <summary>
        /// This returns an int alignment.
        /// </summary>
        [DispIdAttribute(1610809676)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetImageAlignment();
        
        /// <summary>
        /// This takes an int alignment and returns void.
        /// </summary>
        [DispIdAttribute(1610809677)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetImageAlignment([InAttribute()] int nImageAlignment);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809678)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintSetAutoRotation([InAttribute()] bool bAutoRotation);
        
        /// <summary>
        /// This returns an int paper size; PrintSetStdPaperSize takes an int.
        /// </summary>
        [DispIdAttribute(1610809679)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int PrintGetPaperSize();
        
        /// <summary>
        /// Both margins come back through ref floats, which must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809680)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PrintGetMargins([InAttribute()] [OutAttribute()] ref float nLeftMargin, [InAttribute()] [OutAttribute()] ref float nTopMargin);
        
        /// <summary>
        /// This takes a RotateFlipType; RotateAngle is the member that takes a float angle.
        /// </summary>
        [DispIdAttribute(1610809681)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus Rotate([InAttribute()] RotateFlipType nRotation);
        
        /// <summary>
        /// The spelling "Dimentions" is part of the bound member name. Callers, including any that
        /// bind by name through IDispatch, must use it as written.
        /// </summary>
        [DispIdAttribute(1610809682)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentions([InAttribute()] float nAngle);
        
        /// <summary>
        /// This adds a Colors back colour after the float angle.
        /// </summary>
        [DispIdAttribute(1610809683)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentionsBackColor([InAttribute()] float nAngle, [InAttribute()] Colors nBackColor);
        
        /// <summary>
        /// This takes a float angle and returns a status.
        /// </summary>
        [DispIdAttribute(1610809684)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentionsCenter([InAttribute()] float nAngle);
        
        /// <summary>
        /// The float angle comes first, then a Colors back colour.
        /// </summary>
        [DispIdAttribute(1610809685)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor([InAttribute()] float nAngle, [InAttribute()] Colors nBackColor);
        
        /// <summary>
        /// This takes a float angle, so an int literal such as 90 converts implicitly.
        /// </summary>
        [DispIdAttribute(1610809686)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAngle([InAttribute()] float nAngle);
        
        /// <summary>
        /// The float angle comes first, then a Colors back colour.
        /// </summary>
        [DispIdAttribute(1610809687)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAngleBackColor([InAttribute()] float nAngle, [InAttribute()] Colors nBackColor);
        
        /// <summary>
        /// Both target dimensions are ints. Interpolation defaults to bilinear when omitted.
        /// </summary>
        [DispIdAttribute(1610809688)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ResizeImage([InAttribute()] int nNewImageWidth, [InAttribute()] int nNewImageHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// Only the height is given, as an int, with optional interpolation.
        /// </summary>
        [DispIdAttribute(1610809689)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ResizeHeightRatio([InAttribute()] int nNewImageHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// Only the width is given, as an int, with optional interpolation.
        /// </summary>
        [DispIdAttribute(1610809690)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ResizeWidthRatio([InAttribute()] int nNewImageWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// nScalePercent is a float; the name marks it as a percentage.
        /// </summary>
        [DispIdAttribute(1610809691)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleImage([InAttribute()] float nScalePercent, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// This takes one int width and an optional colour, defaulting to black.
        /// </summary>
        [DispIdAttribute(1610809692)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorders([InAttribute()] int nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nBorderColor);
        
        /// <summary>
        /// This takes one int height and an optional colour.
        /// </summary>
        [DispIdAttribute(1610809693)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderTop([InAttribute()] int nBorderHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nBorderColor);
        
        /// <summary>
        /// This takes one int height and an optional colour.
        /// </summary>
        [DispIdAttribute(1610809694)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderBottom([InAttribute()] int nBorderHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nBorderColor);
        
        /// <summary>
        /// This takes one int width and an optional colour.
        /// </summary>
        [DispIdAttribute(1610809695)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderLeft([InAttribute()] int nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nBorderColor);
        
        /// <summary>
        /// This takes one int width and an optional colour.
        /// </summary>
        [DispIdAttribute(1610809696)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderRight([InAttribute()] int nBorderWidth, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(Colors.black)] Colors nBorderColor);
        
        /// <summary>
        /// The int returned here is the image ID that SetNativeImage accepts.
        /// </summary>
        [DispIdAttribute(1610809697)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetNativeImage();
        
        /// <summary>
        /// This takes an int image ID, such as one returned by CreateClonedImage.
        /// </summary>
        [DispIdAttribute(1610809698)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CloseImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809699)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus CloseNativeImage();
        
        /// <summary>
        /// The StdPicture type comes from the OLE Automation (stdole) interop assembly. The return
        /// value is marshalled as a COM interface pointer.
        /// </summary>
        [DispIdAttribute(1610809700)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        stdole.StdPicture GetPicture();
        
        /// <summary>
        /// This takes an image ID; the StdPicture result is marshalled as an interface.
        /// </summary>
        [DispIdAttribute(1610809701)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        stdole.StdPicture GetPictureFromGdPictureImage([InAttribute()] int nImageID);
        
        /// <summary>
        /// The picture goes by reference as an interface. The server may change the caller's
        /// variable, so reread it after the call.
        /// </summary>
        [DispIdAttribute(1610809702)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DeletePictureObject([InAttribute()] [OutAttribute()] [MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oPictureObject);
        
        /// <summary>
        /// The handle comes back as an int. DeleteHBitmap takes the same int type.
        /// </summary>
        [DispIdAttribute(1610809703)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetHBitmap();
        
        /// <summary>
        /// This returns an int; CreateImageFromGdiPlusImage takes one.
        /// </summary>
        [DispIdAttribute(1610809704)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetGdiplusImage();
        
        /// <summary>
        /// This takes an int handle and returns void.
        /// </summary>
        [DispIdAttribute(1610809705)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DeleteHBitmap([InAttribute()] int nHbitmap);
        
        /// <summary>
        /// This returns an int; CreateImageFromHICON takes one.
        /// </summary>
        [DispIdAttribute(1610809706)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetHICON();
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809707)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsBmp([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809708)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsWBMP([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809709)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsXPM([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809710)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsPNM([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The byte array and the nBytesRead count both come back by reference; read both after the
        /// call. nEncoderParameter defaults to 0.
        /// </summary>
        [DispIdAttribute(1610809711)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsByteArray([InAttribute()] [OutAttribute()] ref System.Array arBytes, [InAttribute()] [OutAttribute()] ref int nBytesRead, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nEncoderParameter);
        
        /// <summary>
        /// bTransparentColor defaults to false and nTransparentColor to -1. As a 32-bit pattern, -1
        /// has every bit set.
        /// </summary>
        [DispIdAttribute(1610809712)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsICO([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] bool bTransparentColor, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(-1)] int nTransparentColor);
        
        /// <summary>
        /// The result is a bool rather than a GdPictureStatus. The metadata defaults are the same
        /// as PdfNewPdf's.
        /// </summary>
        [DispIdAttribute(1610809713)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool SaveAsPDF([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sTitle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sCreator, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sAuthor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sProducer);
        
        /// <summary>
        /// The path goes as a BSTR; SaveAsGIFi is a separate member.
        /// </summary>
        [DispIdAttribute(1610809714)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsGIF([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This has its own DispId, separate from SaveAsGIF.
        /// </summary>
        [DispIdAttribute(1610809715)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsGIFi([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The path goes as a BSTR and there are no options.
        /// </summary>
        [DispIdAttribute(1610809716)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsPNG([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// nQuality defaults to 75 when omitted.
        /// </summary>
        [DispIdAttribute(1610809717)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsJPEG([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(75)] int nQuality);
        
        /// <summary>
        /// The path goes as a BSTR and there are no options.
        /// </summary>
        [DispIdAttribute(1610809718)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsTGA([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// nRate defaults to 16 when omitted.
        /// </summary>
        [DispIdAttribute(1610809719)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsJ2K([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(16)] int nRate);
        
        /// <summary>
        /// The format and encoder parameter come first and are required. Login and password default
        /// to empty strings, and the port defaults to 21.
        /// </summary>
        [DispIdAttribute(1610809720)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveToFTP([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [InAttribute()] int nEncoderParameter, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sHost, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sLogin, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sPassword, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(21)] int nFTPPort);
        
        /// <summary>
        /// The stream goes by reference as IUnknown, so the server may replace the caller's object;
        /// reread the variable after the call.
        /// </summary>
        [DispIdAttribute(1610809721)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsStream([InAttribute()] [OutAttribute()] [MarshalAs(UnmanagedType.IUnknown)] ref object oStream, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nEncoderParameter);
        
        /// <summary>
        /// The encoded image comes back as a BSTR. CreateImageFromString accepts a string of the
        /// same kind.
        /// </summary>
        [DispIdAttribute(1610809722)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveAsString([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImageFormat, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int nEncoderParameter);
        
        /// <summary>
        /// Compression defaults to LZW when omitted.
        /// </summary>
        [DispIdAttribute(1610809723)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsTIFF([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(TifCompression.CompressionLZW)] TifCompression nModeCompression);
        
        /// <summary>
        /// The int returned is a new image ID, taken from the source image given by nImageID.
        /// </summary>
        [DispIdAttribute(1610809724)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateThumbnail([InAttribute()] int nImageID, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// The argument list is the same as CreateThumbnail's.
        /// </summary>
        [DispIdAttribute(1610809725)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateThumbnailHQ([InAttribute()] int nImageID, [InAttribute()] int nWidth, [InAttribute()] int nHeight);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809726)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TagsSetPreserve([InAttribute()] bool bPreserve);
        
        /// <summary>
        /// This returns an int count.
        /// </summary>
        [DispIdAttribute(1610809727)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ExifTagCount();
        
        /// <summary>
        /// This returns an int count.
        /// </summary>
        [DispIdAttribute(1610809728)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int IPTCTagCount();
        
        /// <summary>
        /// The EXIF and IPTC methods address tags by position (nTagNo), while ExifTagGetID gives
        /// the tag identifier. Positions should be taken from the matching TagCount call.
        /// </summary>
        [DispIdAttribute(1610809729)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagDelete([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This is argument-free, unlike ExifTagDelete, which takes a position.
        /// </summary>
        [DispIdAttribute(1610809730)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagDeleteAll();
        
        /// <summary>
        /// This takes a position and returns an int ID.
        /// </summary>
        [DispIdAttribute(1610809731)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ExifTagGetID([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns an int ID.
        /// </summary>
        [DispIdAttribute(1610809732)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int IPTCTagGetID([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns an int length.
        /// </summary>
        [DispIdAttribute(1610809733)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int IPTCTagGetLength([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns an int length.
        /// </summary>
        [DispIdAttribute(1610809734)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ExifTagGetLength([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns a string.
        /// </summary>
        [DispIdAttribute(1610809735)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetName([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns a TagTypes value.
        /// </summary>
        [DispIdAttribute(1610809736)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TagTypes ExifTagGetType([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns a TagTypes value.
        /// </summary>
        [DispIdAttribute(1610809737)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TagTypes IPTCTagGetType([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns a string.
        /// </summary>
        [DispIdAttribute(1610809738)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetValueString([InAttribute()] int nTagNo);
        
        /// <summary>
        /// This takes a position and returns a string.
        /// </summary>
        [DispIdAttribute(1610809739)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueString([InAttribute()] int nTagNo);
        
        /// <summary>
        /// The EXIF variant returns an int, while the IPTC variant below returns a BSTR, although
        /// both fill a byte array by reference.
        /// </summary>
        [DispIdAttribute(1610809740)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ExifTagGetValueBytes([InAttribute()] int nTagNo, [InAttribute()] [OutAttribute()] ref System.Array arTagData);
        
        /// <summary>
        /// The byte array goes by ref, so the variable must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809741)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueBytes([InAttribute()] int nTagNo, [InAttribute()] [OutAttribute()] ref System.Array arTagData);
        
        /// <summary>
        /// The set methods take a Tags identifier and a TagTypes value, not the positional nTagNo
        /// that the getters use.
        /// </summary>
        [DispIdAttribute(1610809742)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagSetValueBytes([InAttribute()] Tags nTagID, [InAttribute()] TagTypes nTagType, [InAttribute()] [OutAttribute()] ref System.Array arTagData);
        
        /// <summary>
        /// This takes a Tags ID, a TagTypes value and a BSTR, with no array.
        /// </summary>
        [DispIdAttribute(1610809743)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagSetValueString([InAttribute()] Tags nTagID, [InAttribute()] TagTypes nTagType, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sTagData);
        
        /// <summary>
        /// The hwnd argument defaults to 0 when omitted. The int returned is an image ID.
        /// </summary>
        [DispIdAttribute(1610809744)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CreateImageFromTwain([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int hwnd);
        
        /// <summary>
        /// This takes the same metadata defaults as PdfNewPdf.
        /// </summary>
        [DispIdAttribute(1610809745)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TwainPdfStart([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sTitle, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sCreator, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("GdPicture ToolKit")] string sAuthor, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sProducer);
        
        /// <summary>
        /// The image ID is declared as a VARIANT object rather than an int. A boxed int therefore
        /// compiles, and so does any other object.
        /// </summary>
        [DispIdAttribute(1610809746)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TwainAddGdPictureImageToPdf([InAttribute()] [MarshalAs(UnmanagedType.Struct)] object nImageID);
        
        /// <summary>
        /// This is an argument-free status call paired with TwainPdfStart.
        /// </summary>
        [DispIdAttribute(1610809747)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TwainPdfStop();
        
        /// <summary>
        /// hwnd is optional and defaults to 0. The int result is what CreateImageFromDIB takes.
        /// </summary>
        [DispIdAttribute(1610809748)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainAcquireToDib([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int hwnd);
        
        /// <summary>
        /// This returns a bool; TwainCloseSourceManager takes an optional hwnd.
        /// </summary>
        [DispIdAttribute(1610809749)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainCloseSource();
        
        /// <summary>
        /// hwnd is optional and defaults to 0; the result is a bool.
        /// </summary>
        [DispIdAttribute(1610809750)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainCloseSourceManager([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int hwnd);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809751)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TwainDisableAutoSourceClose([InAttribute()] bool bDisableAutoSourceClose);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809752)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainDisableSource();
        
        /// <summary>
        /// This takes a bool and returns a bool; TwainIsDuplexEnabled reads the setting back.
        /// </summary>
        [DispIdAttribute(1610809753)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainEnableDuplex([InAttribute()] bool bDuplex);
        
        /// <summary>
        /// The eight arguments are positional: four strings come last in version-info, company,
        /// product family, product name order. Since they share a type, a swapped order still
        /// compiles.
        /// </summary>
        [DispIdAttribute(1610809754)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TwainSetApplicationInfo([InAttribute()] int nMajorNumVersion, [InAttribute()] int nMinorNumVersion, [InAttribute()] TwainLanguage nLanguageID, [InAttribute()] TwainCountry nCountryID, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sVersionInfo, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sCompanyName, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sProductFamily, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sProductName);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809755)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainUserClosedSource();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809756)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainLastXferFail();
        
        /// <summary>
        /// This returns a bool; TwainEndXfer is the single-transfer member.
        /// </summary>
        [DispIdAttribute(1610809757)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainEndAllXfers();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809758)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainEndXfer();
        
        /// <summary>
        /// The Available-values pattern comes in three forms: the array call fills a SAFEARRAY by
        /// reference and returns an int, the Count call returns the number of values, and the No
        /// call reads one value by index.
        /// </summary>
        [DispIdAttribute(1610809759)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBrightness([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns the count as an int.
        /// </summary>
        [DispIdAttribute(1610809760)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBrightnessCount();
        
        /// <summary>
        /// This takes an int index and returns a double, while the count is an int.
        /// </summary>
        [DispIdAttribute(1610809761)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double TwainGetAvailableBrightnessNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// The contrast array goes by ref, in the same pattern as brightness.
        /// </summary>
        [DispIdAttribute(1610809762)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableContrast([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns the contrast count as an int.
        /// </summary>
        [DispIdAttribute(1610809763)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableContrastCount();
        
        /// <summary>
        /// This returns a double by int index.
        /// </summary>
        [DispIdAttribute(1610809764)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double TwainGetAvailableContrastNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// The bit-depth array goes by ref.
        /// </summary>
        [DispIdAttribute(1610809765)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBitDepths([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// "BitDepths" is plural here, while the by-index member is "BitDepthNo"; names must match
        /// exactly.
        /// </summary>
        [DispIdAttribute(1610809766)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBitDepthsCount();
        
        /// <summary>
        /// This returns an int, not a double as the brightness and contrast No calls do.
        /// </summary>
        [DispIdAttribute(1610809767)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBitDepthNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// The pixel-type array goes by ref.
        /// </summary>
        [DispIdAttribute(1610809768)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePixelTypes([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns the pixel-type count as an int.
        /// </summary>
        [DispIdAttribute(1610809769)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePixelTypesCount();
        
        /// <summary>
        /// This returns an int by index.
        /// </summary>
        [DispIdAttribute(1610809770)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePixelTypeNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// The X resolution array goes by ref.
        /// </summary>
        [DispIdAttribute(1610809771)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableXResolutions([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns the count as an int.
        /// </summary>
        [DispIdAttribute(1610809772)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableXResolutionsCount();
        
        /// <summary>
        /// This returns an int by index.
        /// </summary>
        [DispIdAttribute(1610809773)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableXResolutionNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// The Y resolution array goes by ref.
        /// </summary>
        [DispIdAttribute(1610809774)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableYResolutions([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns the count as an int.
        /// </summary>
        [DispIdAttribute(1610809775)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableYResolutionsCount();
        
        /// <summary>
        /// This returns an int by index.
        /// </summary>
        [DispIdAttribute(1610809776)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableYResolutionNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// This returns a count for any TwainCapabilities value.
        /// </summary>
        [DispIdAttribute(1610809777)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableCapValuesCount([InAttribute()] TwainCapabilities nCap);
        
        /// <summary>
        /// The capability comes first, then the ref array.
        /// </summary>
        [DispIdAttribute(1610809778)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableCapValuesNumeric([InAttribute()] TwainCapabilities nCap, [InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// The capability comes first, then the ref array.
        /// </summary>
        [DispIdAttribute(1610809779)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailableCapValuesString([InAttribute()] TwainCapabilities nCap, [InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns a double by index.
        /// </summary>
        [DispIdAttribute(1610809780)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double TwainGetAvailableCapValueNoNumeric([InAttribute()] TwainCapabilities nCap, [InAttribute()] int nNumber);
        
        /// <summary>
        /// This returns a string by index.
        /// </summary>
        [DispIdAttribute(1610809781)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetAvailableCapValueNoString([InAttribute()] TwainCapabilities nCap, [InAttribute()] int nNumber);
        
        /// <summary>
        /// The current value comes back through a ref double, which must be assigned before the
        /// call. The bool return is separate from that value.
        /// </summary>
        [DispIdAttribute(1610809782)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainGetCapCurrentNumeric([InAttribute()] TwainCapabilities nCap, [InAttribute()] [OutAttribute()] ref double nCurrentValue);
        
        /// <summary>
        /// Minimum, maximum and step all come back through ref doubles, all of which need assigning
        /// before the call.
        /// </summary>
        [DispIdAttribute(1610809783)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainGetCapRangeNumeric([InAttribute()] TwainCapabilities nCap, [InAttribute()] [OutAttribute()] ref double nMinValue, [InAttribute()] [OutAttribute()] ref double nMaxValue, [InAttribute()] [OutAttribute()] ref double nStepValue);
        
        /// <summary>
        /// The string comes back through a ref BSTR. The caller's variable is replaced after the
        /// call.
        /// </summary>
        [DispIdAttribute(1610809784)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainGetCapCurrentString([InAttribute()] TwainCapabilities nCap, [InAttribute()] [OutAttribute()] [MarshalAs(UnmanagedType.BStr)] ref string sCurrentValue);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809785)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainHasFeeder();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809786)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsFeederSelected();
        
        /// <summary>
        /// This takes a bool and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809787)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSelectFeeder([InAttribute()] bool bSelectFeeder);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809788)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsAutoFeedOn();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809789)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsFeederLoaded();
        
        /// <summary>
        /// The new value is an int together with a TwainItemTypes. TwainGetCapItemType reads the
        /// type a capability uses.
        /// </summary>
        [DispIdAttribute(1610809790)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCapCurrentNumeric([InAttribute()] TwainCapabilities nCap, [InAttribute()] TwainItemTypes nItemType, [InAttribute()] int nNewValue);
        
        /// <summary>
        /// The capability and item type come first, then the BSTR value.
        /// </summary>
        [DispIdAttribute(1610809791)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCapCurrentString([InAttribute()] TwainCapabilities nCap, [InAttribute()] TwainItemTypes nItemType, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sNewValue);
        
        /// <summary>
        /// This takes a capability and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809792)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainResetCap([InAttribute()] TwainCapabilities nCap);
        
        /// <summary>
        /// This returns a TwainItemTypes value.
        /// </summary>
        [DispIdAttribute(1610809793)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TwainItemTypes TwainGetCapItemType([InAttribute()] TwainCapabilities nCap);
        
        /// <summary>
        /// This returns an int.
        /// </summary>
        [DispIdAttribute(1610809794)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentBitDepth();
        
        /// <summary>
        /// This returns an int; TwainSetCurrentThreshold takes an int.
        /// </summary>
        [DispIdAttribute(1610809795)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentThreshold();
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809796)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentThreshold([InAttribute()] int nThreshold);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809797)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainHasCameraPreviewUI();
        
        /// <summary>
        /// This returns an int.
        /// </summary>
        [DispIdAttribute(1610809798)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentPlanarChunky();
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809799)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentPlanarChunky([InAttribute()] int nPlanarChunky);
        
        /// <summary>
        /// This returns an int.
        /// </summary>
        [DispIdAttribute(1610809800)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentPixelFlavor();
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809801)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentPixelFlavor([InAttribute()] int nPixelFlavor);
        
        /// <summary>
        /// This returns an int, while the Available No call returns a double.
        /// </summary>
        [DispIdAttribute(1610809802)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentBrightness();
        
        /// <summary>
        /// This returns an int, while the Available No call returns a double.
        /// </summary>
        [DispIdAttribute(1610809803)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentContrast();
        
        /// <summary>
        /// This returns a TwainPixelType value.
        /// </summary>
        [DispIdAttribute(1610809804)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TwainPixelType TwainGetCurrentPixelType();
        
        /// <summary>
        /// This returns an int.
        /// </summary>
        [DispIdAttribute(1610809805)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetCurrentResolution();
        
        /// <summary>
        /// This returns the source name as a string.
        /// </summary>
        [DispIdAttribute(1610809806)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetCurrentSourceName();
        
        /// <summary>
        /// This returns the source name as a string.
        /// </summary>
        [DispIdAttribute(1610809807)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetDefaultSourceName();
        
        /// <summary>
        /// This returns an int.
        /// </summary>
        [DispIdAttribute(1610809808)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetDuplexMode();
        
        /// <summary>
        /// This returns a bool; TwainSetHideUI sets it.
        /// </summary>
        [DispIdAttribute(1610809809)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainGetHideUI();
        
        /// <summary>
        /// This returns a TwainConditionCode value.
        /// </summary>
        [DispIdAttribute(1610809810)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TwainConditionCode TwainGetLastConditionCode();
        
        /// <summary>
        /// This returns a TwainResultCode value.
        /// </summary>
        [DispIdAttribute(1610809811)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TwainResultCode TwainGetLastResultCode();
        
        /// <summary>
        /// This returns a TwainPaperSize; TwainSetPaperSize takes the same type.
        /// </summary>
        [DispIdAttribute(1610809812)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TwainPaperSize TwainGetPaperSize();
        
        /// <summary>
        /// The paper-size array goes by ref.
        /// </summary>
        [DispIdAttribute(1610809813)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePaperSize([InAttribute()] [OutAttribute()] ref System.Array arValues);
        
        /// <summary>
        /// This returns the count as an int.
        /// </summary>
        [DispIdAttribute(1610809814)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePaperSizeCount();
        
        /// <summary>
        /// This returns an int by index.
        /// </summary>
        [DispIdAttribute(1610809815)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePaperSizeNo([InAttribute()] int nNumber);
        
        /// <summary>
        /// This returns a double.
        /// </summary>
        [DispIdAttribute(1610809816)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double TwainGetPhysicalHeight();
        
        /// <summary>
        /// This returns a double.
        /// </summary>
        [DispIdAttribute(1610809817)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double TwainGetPhysicalWidth();
        
        /// <summary>
        /// This returns an int count; TwainGetSourceName takes an index.
        /// </summary>
        [DispIdAttribute(1610809818)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int TwainGetSourceCount();
        
        /// <summary>
        /// This returns a source name by int index.
        /// </summary>
        [DispIdAttribute(1610809819)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetSourceName([InAttribute()] int nSourceNo);
        
        /// <summary>
        /// This returns a TwainStatus value.
        /// </summary>
        [DispIdAttribute(1610809820)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        TwainStatus TwainGetState();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809821)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsAvailable();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809822)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsDuplexEnabled();
        
        /// <summary>
        /// This takes a TwainPixelType and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809823)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsPixelTypeAvailable([InAttribute()] TwainPixelType nPixelType);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809824)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainOpenDefaultSource();
        
        /// <summary>
        /// The source name goes as a BSTR; the result is a bool.
        /// </summary>
        [DispIdAttribute(1610809825)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainOpenSource([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sSourceName);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809826)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainResetImageLayout();
        
        /// <summary>
        /// hwnd is optional and defaults to 0.
        /// </summary>
        [DispIdAttribute(1610809827)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSelectSource([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int hwnd);
        
        /// <summary>
        /// This takes a bool and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809828)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetAutoBrightness([InAttribute()] bool bAutoBrightness);
        
        /// <summary>
        /// This takes a bool and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809829)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetAutoFeed([InAttribute()] bool bAutoFeed);
        
        /// <summary>
        /// This takes a bool; TwainIsAutomaticBorderDetectionAvailable is the query.
        /// </summary>
        [DispIdAttribute(1610809830)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetAutomaticBorderDetection([InAttribute()] bool bAutoBorderDetect);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809831)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsAutomaticBorderDetectionAvailable();
        
        /// <summary>
        /// This takes a bool; TwainIsAutomaticDeskewAvailable is the query.
        /// </summary>
        [DispIdAttribute(1610809832)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetAutomaticDeskew([InAttribute()] bool bAutoDeskew);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809833)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsAutomaticDeskewAvailable();
        
        /// <summary>
        /// This takes a bool; TwainIsAutomaticRotationAvailable is the query.
        /// </summary>
        [DispIdAttribute(1610809834)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetAutomaticRotation([InAttribute()] bool bAutoRotate);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809835)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainIsAutomaticRotationAvailable();
        
        /// <summary>
        /// This takes a bool and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809836)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetAutoScan([InAttribute()] bool bAutoScan);
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809837)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentBitDepth([InAttribute()] int nBitDepth);
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809838)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentBrightness([InAttribute()] int nBrightnessValue);
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809839)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentContrast([InAttribute()] int nContrastValue);
        
        /// <summary>
        /// This takes a TwainPixelType and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809840)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentPixelType([InAttribute()] TwainPixelType nPixelType);
        
        /// <summary>
        /// This takes an int and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809841)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentResolution([InAttribute()] int nResolution);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809842)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TwainSetDebugMode([InAttribute()] bool bDebugMode);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809843)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TwainSetErrorMessage([InAttribute()] bool bShowErrors);
        
        /// <summary>
        /// The layout is four doubles in left, top, right, bottom order. That gives edges, not the
        /// left/top/width/height convention used elsewhere in this interface.
        /// </summary>
        [DispIdAttribute(1610809844)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetImageLayout([InAttribute()] double nLeft, [InAttribute()] double nTop, [InAttribute()] double nRight, [InAttribute()] double nBottom);
        
        /// <summary>
        /// This takes a bool and returns void; TwainGetHideUI reads it.
        /// </summary>
        [DispIdAttribute(1610809845)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TwainSetHideUI([InAttribute()] bool bHide);
        
        /// <summary>
        /// This takes a bool and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809846)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetIndicators([InAttribute()] bool bShowIndicator);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809847)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TwainSetMultiTransfer([InAttribute()] bool bMultiTransfer);
        
        /// <summary>
        /// This takes a TwainPaperSize and returns a bool.
        /// </summary>
        [DispIdAttribute(1610809848)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetPaperSize([InAttribute()] TwainPaperSize nSize);
        
        /// <summary>
        /// nXfers is a plain int; the signature sets no range for it.
        /// </summary>
        [DispIdAttribute(1610809849)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainSetXferCount([InAttribute()] int nXfers);
        
        /// <summary>
        /// hwnd is optional and defaults to 0.
        /// </summary>
        [DispIdAttribute(1610809850)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainShowSetupDialogSource([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(0)] int hwnd);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809851)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool TwainUnloadSourceManager();
        
        /// <summary>
        /// This returns a double.
        /// </summary>
        [DispIdAttribute(1610809852)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        double GetVersion();
        
        /// <summary>
        /// The picture goes by reference and can be replaced. sFileDest defaults to an empty
        /// string, and nRGBTransparentColor defaults to -1.
        /// </summary>
        [DispIdAttribute(1610809853)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetIcon([InAttribute()] [OutAttribute()] [MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oInputPicture, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sFileDest, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(-1)] int nRGBTransparentColor);
        
        /// <summary>
        /// This takes the same login, password and port defaults as the other FTP calls: empty
        /// strings and 21.
        /// </summary>
        [DispIdAttribute(1610809854)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus UploadFileToFTP([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sHost, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sPath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sLogin, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string sPassword, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(21)] int nFTPPort);
        
        /// <summary>
        /// This takes an int and returns void.
        /// </summary>
        [DispIdAttribute(1610809855)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetHttpTransfertBufferSize([InAttribute()] int nBuffersize);
        
        /// <summary>
        /// The colour is a required Colors value.
        /// </summary>
        [DispIdAttribute(1610809856)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ClearImage([InAttribute()] Colors nColorARGB);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809857)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetFtpPassiveMode([InAttribute()] bool bPassiveMode);
        
        /// <summary>
        /// This takes an image ID and returns a status.
        /// </summary>
        [DispIdAttribute(1610809858)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ForceImageValidation([InAttribute()] int nImageID);
        
        /// <summary>
        /// This returns a string.
        /// </summary>
        [DispIdAttribute(1610809859)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetGdiplusVersion();
        
        /// <summary>
        /// This is an argument-free GdPictureStatus getter.
        /// </summary>
        [DispIdAttribute(1610809860)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetStat();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809861)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool IsGrayscale();
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809862)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool IsBitonal();
        
        /// <summary>
        /// nConfidence defaults to 98 here, while the border crops default to 100.
        /// </summary>
        [DispIdAttribute(1610809863)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool IsBlank([InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(98)] int nConfidence);
        
        /// <summary>
        /// This returns an int handle.
        /// </summary>
        [DispIdAttribute(1610809864)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetDesktopHwnd();
        
        /// <summary>
        /// The key goes as a BSTR; the result is a bool.
        /// </summary>
        [DispIdAttribute(1610809865)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool SetLicenseNumber([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sKey);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809866)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool LockStat();
        
        /// <summary>
        /// This returns an int.
        /// </summary>
        [DispIdAttribute(1610809867)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int GetLicenseMode();
        
        /// <summary>
        /// This takes an int index and returns an int.
        /// </summary>
        [DispIdAttribute(1610809871)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ColorPaletteGetEntrie([InAttribute()] int nEntrie);
        
        /// <summary>
        /// Two int indexes; swapping them compiles.
        /// </summary>
        [DispIdAttribute(1610809872)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteSwapEntries([InAttribute()] int nEntrie1, [InAttribute()] int nEntrie2);
        
        /// <summary>
        /// The Operators value comes after the destination rectangle and before the optional
        /// interpolation mode.
        /// </summary>
        [DispIdAttribute(1610809873)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageOP([InAttribute()] int nImageID, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] Operators nOperator, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The destination rectangle comes first, then the source rectangle, then the operator. All
        /// eight coordinates are ints.
        /// </summary>
        [DispIdAttribute(1610809874)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageOPRect([InAttribute()] int nImageID, [InAttribute()] int nDstLeft, [InAttribute()] int nDstTop, [InAttribute()] int nDstWidth, [InAttribute()] int nDstHeight, [InAttribute()] int nSrcLeft, [InAttribute()] int nSrcTop, [InAttribute()] int nSrcWidth, [InAttribute()] int nSrcHeight, [InAttribute()] Operators nOperator, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// This returns an ImageColorSpaces value.
        /// </summary>
        [DispIdAttribute(1610809875)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        ImageColorSpaces GetImageColorSpace();
        
        /// <summary>
        /// The path goes as a BSTR; the result is a bool.
        /// </summary>
        [DispIdAttribute(1610809876)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool IsCMYKFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// Unlike TiffMergeFiles, the file list is one string, not an array.
        /// </summary>
        [DispIdAttribute(1610809877)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffMergeFileList([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilesList, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFileDest, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(TifCompression.CompressionLZW)] TifCompression nModeCompression);
        
        /// <summary>
        /// This takes an image ID together with the new size. Interpolation defaults to bilinear
        /// when omitted.
        /// </summary>
        [DispIdAttribute(1610809878)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus GetResizedImage([InAttribute()] int nImageID, [InAttribute()] int nNewImageWidth, [InAttribute()] int nNewImageHeight, [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(InterpolationMode.InterpolationModeBilinear)] InterpolationMode nInterpolationMode);
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809879)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCExportToFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This is argument-free and returns a status.
        /// </summary>
        [DispIdAttribute(1610809880)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCRemove();
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809881)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCAddFromFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// This returns a bool and takes no arguments.
        /// </summary>
        [DispIdAttribute(1610809882)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ICCImageHasProfile();
        
        /// <summary>
        /// The path goes as a BSTR; the result is a status.
        /// </summary>
        [DispIdAttribute(1610809883)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCRemoveProfileToFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sFilePath);
        
        /// <summary>
        /// The image path comes before the profile path; both are BSTRs, so a swap compiles.
        /// </summary>
        [DispIdAttribute(1610809884)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCAddProfileToFile([InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sImagePath, [InAttribute()] [MarshalAs(UnmanagedType.BStr)] string sProfilePath);
        
        /// <summary>
        /// The remap table goes by reference as a SAFEARRAY.
        /// </summary>
        [DispIdAttribute(1610809885)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus SetColorRemap([InAttribute()] [OutAttribute()] ref System.Array arRemapTable);
        
        /// <summary>
        /// The array goes by ref and must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809886)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetRed([InAttribute()] [OutAttribute()] ref System.Array arHistoR);
        
        /// <summary>
        /// The array goes by ref and must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809887)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetGreen([InAttribute()] [OutAttribute()] ref System.Array arHistoG);
        
        /// <summary>
        /// The array goes by ref and must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809888)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetBlue([InAttribute()] [OutAttribute()] ref System.Array arHistoB);
        
        /// <summary>
        /// The array goes by ref and must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809889)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetAlpha([InAttribute()] [OutAttribute()] ref System.Array arHistoA);
        
        /// <summary>
        /// The four arrays are in alpha, red, green, blue order and are all filled by reference.
        /// All four variables must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809890)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetARGB([InAttribute()] [OutAttribute()] ref System.Array arHistoA, [InAttribute()] [OutAttribute()] ref System.Array arHistoR, [InAttribute()] [OutAttribute()] ref System.Array arHistoG, [InAttribute()] [OutAttribute()] ref System.Array arHistoB);
        
        /// <summary>
        /// The array goes by ref and must be assigned before the call.
        /// </summary>
        [DispIdAttribute(1610809891)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGet8Bpp([InAttribute()] [OutAttribute()] ref System.Array ArHistoPal);
        
        /// <summary>
        /// This takes a bool and returns void.
        /// </summary>
        [DispIdAttribute(1610809892)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DisableGdimgplugCodecs([InAttribute()] bool bDisable);
    }
}
