/*
 * Declares the dual COM interface through which .NET code drives a native imaging object. It
 * covers loading and creating images, color and palette work, drawing, effects, pixel-format
 * conversion, TIFF, GIF and PDF handling, printing, EXIF and IPTC tags, and TWAIN scanning. No
 * managed logic runs here: every call is forwarded to the COM server, so declaration order fixes
 * the vtable slot and each DispId fixes the late-bound id. Images are named by int ids that the
 * Create* members return and that members such as DrawImage, TiffAppendPageFromGdPictureImage and
 * CloseImage take. The many parameterless operations take no image argument, so they act on state
 * the object keeps between calls; SetNativeImage takes an image id and GetNativeImage returns one.
 * Failures arrive two ways: as a returned status or bool, and as a failing HRESULT that the
 * interop layer throws as an exception.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// ComImport with this Guid binds the interface to the server's interface id, so the Guid must
    /// stay as it is. FDual says the server exposes the members both through the vtable and through
    /// IDispatch, FHidden keeps the interface out of type browsers, and FNonExtensible says the
    /// dispatch set is fixed. No InterfaceType attribute is given, so the runtime treats the
    /// interface as dual and calls through the vtable in declaration order. Inserting, removing or
    /// reordering a member therefore shifts every later slot and makes calls land on the wrong
    /// native function.
    /// </summary>
    [ComImport, Guid("E06C77CD-466C-4293-8630-6CBACA630007"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _cImaging
    {
        /// <summary>
        /// Every member follows this pattern. DispId is the id IDispatch callers use, and
        /// InternalCall marks a body-less method that the runtime routes to the COM object. No
        /// PreserveSig is set, so the native method returns an HRESULT: a failing HRESULT is thrown
        /// as a COMException, and the declared GdPictureStatus is the native out-and-retval value.
        /// A call can therefore fail by exception or report a problem through the returned status,
        /// and a caller has to handle both. Colors is an enum, so it crosses as its underlying
        /// integer.
        /// </summary>
        [DispId(0x60040000), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetTransparencyColor([In] Colors nColorARGB);
        [DispId(0x60040001), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetTransparency([In] int nTransparencyValue);
        /// <summary>
        /// SetBrightness, SetContrast and SetSaturation take ints named as percentages, and
        /// SetGammaCorrection takes an int factor. The declaration fixes no range, so the only
        /// limit is whatever the native side accepts and reports through the returned status.
        /// </summary>
        [DispId(0x60040002), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetBrightness([In] int nBrightnessPct);
        [DispId(0x60040003), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetContrast([In] int nContrastPct);
        [DispId(0x60040004), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetGammaCorrection([In] int nGammaFactor);
        [DispId(0x60040005), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetSaturation([In] int nSaturationPct);
        /// <summary>
        /// The rectangle is given as left, top, width and height, the same shape Crop uses, not as
        /// two corners. CopyToClipboard below takes no arguments. DeleteClipboardData is void, so
        /// an exception is the only failure signal it can give.
        /// </summary>
        [DispId(0x60040006), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CopyRegionToClipboard([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040007), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CopyToClipboard();
        [DispId(0x60040008), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteClipboardData();
        /// <summary>
        /// The four channel-flag getters each return a bare int with no enum attached, so callers
        /// read the raw value and apply whatever meaning the native side gives it.
        /// </summary>
        [DispId(0x60040009), MethodImpl(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsC();
        [DispId(0x6004000a), MethodImpl(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsM();
        [DispId(0x6004000b), MethodImpl(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsY();
        [DispId(0x6004000c), MethodImpl(MethodImplOptions.InternalCall)]
        int GetColorChannelFlagsK();
        /// <summary>
        /// AdjustRGB takes one independent int per channel. SwapColor takes both colors as plain
        /// ints rather than the Colors enum used by SetTransparencyColor, so any ARGB value can be
        /// passed without a cast.
        /// </summary>
        [DispId(0x6004000d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus AdjustRGB([In] int nRedAdjust, [In] int nGreenAdjust, [In] int nBlueAdjust);
        [DispId(0x6004000e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColor([In] int nARGBColorSrc, [In] int nARGBColorDst);
        /// <summary>
        /// The Keep* and Remove* channel operations take no arguments and return only a status.
        /// They act on the image state held by the object.
        /// </summary>
        [DispId(0x6004000f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus KeepRedComponent();
        [DispId(0x60040010), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus KeepGreenComponent();
        [DispId(0x60040011), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus KeepBlueComponent();
        [DispId(0x60040012), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RemoveRedComponent();
        [DispId(0x60040013), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RemoveGreenComponent();
        [DispId(0x60040014), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RemoveBlueComponent();
        /// <summary>
        /// The Scale* members are the only per-channel operations here that take a float. A factor
        /// such as 1.5 crosses as a 4-byte float unchanged, and no range is declared.
        /// </summary>
        [DispId(0x60040015), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleBlueComponent([In] float nFactor);
        [DispId(0x60040016), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleGreenComponent([In] float nFactor);
        [DispId(0x60040017), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleRedComponent([In] float nFactor);
        /// <summary>
        /// The five suffixes BRG, GBR, RBG, BGR and GRB are every ordering of R, G and B except RGB
        /// itself: 3! = 6 orderings minus the identity leaves these five members.
        /// </summary>
        [DispId(0x60040018), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoBRG();
        [DispId(0x60040019), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoGBR();
        [DispId(0x6004001a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoRBG();
        [DispId(0x6004001b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoBGR();
        [DispId(0x6004001c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SwapColorsRGBtoGRB();
        [DispId(0x6004001d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteConvertToHalftone();
        /// <summary>
        /// The color is a raw int, not the Colors enum, with an int default that GifSetTransparency
        /// shares. The default is written into the caller's compiled call, so the native method
        /// always receives an explicit value.
        /// </summary>
        [DispId(0x6004001e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteSetTransparentColor([In] int nColorARGB = -16777216);
        [DispId(0x6004001f), MethodImpl(MethodImplOptions.InternalCall)]
        int ColorPaletteGetTransparentColor();
        /// <summary>
        /// The bool return of ColorPaletteHasTransparentColor crosses as a COM VARIANT_BOOL, which
        /// is the default bool marshaling for COM interfaces.
        /// </summary>
        [DispId(0x60040020), MethodImpl(MethodImplOptions.InternalCall)]
        bool ColorPaletteHasTransparentColor();
        /// <summary>
        /// Array parameters marshal as SAFEARRAYs in both directions. Because they are passed by
        /// ref, the callee can hand back a different array, so read the palette from the variable
        /// after the call rather than from an earlier reference. nEntriesCount is also in/out and
        /// returns a count next to the array. As with any C# ref argument, both variables must be
        /// definitely assigned before the call.
        /// </summary>
        [DispId(0x60040021), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteGet([In, Out] ref Array nARGBColorsArray, [In, Out] ref int nEntriesCount);
        [DispId(0x60040022), MethodImpl(MethodImplOptions.InternalCall)]
        ColorPaletteType ColorPaletteGetType();
        [DispId(0x60040023), MethodImpl(MethodImplOptions.InternalCall)]
        int ColorPaletteGetColorsCount();
        /// <summary>
        /// The palette goes in as a ref Array even though it is input. The caller must pass a
        /// variable, and that variable may refer to a different array after the call.
        /// </summary>
        [DispId(0x60040024), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteSet([In, Out] ref Array nARGBColorsArray);
        /// <summary>
        /// The four CMY/CMYK converters are void and return their results only through the ref
        /// ints. With no status to return, a failure can only surface as an exception. The inputs
        /// are plain ints, so the interface enforces no 0–255 range.
        /// </summary>
        [DispId(0x60040025), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorRGBtoCMY([In] int nRedValue, [In] int nGreenValue, [In] int nBlueValue, [In, Out] ref int nCyanReturn, [In, Out] ref int nMagentaReturn, [In, Out] ref int nYellowReturn);
        [DispId(0x60040026), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorRGBtoCMYK([In] int nRedValue, [In] int nGreenValue, [In] int nBlueValue, [In, Out] ref int nCyanReturn, [In, Out] ref int nMagentaReturn, [In, Out] ref int nYellowReturn, [In, Out] ref int nBlackReturn);
        [DispId(0x60040027), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorCMYKtoRGB([In] int nCyan, [In] int nMagenta, [In] int nYellow, [In] int nBlack, [In, Out] ref int nRedReturn, [In, Out] ref int nGreenReturn, [In, Out] ref int nBlueReturn);
        [DispId(0x60040028), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorCMYtoRGB([In] int nCyan, [In] int nMagenta, [In] int nYellow, [In, Out] ref int nRedReturn, [In, Out] ref int nGreenReturn, [In, Out] ref int nBlueReturn);
        /// <summary>
        /// This overload takes bytes, so the C# type limits each channel to 0–255. The next member
        /// takes ints and limits nothing. A value such as 300 must be cast to reach this overload,
        /// and (byte)300 in an unchecked context becomes 44, since 300 − 256 = 44. The HSL results
        /// come back as floats with no scale stated in the declaration.
        /// </summary>
        [DispId(0x60040029), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorRGBtoHSL([In] byte nRedValue, [In] byte nGreenValue, [In] byte nBlueValue, [In, Out] ref float nHueReturn, [In, Out] ref float nSaturationReturn, [In, Out] ref float nLightnessReturn);
        [DispId(0x6004002a), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorRGBtoHSLl([In] int nRedValue, [In] int nGreenValue, [In] int nBlueValue, [In, Out] ref float nHueReturn, [In, Out] ref float nSaturationReturn, [In, Out] ref float nLightnessReturn);
        /// <summary>
        /// The byte-output overload returns each channel through a ref byte. The member declared
        /// next returns ints instead. The H, S and L inputs are floats whose scale the declaration
        /// does not fix.
        /// </summary>
        [DispId(0x6004002b), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorHSLtoRGB([In] float nHueValue, [In] float nSaturationValue, [In] float nLightnessValue, [In, Out] ref byte nRedReturn, [In, Out] ref byte nGreenReturn, [In, Out] ref byte nBlueReturn);
        [DispId(0x6004002c), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorHSLtoRGBl([In] float nHueValue, [In] float nSaturationValue, [In] float nLightnessValue, [In, Out] ref int nRedReturn, [In, Out] ref int nGreenReturn, [In, Out] ref int nBlueReturn);
        /// <summary>
        /// These four members split one int color into its channels, through ref bytes or, in the
        /// member declared right after each, through ref ints. The ARGB pair adds an alpha output
        /// ahead of red.
        /// </summary>
        [DispId(0x6004002d), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorGetRGBFromRGBValue([In] int nRGBValue, [In, Out] ref byte nRed, [In, Out] ref byte nGreen, [In, Out] ref byte nBlue);
        [DispId(0x6004002e), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorGetRGBFromRGBValuel([In] int nRGBValue, [In, Out] ref int nRed, [In, Out] ref int nGreen, [In, Out] ref int nBlue);
        [DispId(0x6004002f), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorGetARGBFromARGBValue([In] int nARGBValue, [In, Out] ref byte nAlpha, [In, Out] ref byte nRed, [In, Out] ref byte nGreen, [In, Out] ref byte nBlue);
        [DispId(0x60040030), MethodImpl(MethodImplOptions.InternalCall)]
        void ColorGetARGBFromARGBValuel([In] int nARGBValue, [In, Out] ref int nAlpha, [In, Out] ref int nRed, [In, Out] ref int nGreen, [In, Out] ref int nBlue);
        /// <summary>
        /// argb combines four int components into one int, and GetRGB combines three. They have the
        /// opposite shape of ColorGetARGBFromARGBValue and ColorGetRGBFromRGBValue, which take one
        /// int and fill several outputs.
        /// </summary>
        [DispId(0x60040031), MethodImpl(MethodImplOptions.InternalCall)]
        int argb([In] int nAlpha, [In] int nRed, [In] int nGreen, [In] int nBlue);
        [DispId(0x60040032), MethodImpl(MethodImplOptions.InternalCall)]
        int GetRGB([In] int nRed, [In] int nGreen, [In] int nBlue);
        /// <summary>
        /// CropWhiteBorders and CropBlackBorders share the defaults nConfidence = 100 and
        /// nSkipLinesCount = 0, so a bare call passes both values explicitly at compile time.
        /// CropBorders takes nothing. CropBordersEX requires the confidence and defaults
        /// nPixelReference to 1.
        /// </summary>
        [DispId(0x60040033), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropWhiteBorders([In] int nConfidence = 100, [In] int nSkipLinesCount = 0);
        [DispId(0x60040034), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBlackBorders([In] int nConfidence = 100, [In] int nSkipLinesCount = 0);
        [DispId(0x60040035), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBorders();
        [DispId(0x60040036), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBordersEX([In] int nConfidence, [In] int nPixelReference = 1);
        /// <summary>
        /// Crop takes left, top, width and height. The four single-edge crops below all take one
        /// count named nLines, including CropLeft and CropRight, where the count runs across
        /// columns.
        /// </summary>
        [DispId(0x60040037), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus Crop([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040038), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropTop([In] int nLines);
        [DispId(0x60040039), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropBottom([In] int nLines);
        [DispId(0x6004003a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropLeft([In] int nLines);
        [DispId(0x6004003b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CropRight([In] int nLines);
        /// <summary>
        /// Window and device-context handles are passed as 32-bit int values. Interpolation
        /// defaults to bilinear on every display and draw member that has the parameter.
        /// </summary>
        [DispId(0x6004003c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageOnHDC([In] int nHDC, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004003d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageOnHwnd([In] int nHWND, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The destination rectangle comes before the source rectangle, and all eight are ints, so
        /// the compiler cannot catch a swapped pair. For example, drawing the 100×50 source area at
        /// (20,10) into a 200×100 box at (0,0) is DisplayImageRectOnHDC(hdc, 0, 0, 200, 100, 20,
        /// 10, 100, 50).
        /// </summary>
        [DispId(0x6004003e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageRectOnHDC([In] int nHDC, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004003f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DisplayImageRectOnHwnd([In] int nHWND, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The barcode text goes in as a BSTR. The returned BSTR is converted to a managed string
        /// and freed by the marshaler, so the caller owns no native memory afterwards.
        /// </summary>
        [DispId(0x60040040), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksumEAN13([In, MarshalAs(UnmanagedType.BStr)] string sCode);
        [DispId(0x60040041), MethodImpl(MethodImplOptions.InternalCall)]
        bool BarCodeIsValidEAN13([In, MarshalAs(UnmanagedType.BStr)] string sCode);
        [DispId(0x60040042), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum25i([In, MarshalAs(UnmanagedType.BStr)] string sCode);
        [DispId(0x60040043), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BarCodeGetChecksum39([In, MarshalAs(UnmanagedType.BStr)] string sCode);
        /// <summary>
        /// BarCodeDraw25i and BarCodeDraw39 share the same signature with bAddCheckSum defaulting
        /// to false. BarCodeDraw128 has no checksum flag, and BarCodeDrawEAN13 has an int nFontSize
        /// in that position. A positional call cannot move between these members unchanged.
        /// </summary>
        [DispId(0x60040044), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDraw25i([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] bool bAddCheckSum = false, [In] Colors nColorARGB = Colors.black);
        [DispId(0x60040045), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDraw39([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] bool bAddCheckSum = false, [In] Colors nColorARGB = Colors.black);
        [DispId(0x60040046), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDraw128([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] Colors nColorARGB = Colors.black);
        [DispId(0x60040047), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus BarCodeDrawEAN13([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] int nFontSize = 0, [In] Colors nColorARGB = Colors.black);
        /// <summary>
        /// DrawImage takes the id of a source image plus a destination rectangle.
        /// DrawImageTransparency adds an int transparency level, and DrawImageTransparencyColor
        /// adds a Colors value in the same position, ahead of the rectangle.
        /// </summary>
        [DispId(0x60040049), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImage([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004004a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageTransparency([In] int nImageID, [In] int nTransparency, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004004b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageTransparencyColor([In] int nImageID, [In] Colors nTransparentColor, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The point list is a ref SAFEARRAY whose element layout this declaration does not fix.
        /// DrawCurves and DrawGradientCurves take their points the same way.
        /// </summary>
        [DispId(0x6004004c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageClipped([In] int nImageID, [In, Out] ref Array arPoints);
        /// <summary>
        /// As with DisplayImageRectOnHDC, the destination rectangle comes first and the source
        /// rectangle second.
        /// </summary>
        [DispId(0x6004004d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageRect([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The image is placed by three separate left/top pairs. Interpolation comes before
        /// bAntiAlias, so a caller who wants antialiasing has to pass the interpolation mode too,
        /// or name the argument.
        /// </summary>
        [DispId(0x6004004e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageSkewing([In] int nImageID, [In] int nDstLeft1, [In] int nDstTop1, [In] int nDstLeft2, [In] int nDstTop2, [In] int nDstLeft3, [In] int nDstTop3, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear, [In] bool bAntiAlias = false);
        /// <summary>
        /// Pen width and color are ordered differently across the Draw* members. DrawArc, DrawLine
        /// and DrawRectangle put nPenWidth before an optional color. DrawCircle and DrawEllipse
        /// require the color first and default nPenWidth to 1. A 2-pixel black outline is therefore
        /// DrawRectangle(10, 10, 50, 20, 2, Colors.black) but DrawCircle(10, 10, 50, Colors.black,
        /// 2).
        /// </summary>
        [DispId(0x6004004f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawArc([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] float nStartAngle, [In] float nSweepAngle, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        [DispId(0x60040050), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawBezier([In] int nLeft1, [In] int nTop1, [In] int nLeft2, [In] int nTop2, [In] int nLeft3, [In] int nTop3, [In] int nLeft4, [In] int nTop4, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        [DispId(0x60040051), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawCircle([In] int nDstLeft, [In] int nDstTop, [In] int nDiameter, [In] Colors nColorARGB, [In] int nPenWidth = 1, [In] bool bAntiAlias = false);
        [DispId(0x60040052), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawCurves([In, Out] ref Array arPoints, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        [DispId(0x60040053), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawEllipse([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB, [In] int nPenWidth = 1, [In] bool bAntiAlias = false);
        /// <summary>
        /// The DrawFill* members have no pen width, and their color follows the shape's geometry
        /// directly.
        /// </summary>
        [DispId(0x60040054), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawFillCircle([In] int nDstLeft, [In] int nDstTop, [In] int nDiameter, [In] Colors nColorARGB, [In] bool bAntiAlias = false);
        [DispId(0x60040055), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawFillEllipse([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB, [In] bool bAntiAlias = false);
        [DispId(0x60040056), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawFillRectangle([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        /// <summary>
        /// The end color is passed by ref, so the argument must be a variable; a constant such as
        /// Colors.black does not compile in that position.
        /// </summary>
        [DispId(0x60040057), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawGradientCurves([In, Out] ref Array arPoints, [In] int nPenWidth, [In] Colors nStartColor, [In, Out] ref Colors nEndColor, [In] bool bAntiAlias = false);
        [DispId(0x60040058), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawGradientLine([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In] Colors nStartColor, [In] Colors nEndColor, [In] bool bAntiAlias = false);
        /// <summary>
        /// The grid covers the given rectangle and takes separate horizontal and vertical step
        /// sizes in ints, followed by a pen width.
        /// </summary>
        [DispId(0x60040059), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawGrid([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] int nHorizontalStep, [In] int nVerticalStep, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black);
        [DispId(0x6004005a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawLine([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        /// <summary>
        /// DrawLineArrow has exactly the same parameter list as DrawLine, so swapping one call for
        /// the other needs no argument changes.
        /// </summary>
        [DispId(0x6004005b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawLineArrow([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        [DispId(0x6004005c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRectangle([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        /// <summary>
        /// In the rotated shapes, the float angle is the first parameter, ahead of the position.
        /// </summary>
        [DispId(0x6004005d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedFillRectangle([In] float nAngle, [In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        [DispId(0x6004005e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedRectangle([In] float nAngle, [In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);
        /// <summary>
        /// DrawSpotLight takes two radii, a hot point and a float focus scale, and both colors are
        /// required.
        /// </summary>
        [DispId(0x6004005f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawSpotLight([In] int nDstLeft, [In] int nDstTop, [In] int nRadiusX, [In] int nRadiusY, [In] int nHotX, [In] int nHotY, [In] float nFocusScale, [In] Colors nStartColor, [In] Colors nEndColor);
        /// <summary>
        /// The texture is named by a file path in a BSTR, not by an image id.
        /// </summary>
        [DispId(0x60040060), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTexturedLine([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In, MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [In] bool bAntiAlias = false);
        /// <summary>
        /// The text comes after the angle. Font style, color, font name and antialias all have
        /// defaults. DrawRotatedTextBackColor inserts nBackColor before bAntiAlias, so moving a
        /// nine-argument call to it puts a bool where a Colors value is expected, and the compiler
        /// rejects it.
        /// </summary>
        [DispId(0x60040061), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedText([In] float nAngle, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nColorARGB = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);
        [DispId(0x60040062), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawRotatedTextBackColor([In] float nAngle, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nColorARGB = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] Colors nBackColor = Colors.White, [In] bool bAntiAlias = false);
        /// <summary>
        /// Here the color parameter is named nTextARGBColor, not nColorARGB, so callers that use
        /// named arguments must use this exact name.
        /// </summary>
        [DispId(0x60040063), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawText([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nTextARGBColor = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);
        /// <summary>
        /// The text-measure members take the font name before the size, and the style is required.
        /// DrawText orders these as size, style, color, name. Both measures return floats.
        /// </summary>
        [DispId(0x60040064), MethodImpl(MethodImplOptions.InternalCall)]
        float GetTextHeight([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] int nFontSize, [In] FontStyle nFontStyle);
        [DispId(0x60040065), MethodImpl(MethodImplOptions.InternalCall)]
        float GetTextWidth([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] int nFontSize, [In] FontStyle nFontStyle);
        [DispId(0x60040066), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextBackColor([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nTextARGBColor = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] Colors nBackColor = Colors.White, [In] bool bAntiAlias = false);
        /// <summary>
        /// The alignment is a plain int defaulting to 1 with no enum, and bDrawTextBox defaults to
        /// false. Positional callers must respect the order: rectangle, size, alignment, style,
        /// color, font.
        /// </summary>
        [DispId(0x60040067), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextBox([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight, [In] int nFontSize, [In] int nAlignment = 1, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nTextARGBColor = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bDrawTextBox = false, [In] bool bAntiAlias = false);
        /// <summary>
        /// Here the start and end colors come before the font size, unlike DrawText, where the
        /// color follows the size and style.
        /// </summary>
        [DispId(0x60040068), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextGradient([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] Colors nStartColor, [In] Colors nEndColor, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);
        /// <summary>
        /// DrawTextTexture and DrawTextTextureFromGdPictureImage have the same shape, with a
        /// texture path in one and an image id in the other in the fourth position.
        /// </summary>
        [DispId(0x60040069), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextTexture([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);
        [DispId(0x6004006a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawTextTextureFromGdPictureImage([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nImageID, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);
        /// <summary>
        /// Both members are void. FiltersToZone takes a left/top/width/height zone, and
        /// FiltersToImage takes none. Neither returns a status.
        /// </summary>
        [DispId(0x6004006b), MethodImpl(MethodImplOptions.InternalCall)]
        void FiltersToImage();
        [DispId(0x6004006c), MethodImpl(MethodImplOptions.InternalCall)]
        void FiltersToZone([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// MatrixCreate3x3x takes nine ints and returns an int. MatrixFilter3x3x takes its in and
        /// out matrices as plain ints too, so matrices travel as int values rather than arrays.
        /// </summary>
        [DispId(0x6004006d), MethodImpl(MethodImplOptions.InternalCall)]
        int MatrixCreate3x3x([In] int n1PixelValue, [In] int n2PixelValue, [In] int n3PixelValue, [In] int n4PixelValue, [In] int n5PixelValue, [In] int n6PixelValue, [In] int n7PixelValue, [In] int n8PixelValue, [In] int n9PixelValue);
        [DispId(0x6004006e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus MatrixFilter3x3x([In] int nMatrix3x3xIN, [In] int nMatrix3x3xOUT);
        /// <summary>
        /// The Fx* effects that take no argument all return a status and act on the object's held
        /// image. Those with parameters follow the same pattern and add their settings.
        /// </summary>
        [DispId(0x6004006f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxParasite();
        [DispId(0x60040070), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDilate8();
        [DispId(0x60040071), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxTwirl([In] float nFactor);
        /// <summary>
        /// FxTwirl and FxSwirl each take one float factor, with no declared range.
        /// </summary>
        [DispId(0x60040072), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSwirl([In] float nFactor);
        [DispId(0x60040073), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxMirrorRounded();
        /// <summary>
        /// FxhWaves and FxvWaves share the same two int parameters, a wave width and a wave height.
        /// </summary>
        [DispId(0x60040074), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxhWaves([In] int nWidthWave, [In] int nHeightWave);
        [DispId(0x60040075), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxvWaves([In] int nWidthWave, [In] int nHeightWave);
        [DispId(0x60040076), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxBlur();
        [DispId(0x60040077), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxScanLine();
        [DispId(0x60040078), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSepia();
        /// <summary>
        /// The defaults are 0f, 50f and 100f. Because they are compiled into the caller,
        /// FxColorize() sends exactly those three floats.
        /// </summary>
        [DispId(0x60040079), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxColorize([In] float nHue = 0f, [In] float nSaturation = 50f, [In] float nLuminosity = 100f);
        [DispId(0x6004007a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDilate();
        [DispId(0x6004007b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxStretchContrast();
        [DispId(0x6004007c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEqualizeIntensity();
        [DispId(0x6004007d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxNegative();
        [DispId(0x6004007e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxFire();
        [DispId(0x6004007f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxRedEyesCorrection();
        [DispId(0x60040080), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSoften([In] int nSoftenValue);
        [DispId(0x60040081), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmboss();
        /// <summary>
        /// Each *Color effect takes its tint as a plain int named nRGBColor, not as the Colors enum
        /// used by the drawing members.
        /// </summary>
        [DispId(0x60040082), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmbossColor([In] int nRGBColor);
        [DispId(0x60040083), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmbossMore();
        [DispId(0x60040084), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEmbossMoreColor([In] int nRGBColor);
        [DispId(0x60040085), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngrave();
        [DispId(0x60040086), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngraveColor([In] int nRGBColor);
        [DispId(0x60040087), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngraveMore();
        [DispId(0x60040088), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEngraveMoreColor([In] int nRGBColor);
        [DispId(0x60040089), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxEdgeEnhance();
        [DispId(0x6004008a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxConnectedContour();
        [DispId(0x6004008b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxAddNoise();
        [DispId(0x6004008c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxContour();
        [DispId(0x6004008d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxRelief();
        [DispId(0x6004008e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxErode();
        [DispId(0x6004008f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSharpen();
        [DispId(0x60040090), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSharpenMore();
        [DispId(0x60040091), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDiffuse();
        [DispId(0x60040092), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxDiffuseMore();
        [DispId(0x60040093), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxSmooth();
        [DispId(0x60040094), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxAqua();
        [DispId(0x60040095), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxPixelize();
        [DispId(0x60040096), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxGrayscale();
        /// <summary>
        /// nMode is a short with default 1. A literal such as 2 converts implicitly because the
        /// constant fits in a short, but an int variable needs an explicit (short) cast.
        /// FxBlackNWhiteT below takes its threshold as an int.
        /// </summary>
        [DispId(0x60040097), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxBlackNWhite([In] short nMode = 1);
        [DispId(0x60040098), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus FxBlackNWhiteT([In] int nTreshold);
        /// <summary>
        /// The font unit crosses as the underlying integer of UnitMode both when set and when read
        /// back.
        /// </summary>
        [DispId(0x60040099), MethodImpl(MethodImplOptions.InternalCall)]
        void FontSetUnit([In] UnitMode nUnitMode);
        [DispId(0x6004009a), MethodImpl(MethodImplOptions.InternalCall)]
        UnitMode FontGetUnit();
        /// <summary>
        /// FontGetCount and FontGetName work as a count plus an index accessor, like the printer,
        /// TWAIN-source and tag lists further down. The declaration does not fix whether indexes
        /// start at 0 or 1.
        /// </summary>
        [DispId(0x6004009b), MethodImpl(MethodImplOptions.InternalCall)]
        int FontGetCount();
        [DispId(0x6004009c), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FontGetName([In] int nFontNo);
        [DispId(0x6004009d), MethodImpl(MethodImplOptions.InternalCall)]
        bool FontIsStyleAvailable([In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] FontStyle nFontStyle);
        /// <summary>
        /// Pixel dimensions are ints, and the millimetre dimensions are floats. GetHeightMM is
        /// declared before GetWidthMM, which only affects vtable order, not how they are called.
        /// </summary>
        [DispId(0x6004009e), MethodImpl(MethodImplOptions.InternalCall)]
        int GetWidth();
        [DispId(0x6004009f), MethodImpl(MethodImplOptions.InternalCall)]
        int GetHeight();
        [DispId(0x600400a0), MethodImpl(MethodImplOptions.InternalCall)]
        float GetHeightMM();
        [DispId(0x600400a1), MethodImpl(MethodImplOptions.InternalCall)]
        float GetWidthMM();
        /// <summary>
        /// The image and pixel formats come back in three forms: a BSTR from GetImageFormat and
        /// GetPixelFormatString, the PixelFormats enum from GetPixelFormat, and a bit depth as an
        /// int from GetPixelDepth.
        /// </summary>
        [DispId(0x600400a2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageFormat();
        [DispId(0x600400a3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPixelFormatString();
        [DispId(0x600400a4), MethodImpl(MethodImplOptions.InternalCall)]
        PixelFormats GetPixelFormat();
        [DispId(0x600400a5), MethodImpl(MethodImplOptions.InternalCall)]
        int GetPixelDepth();
        [DispId(0x600400a6), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsPixelFormatIndexed();
        [DispId(0x600400a7), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsPixelFormatHasAlpha();
        /// <summary>
        /// The resolution getters and setters use floats in both directions. The setters return a
        /// status, and the getters return a bare value.
        /// </summary>
        [DispId(0x600400a8), MethodImpl(MethodImplOptions.InternalCall)]
        float GetHorizontalResolution();
        [DispId(0x600400a9), MethodImpl(MethodImplOptions.InternalCall)]
        float GetVerticalResolution();
        [DispId(0x600400aa), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetHorizontalResolution([In] float nHorizontalresolution);
        [DispId(0x600400ab), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetVerticalResolution([In] float nVerticalresolution);
        /// <summary>
        /// The frame count, loop count and frame-delay array belong to the held GIF. GifSelectFrame
        /// takes an int frame number whose base the declaration does not fix.
        /// </summary>
        [DispId(0x600400ac), MethodImpl(MethodImplOptions.InternalCall)]
        int GifGetFrameCount();
        [DispId(0x600400ad), MethodImpl(MethodImplOptions.InternalCall)]
        int GifGetLoopCount();
        [DispId(0x600400ae), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GifGetFrameDelay([In, Out] ref Array arFrameDelay);
        [DispId(0x600400af), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GifSelectFrame([In] int nFrame);
        [DispId(0x600400b0), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GifSetTransparency([In] int nColorARGB = -16777216);
        /// <summary>
        /// GifDisplayAnimatedGif returns an int, not a status, even though it draws onto a device
        /// context.
        /// </summary>
        [DispId(0x600400b1), MethodImpl(MethodImplOptions.InternalCall)]
        int GifDisplayAnimatedGif([In] int nHDC, [In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// The clone and create members return a new image id as an int instead of a status. A
        /// failure therefore has to be recognised from the id value or from an exception, and the
        /// interface does not say which id marks failure.
        /// </summary>
        [DispId(0x600400b2), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateClonedImage([In] int nImageID);
        [DispId(0x600400b3), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateClonedImageI([In] int nImageID);
        [DispId(0x600400b4), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateClonedImageARGB([In] int nImageID);
        /// <summary>
        /// CreateClonedImageArea copies a left/top/width/height area of the given source image into
        /// a new id.
        /// </summary>
        [DispId(0x600400b5), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateClonedImageArea([In] int nImageID, [In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// The encoded bytes are passed as a ref SAFEARRAY. Each *ICM variant here has the same
        /// signature as the member before it.
        /// </summary>
        [DispId(0x600400b6), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromByteArray([In, Out] ref Array arBytes);
        [DispId(0x600400b7), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromByteArrayICM([In, Out] ref Array arBytes);
        [DispId(0x600400b8), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromClipboard();
        /// <summary>
        /// DIB, GDI+ image, HBITMAP and HICON handles all arrive as 32-bit int values.
        /// CreateImageFromHwnd defaults hwnd to 0.
        /// </summary>
        [DispId(0x600400b9), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromDIB([In] int nDib);
        [DispId(0x600400ba), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromGdiPlusImage([In] int nGdiPlusImage);
        [DispId(0x600400bb), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400bc), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400bd), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromHBitmap([In] int hBitmap);
        [DispId(0x600400be), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromHICON([In] int hicon);
        [DispId(0x600400bf), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromHwnd([In] int hwnd = 0);
        /// <summary>
        /// UnmanagedType.Struct on an object parameter marshals it as a VARIANT, so the picture
        /// object is wrapped in a VARIANT for the call.
        /// </summary>
        [DispId(0x600400c0), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromPicture([In, MarshalAs(UnmanagedType.Struct)] object oPicture);
        /// <summary>
        /// The stream crosses as IUnknown, so a managed object is exposed to the native side
        /// through a COM callable wrapper, and a COM stream passes through as is.
        /// </summary>
        [DispId(0x600400c1), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromStream([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);
        [DispId(0x600400c2), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromStreamICM([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);
        [DispId(0x600400c3), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromString([In, MarshalAs(UnmanagedType.BStr)] string sImageString);
        [DispId(0x600400c4), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromStringICM([In, MarshalAs(UnmanagedType.BStr)] string sImageString);
        /// <summary>
        /// Host and path are separate BSTRs. Login and password are optional, and the port defaults
        /// to 0x15, which is 21 in decimal. CreateImageFromURL below uses the same host/path split
        /// with a port that defaults to 80.
        /// </summary>
        [DispId(0x600400c5), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromFTP([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 0x15);
        [DispId(0x600400c6), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromURL([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In] int nHTTPPort = 80);
        /// <summary>
        /// The pixel format is a short with default 0x20 (32), not the PixelFormats enum, so a
        /// PixelFormats value needs an explicit cast. The background defaults to Colors.black.
        /// </summary>
        [DispId(0x600400c7), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateNewImage([In] int nWidth, [In] int nHeight, [In] short nPixelFormat = 0x20, [In] Colors nBackColor = Colors.black);
        [DispId(0x600400c8), MethodImpl(MethodImplOptions.InternalCall)]
        void SetNativeImage([In] int nImageID);
        /// <summary>
        /// The ADR members manage templates by int id. The create members return an id, and
        /// ADRAddImageToTemplate takes a template id plus an image id.
        /// </summary>
        [DispId(0x600400c9), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRCreateTemplateFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400ca), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRCreateTemplateFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400cb), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRCreateTemplateFromGdPictureImage([In] int nImageID);
        [DispId(0x600400cc), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ADRAddImageToTemplate([In] int nTemplateID, [In] int nImageID);
        /// <summary>
        /// Delete, tag and config operations return a bool instead of a status. Tags cross as
        /// BSTRs.
        /// </summary>
        [DispId(0x600400cd), MethodImpl(MethodImplOptions.InternalCall)]
        bool ADRDeleteTemplate([In] int nTemplateID);
        [DispId(0x600400ce), MethodImpl(MethodImplOptions.InternalCall)]
        bool ADRSetTemplateTag([In] int nTemplateID, [In, MarshalAs(UnmanagedType.BStr)] string sTemplateTag);
        [DispId(0x600400cf), MethodImpl(MethodImplOptions.InternalCall)]
        bool ADRLoadTemplateConfig([In, MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        [DispId(0x600400d0), MethodImpl(MethodImplOptions.InternalCall)]
        bool ADRSaveTemplateConfig([In, MarshalAs(UnmanagedType.BStr)] string sFileConfig);
        [DispId(0x600400d1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ADRGetTemplateTag([In] int nTemplateID);
        /// <summary>
        /// ADRGetTemplateCount and ADRGetTemplateID turn a position into a template id, which the
        /// other ADR members then take.
        /// </summary>
        [DispId(0x600400d2), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRGetTemplateCount();
        [DispId(0x600400d3), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRGetTemplateID([In] int nTemplateNo);
        /// <summary>
        /// The closest-template lookups return a template id as an int. ADRGetLastRelevance takes
        /// no arguments and returns a double, so it reports state the object keeps after a lookup.
        /// </summary>
        [DispId(0x600400d4), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRGetCloserTemplateForGdPictureImage([In] int nImageID);
        [DispId(0x600400d5), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRGetCloserTemplateForFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400d6), MethodImpl(MethodImplOptions.InternalCall)]
        int ADRGetCloserTemplateForFileICM([In] int sFilePath);
        [DispId(0x600400d7), MethodImpl(MethodImplOptions.InternalCall)]
        double ADRGetLastRelevance();
        /// <summary>
        /// The multi-page creators return an int id. The later Tiff* members take that id
        /// explicitly as nImageID, not the held image.
        /// </summary>
        [DispId(0x600400d8), MethodImpl(MethodImplOptions.InternalCall)]
        int TiffCreateMultiPageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400d9), MethodImpl(MethodImplOptions.InternalCall)]
        int TiffCreateMultiPageFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400da), MethodImpl(MethodImplOptions.InternalCall)]
        int TiffCreateMultiPageFromGdPictureImage([In] int nImageID);
        [DispId(0x600400db), MethodImpl(MethodImplOptions.InternalCall)]
        bool TiffIsMultiPage([In] int nImageID);
        /// <summary>
        /// The append and insert members come in file-path and image-id forms. The insert forms put
        /// nPosition between the target id and the source.
        /// </summary>
        [DispId(0x600400dc), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffAppendPageFromFile([In] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400dd), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffAppendPageFromGdPictureImage([In] int nImageID, [In] int nAddImageID);
        [DispId(0x600400de), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffInsertPageFromFile([In] int nImageID, [In] int nPosition, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x600400df), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffInsertPageFromGdPictureImage([In] int nImageID, [In] int nPosition, [In] int nAddImageID);
        /// <summary>
        /// TiffSwapPages and TiffDeletePage take page numbers whose base the declaration does not
        /// fix.
        /// </summary>
        [DispId(0x600400e0), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSwapPages([In] int nImageID, [In] int nPage1, [In] int nPage2);
        [DispId(0x600400e1), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffDeletePage([In] int nImageID, [In] int nPage);
        /// <summary>
        /// Compression defaults to TifCompression.CompressionLZW here and on every other TIFF save
        /// or merge member.
        /// </summary>
        [DispId(0x600400e2), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSaveMultiPageToFile([In] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);
        /// <summary>
        /// TiffGetPageCount returns an int count, and TiffSelectPage takes a page number for the
        /// given id.
        /// </summary>
        [DispId(0x600400e3), MethodImpl(MethodImplOptions.InternalCall)]
        int TiffGetPageCount([In] int nImageID);
        [DispId(0x600400e4), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSelectPage([In] int nImageID, [In] int nPage);
        /// <summary>
        /// TiffSaveAsNativeMultiPage and TiffCloseNativeMultiPage take no image id, and
        /// TiffAddToNativeMultiPage takes only the image to add. The open output file is therefore
        /// state the object keeps between these calls.
        /// </summary>
        [DispId(0x600400e5), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffSaveAsNativeMultiPage([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);
        [DispId(0x600400e6), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffCloseNativeMultiPage();
        [DispId(0x600400e7), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffAddToNativeMultiPage([In] int nImageID);
        /// <summary>
        /// TiffMerge2Files takes two source paths. TiffMergeFiles takes a ref SAFEARRAY of paths.
        /// TiffMergeFileList further down takes all the paths in one BSTR.
        /// </summary>
        [DispId(0x600400e8), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffMerge2Files([In, MarshalAs(UnmanagedType.BStr)] string sFilePath1, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath2, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);
        [DispId(0x600400e9), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffMergeFiles([In, Out] ref Array sFilesPath, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);
        /// <summary>
        /// PdfAddFont returns an int that matches the nFontID parameter of PdfDrawText,
        /// PdfDrawTextAlign and PdfGetTextWidth. Bold and italic default to false.
        /// </summary>
        [DispId(0x600400ea), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfAddFont([In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] bool bBold = false, [In] bool bItalic = false);
        /// <summary>
        /// Both image adders return an int that matches the nPdfImageNo parameter of PdfDrawImage,
        /// PdfGetImageHeight and PdfGetImageWidth.
        /// </summary>
        [DispId(0x600400eb), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfAddImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sImagePath);
        [DispId(0x600400ec), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfAddImageFromGdPictureImage([In] int nImageID);
        /// <summary>
        /// PDF geometry uses floats, and colors are plain ints defaulting to 0, unlike the pixel
        /// drawing members, which use ints and the Colors enum. Arc angles are ints defaulting to 0
        /// and 360, nRatio defaults to 1f, and bPie to false.
        /// </summary>
        [DispId(0x600400ed), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawArc([In] float nDstLeft, [In] float nDstTop, [In] float nRay, [In] float nBorderWidth, [In] int nStartAngle = 0, [In] int nEndAngle = 360, [In] float nRatio = 1f, [In] bool bPie = false, [In] int nRGBColor = 0);
        [DispId(0x600400ee), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawImage([In] int nPdfImageNo, [In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);
        [DispId(0x600400ef), MethodImpl(MethodImplOptions.InternalCall)]
        float PdfGetImageHeight([In] int nPdfImageNo);
        [DispId(0x600400f0), MethodImpl(MethodImplOptions.InternalCall)]
        float PdfGetImageWidth([In] int nPdfImageNo);
        /// <summary>
        /// The rectangle members require a border width and default nRay to 0f. The two circle
        /// members share the same float ray, border and color parameters.
        /// </summary>
        [DispId(0x600400f1), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawFillRectangle([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight, [In] float nBorderWidth, [In] int nRGBColor = 0, [In] float nRay = 0f);
        [DispId(0x600400f2), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawCircle([In] float nDstLeft, [In] float nDstTop, [In] float nRay, [In] float nBorderWidth, [In] int nRGBColor = 0);
        [DispId(0x600400f3), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawFillCircle([In] float nDstLeft, [In] float nDstTop, [In] float nRay, [In] float nBorderWidth, [In] int nRGBColor = 0);
        /// <summary>
        /// The curve is given by three left/top float pairs, followed by a border width.
        /// </summary>
        [DispId(0x600400f4), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawCurve([In] float nDstLeft1, [In] float nDstTop1, [In] float nDstLeft2, [In] float nDstTop2, [In] float nDstLeft3, [In] float nDstTop3, [In] float nBorderWidth, [In] int nRGBColor = 0);
        [DispId(0x600400f5), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawLine([In] float nSrcLeft, [In] float nSrcTop, [In] float nDstLeft, [In] float nDstTop, [In] float nBorderWidth, [In] int nRGBColor = 0);
        [DispId(0x600400f6), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawRectangle([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight, [In] float nBorderWidth, [In] int nRGBColor = 0, [In] float nRay = 0f);
        /// <summary>
        /// PdfDrawText defaults nRotation to 0. PdfDrawTextAlign replaces the rotation with a
        /// required int nTextAlign that has no enum.
        /// </summary>
        [DispId(0x600400f7), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawText([In] float nDstLeft, [In] float nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nFontID, [In] int nFontSize, [In] int nRotation = 0);
        [DispId(0x600400f8), MethodImpl(MethodImplOptions.InternalCall)]
        float PdfGetTextWidth([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nFontID, [In] int nFontSize);
        [DispId(0x600400f9), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfDrawTextAlign([In] float nDstLeft, [In] float nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nFontID, [In] int nFontSize, [In] int nTextAlign);
        /// <summary>
        /// The page and document members carry no document handle, so they work on one PDF the
        /// object holds. The void members among them, such as PdfEndPage and PdfSavePdf, can signal
        /// failure only through an exception.
        /// </summary>
        [DispId(0x600400fa), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfEndPage();
        [DispId(0x600400fb), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfGetCurrentPage();
        [DispId(0x600400fc), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfNewPage();
        /// <summary>
        /// PdfNewPdf returns a bool, not a status. Title and producer default to empty strings, and
        /// creator and author default to a fixed toolkit string. PdfCreateFromMultipageTIFF shares
        /// this metadata tail after the image id and destination path.
        /// </summary>
        [DispId(0x600400fd), MethodImpl(MethodImplOptions.InternalCall)]
        bool PdfNewPdf([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        [DispId(0x600400fe), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus PdfCreateFromMultipageTIFF([In] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sPdfFileDest, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        [DispId(0x600400ff), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSavePdf();
        /// <summary>
        /// The PdfSet* setters are all void, with float spacing and scaling values and int levels,
        /// units and orientation. Only some of them have a matching getter.
        /// </summary>
        [DispId(0x60040100), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetCharSpacing([In] float nCharSpacing);
        [DispId(0x60040101), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetCompressionLevel([In] int nLevel);
        [DispId(0x60040102), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfGetCompressionLevel();
        [DispId(0x60040103), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetMeasurementUnits([In] int nUnitValue);
        [DispId(0x60040104), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetPageOrientation([In] int nOrientation);
        [DispId(0x60040105), MethodImpl(MethodImplOptions.InternalCall)]
        int PdfGetPageOrientation();
        [DispId(0x60040106), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetPageDimensions([In] float nWidth, [In] float nHeight);
        [DispId(0x60040107), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetPageMargin([In] float nMargin);
        [DispId(0x60040108), MethodImpl(MethodImplOptions.InternalCall)]
        float PdfGetPageMargin();
        [DispId(0x60040109), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetTextColor([In] int nRGBColor);
        [DispId(0x6004010a), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetTextHorizontalScaling([In] float nTextHScaling);
        [DispId(0x6004010b), MethodImpl(MethodImplOptions.InternalCall)]
        void PdfSetWordSpacing([In] float nWordSpacing);
        /// <summary>
        /// ConvertToPixelFormatCR takes a bit depth as an int. The ConvertTo* members after it each
        /// take no argument and return a status.
        /// </summary>
        [DispId(0x6004010f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertToPixelFormatCR([In] int nPixelDepth);
        [DispId(0x60040110), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo1Bpp();
        [DispId(0x60040111), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo1BppFast();
        [DispId(0x60040112), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4Bpp();
        [DispId(0x60040113), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4Bpp16();
        /// <summary>
        /// The target palette is passed as a ref SAFEARRAY, so the variable may point to a
        /// different array after the call.
        /// </summary>
        [DispId(0x60040114), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4BppPal([In, Out] ref Array nARGBColorsArray);
        [DispId(0x60040115), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo4BppQ();
        /// <summary>
        /// nSoftenValue defaults to 100. Quantize8Bpp below takes the number of colors as an int.
        /// </summary>
        [DispId(0x60040116), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertBitonalToGrayScale([In] int nSoftenValue = 100);
        [DispId(0x60040117), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8BppGrayScale();
        [DispId(0x60040118), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8BppGrayScaleAdv();
        [DispId(0x60040119), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8Bpp216();
        [DispId(0x6004011a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo8BppQ();
        [DispId(0x6004011b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus Quantize8Bpp([In] int nColors);
        [DispId(0x6004011c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo16BppRGB555();
        [DispId(0x6004011d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo16BppRGB565();
        [DispId(0x6004011e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo24BppRGB();
        [DispId(0x6004011f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo32BppARGB();
        [DispId(0x60040120), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo32BppRGB();
        [DispId(0x60040121), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo48BppRGB();
        [DispId(0x60040122), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ConvertTo64BppARGB();
        /// <summary>
        /// Unlike Crop and PixelGetColor, the pixel-array members take top before left. Reading a
        /// 10×5 block whose left edge is x = 3 and top edge is y = 7 is GetPixelArray2D(ref arr, 7,
        /// 3, 10, 5). The array is a ref SAFEARRAY and may come back as a different array.
        /// </summary>
        [DispId(0x60040123), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArray2D([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040124), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArray1D([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040125), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArrayBytesARGB([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040126), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArrayBytesRGB([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040127), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetPixelArrayARGB([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// The setters keep the same top-before-left order as the getters. The array is again
        /// passed by ref, even though it is input.
        /// </summary>
        [DispId(0x60040128), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArrayARGB([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x60040129), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArray([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x6004012a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArrayBytesARGB([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);
        [DispId(0x6004012b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetPixelArrayBytesRGB([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);
        /// <summary>
        /// PixelGetColor and PixelSetColor take left before top, the reverse of the pixel-array
        /// members. The color is a plain int in both directions.
        /// </summary>
        [DispId(0x6004012c), MethodImpl(MethodImplOptions.InternalCall)]
        int PixelGetColor([In] int nSrcLeft, [In] int nSrcTop);
        [DispId(0x6004012d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus PixelSetColor([In] int nDstLeft, [In] int nDstTop, [In] int nARGBColor);
        /// <summary>
        /// The Print* setters and getters are split across plain ints, shorts and the PrintQuality
        /// and PrinterStatus enums. Most setters are void, so a rejected value shows up only as an
        /// exception.
        /// </summary>
        [DispId(0x6004012e), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetColorMode();
        [DispId(0x6004012f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetDocumentName();
        [DispId(0x60040130), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetDocumentName([In, MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        [DispId(0x60040131), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintSetPaperBin([In] int nPaperBin);
        [DispId(0x60040132), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetPaperBin();
        [DispId(0x60040133), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetColorMode([In] int nColorMode);
        /// <summary>
        /// PrintSetFromToPage takes the first and last page as two ints.
        /// </summary>
        [DispId(0x60040134), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetFromToPage([In] int nFrom, [In] int nTo);
        [DispId(0x60040135), MethodImpl(MethodImplOptions.InternalCall)]
        PrintQuality PrintGetQuality();
        [DispId(0x60040136), MethodImpl(MethodImplOptions.InternalCall)]
        PrinterStatus PrintGetStat();
        [DispId(0x60040137), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetQuality([In] PrintQuality nQuality);
        [DispId(0x60040138), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetCopies([In] int nCopies);
        [DispId(0x60040139), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetCopies();
        [DispId(0x6004013a), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetDuplexMode([In] int nDuplexMode);
        [DispId(0x6004013b), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetDuplexMode();
        /// <summary>
        /// The orientation is a short here, while PdfSetPageOrientation takes an int, so an int
        /// variable needs a cast.
        /// </summary>
        [DispId(0x6004013c), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetOrientation([In] short nOrientation);
        [DispId(0x6004013d), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetActivePrinter();
        /// <summary>
        /// The printer list is a count plus an index accessor returning a BSTR name. The index base
        /// is not fixed here.
        /// </summary>
        [DispId(0x6004013e), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetPrintersCount();
        [DispId(0x6004013f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PrintGetPrinterName([In] int nPrinterNo);
        /// <summary>
        /// The dialog-based print members return a bool, and the direct PrintImage and
        /// PrintImageFit are void.
        /// </summary>
        [DispId(0x60040140), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintImageDialog();
        [DispId(0x60040141), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintImageDialogFit();
        [DispId(0x60040142), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintImageDialogBySize([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);
        [DispId(0x60040143), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintImage();
        [DispId(0x60040144), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintImageFit();
        /// <summary>
        /// PrintImage2Printer and PrintImageBySize2Printer take a printer name as a BSTR and return
        /// a bool.
        /// </summary>
        [DispId(0x60040145), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintImage2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        [DispId(0x60040146), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintSetActivePrinter([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        [DispId(0x60040147), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintImageBySize([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);
        [DispId(0x60040148), MethodImpl(MethodImplOptions.InternalCall)]
        bool PrintImageBySize2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName, [In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);
        /// <summary>
        /// A standard paper size is an int code, and a user paper size is a float width and height.
        /// </summary>
        [DispId(0x60040149), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetStdPaperSize([In] int nPaperSize);
        [DispId(0x6004014a), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetUserPaperSize([In] float nPaperWidth, [In] float nPaperHeight);
        [DispId(0x6004014b), MethodImpl(MethodImplOptions.InternalCall)]
        float PrintGetPaperHeight();
        [DispId(0x6004014c), MethodImpl(MethodImplOptions.InternalCall)]
        float PrintGetPaperWidth();
        [DispId(0x6004014d), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetImageAlignment();
        [DispId(0x6004014e), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetImageAlignment([In] int nImageAlignment);
        [DispId(0x6004014f), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetAutoRotation([In] bool bAutoRotation);
        [DispId(0x60040150), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintGetPaperSize();
        /// <summary>
        /// Both margins come back through ref floats from a void call, so the variables must be
        /// assigned before the call.
        /// </summary>
        [DispId(0x60040151), MethodImpl(MethodImplOptions.InternalCall)]
        void PrintGetMargins([In, Out] ref float nLeftMargin, [In, Out] ref float nTopMargin);
        /// <summary>
        /// Rotate takes a RotateFlipType value. The angle-based members below take a float angle
        /// instead.
        /// </summary>
        [DispId(0x60040152), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus Rotate([In] RotateFlipType nRotation);
        /// <summary>
        /// The RotateAngle* members take a float angle, and the *BackColor variants add a required
        /// Colors fill.
        /// </summary>
        [DispId(0x60040153), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentions([In] float nAngle);
        [DispId(0x60040154), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentionsBackColor([In] float nAngle, [In] Colors nBackColor);
        [DispId(0x60040155), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentionsCenter([In] float nAngle);
        [DispId(0x60040156), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor([In] float nAngle, [In] Colors nBackColor);
        [DispId(0x60040157), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAngle([In] float nAngle);
        [DispId(0x60040158), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus RotateAngleBackColor([In] float nAngle, [In] Colors nBackColor);
        /// <summary>
        /// ResizeImage takes both dimensions. ResizeHeightRatio and ResizeWidthRatio each take one.
        /// ScaleImage takes a float percentage. All default to bilinear interpolation.
        /// </summary>
        [DispId(0x60040159), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ResizeImage([In] int nNewImageWidth, [In] int nNewImageHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004015a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ResizeHeightRatio([In] int nNewImageHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004015b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ResizeWidthRatio([In] int nNewImageWidth, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x6004015c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ScaleImage([In] float nScalePercent, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// AddBorders takes one width for all sides, and each AddBorder* takes one side's size. All
        /// default to Colors.black.
        /// </summary>
        [DispId(0x6004015d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorders([In] int nBorderWidth, [In] Colors nBorderColor = Colors.black);
        [DispId(0x6004015e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderTop([In] int nBorderHeight, [In] Colors nBorderColor = Colors.black);
        [DispId(0x6004015f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderBottom([In] int nBorderHeight, [In] Colors nBorderColor = Colors.black);
        [DispId(0x60040160), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderLeft([In] int nBorderWidth, [In] Colors nBorderColor = Colors.black);
        [DispId(0x60040161), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus AddBorderRight([In] int nBorderWidth, [In] Colors nBorderColor = Colors.black);
        /// <summary>
        /// GetNativeImage returns an int id. CloseImage releases a given id, and CloseNativeImage
        /// releases the held image without taking an id.
        /// </summary>
        [DispId(0x60040162), MethodImpl(MethodImplOptions.InternalCall)]
        int GetNativeImage();
        [DispId(0x60040163), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CloseImage([In] int nImageID);
        [DispId(0x60040164), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus CloseNativeImage();
        /// <summary>
        /// The returned StdPicture crosses as an interface pointer, so the caller gets a
        /// runtime-callable wrapper over the native picture object.
        /// </summary>
        [DispId(0x60040165), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        StdPicture GetPicture();
        [DispId(0x60040166), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        StdPicture GetPictureFromGdPictureImage([In] int nImageID);
        /// <summary>
        /// The picture is passed by ref, so the callee can replace or clear the caller's reference.
        /// </summary>
        [DispId(0x60040167), MethodImpl(MethodImplOptions.InternalCall)]
        void DeletePictureObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref StdPicture oPictureObject);
        /// <summary>
        /// GetHBitmap, GetGdiplusImage and GetHICON return handles as 32-bit ints. DeleteHBitmap
        /// takes an HBITMAP in the same int form.
        /// </summary>
        [DispId(0x60040168), MethodImpl(MethodImplOptions.InternalCall)]
        int GetHBitmap();
        [DispId(0x60040169), MethodImpl(MethodImplOptions.InternalCall)]
        int GetGdiplusImage();
        [DispId(0x6004016a), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteHBitmap([In] int nHbitmap);
        [DispId(0x6004016b), MethodImpl(MethodImplOptions.InternalCall)]
        int GetHICON();
        /// <summary>
        /// Each SaveAs* member takes a destination path as a BSTR and returns a status, except
        /// SaveAsPDF, which returns a bool.
        /// </summary>
        [DispId(0x6004016c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsBmp([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x6004016d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsWBMP([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x6004016e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsXPM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x6004016f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsPNM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// The encoded bytes come back through a ref SAFEARRAY, with nBytesRead as a separate
        /// in/out int. The format is a BSTR name, and nEncoderParameter defaults to 0.
        /// </summary>
        [DispId(0x60040170), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsByteArray([In, Out] ref Array arBytes, [In, Out] ref int nBytesRead, [In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter = 0);
        /// <summary>
        /// The transparency setting is a bool flag plus a separate int color that defaults to -1.
        /// </summary>
        [DispId(0x60040171), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsICO([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] bool bTransparentColor = false, [In] int nTransparentColor = -1);
        [DispId(0x60040172), MethodImpl(MethodImplOptions.InternalCall)]
        bool SaveAsPDF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        [DispId(0x60040173), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsGIF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x60040174), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsGIFi([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x60040175), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsPNG([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// SaveAsJPEG defaults nQuality to 75. SaveAsJ2K below defaults nRate to 16.
        /// </summary>
        [DispId(0x60040176), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsJPEG([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] int nQuality = 75);
        [DispId(0x60040177), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsTGA([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x60040178), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsJ2K([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] int nRate = 16);
        /// <summary>
        /// The format and encoder parameter come first and are both required here, unlike
        /// SaveAsByteArray. The login, password and port defaults match CreateImageFromFTP.
        /// </summary>
        [DispId(0x60040179), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveToFTP([In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter, [In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 0x15);
        /// <summary>
        /// The stream crosses as IUnknown and is passed by ref, so the callee may hand back a
        /// different object.
        /// </summary>
        [DispId(0x6004017a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsStream([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object oStream, [In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter = 0);
        /// <summary>
        /// The encoded image comes back as a BSTR, the inverse shape of CreateImageFromString.
        /// </summary>
        [DispId(0x6004017b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveAsString([In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter = 0);
        [DispId(0x6004017c), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SaveAsTIFF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);
        /// <summary>
        /// Both thumbnail creators take a source id and a target size and return a new id as an
        /// int.
        /// </summary>
        [DispId(0x6004017d), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateThumbnail([In] int nImageID, [In] int nWidth, [In] int nHeight);
        [DispId(0x6004017e), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateThumbnailHQ([In] int nImageID, [In] int nWidth, [In] int nHeight);
        [DispId(0x6004017f), MethodImpl(MethodImplOptions.InternalCall)]
        void TagsSetPreserve([In] bool bPreserve);
        /// <summary>
        /// The EXIF getters take nTagNo, a position in the tag list. ExifTagGetID turns that
        /// position into the id, and ExifTagSetValueBytes and ExifTagSetValueString take the id as
        /// a Tags value.
        /// </summary>
        [DispId(0x60040180), MethodImpl(MethodImplOptions.InternalCall)]
        int ExifTagCount();
        [DispId(0x60040181), MethodImpl(MethodImplOptions.InternalCall)]
        int IPTCTagCount();
        /// <summary>
        /// ExifTagDelete removes a single tag by position, while ExifTagDeleteAll removes every
        /// tag.
        /// </summary>
        [DispId(0x60040182), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagDelete([In] int nTagNo);
        [DispId(0x60040183), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagDeleteAll();
        [DispId(0x60040184), MethodImpl(MethodImplOptions.InternalCall)]
        int ExifTagGetID([In] int nTagNo);
        [DispId(0x60040185), MethodImpl(MethodImplOptions.InternalCall)]
        int IPTCTagGetID([In] int nTagNo);
        [DispId(0x60040186), MethodImpl(MethodImplOptions.InternalCall)]
        int IPTCTagGetLength([In] int nTagNo);
        [DispId(0x60040187), MethodImpl(MethodImplOptions.InternalCall)]
        int ExifTagGetLength([In] int nTagNo);
        [DispId(0x60040188), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetName([In] int nTagNo);
        [DispId(0x60040189), MethodImpl(MethodImplOptions.InternalCall)]
        TagTypes ExifTagGetType([In] int nTagNo);
        [DispId(0x6004018a), MethodImpl(MethodImplOptions.InternalCall)]
        TagTypes IPTCTagGetType([In] int nTagNo);
        [DispId(0x6004018b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExifTagGetValueString([In] int nTagNo);
        [DispId(0x6004018c), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueString([In] int nTagNo);
        /// <summary>
        /// The tag bytes come back through a ref SAFEARRAY alongside an int return.
        /// </summary>
        [DispId(0x6004018d), MethodImpl(MethodImplOptions.InternalCall)]
        int ExifTagGetValueBytes([In] int nTagNo, [In, Out] ref Array arTagData);
        [DispId(0x6004018e), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IPTCTagGetValueBytes([In] int nTagNo, [In, Out] ref Array arTagData);
        /// <summary>
        /// The setters identify the tag by its Tags id, not by position, and they require a
        /// TagTypes value for the data.
        /// </summary>
        [DispId(0x6004018f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagSetValueBytes([In] Tags nTagID, [In] TagTypes nTagType, [In, Out] ref Array arTagData);
        [DispId(0x60040190), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ExifTagSetValueString([In] Tags nTagID, [In] TagTypes nTagType, [In, MarshalAs(UnmanagedType.BStr)] string sTagData);
        [DispId(0x60040191), MethodImpl(MethodImplOptions.InternalCall)]
        int CreateImageFromTwain([In] int hwnd = 0);
        /// <summary>
        /// TwainPdfStart, TwainAddGdPictureImageToPdf and TwainPdfStop carry no document handle, so
        /// the open PDF is state the object keeps between them.
        /// </summary>
        [DispId(0x60040192), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TwainPdfStart([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");
        /// <summary>
        /// The image id parameter is an object marshaled as a VARIANT. A boxed int becomes a 4-byte
        /// integer VARIANT.
        /// </summary>
        [DispId(0x60040193), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TwainAddGdPictureImageToPdf([In, MarshalAs(UnmanagedType.Struct)] object nImageID);
        [DispId(0x60040194), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TwainPdfStop();
        /// <summary>
        /// TwainAcquireToDib returns the DIB as an int, like the other handle returns. hwnd
        /// defaults to 0.
        /// </summary>
        [DispId(0x60040195), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainAcquireToDib([In] int hwnd = 0);
        /// <summary>
        /// TwainCloseSource and TwainCloseSourceManager return bools. The manager close takes an
        /// optional hwnd.
        /// </summary>
        [DispId(0x60040196), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainCloseSource();
        [DispId(0x60040197), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainCloseSourceManager([In] int hwnd = 0);
        [DispId(0x60040198), MethodImpl(MethodImplOptions.InternalCall)]
        void TwainDisableAutoSourceClose([In] bool bDisableAutoSourceClose);
        [DispId(0x60040199), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainDisableSource();
        [DispId(0x6004019a), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainEnableDuplex([In] bool bDuplex);
        /// <summary>
        /// The version numbers are ints, the language and country are enums, and the four
        /// descriptive strings are BSTRs. The method is void.
        /// </summary>
        [DispId(0x6004019b), MethodImpl(MethodImplOptions.InternalCall)]
        void TwainSetApplicationInfo([In] int nMajorNumVersion, [In] int nMinorNumVersion, [In] TwainLanguage nLanguageID, [In] TwainCountry nCountryID, [In, MarshalAs(UnmanagedType.BStr)] string sVersionInfo, [In, MarshalAs(UnmanagedType.BStr)] string sCompanyName, [In, MarshalAs(UnmanagedType.BStr)] string sProductFamily, [In, MarshalAs(UnmanagedType.BStr)] string sProductName);
        /// <summary>
        /// The transfer queries and transfer-ending calls each return a bool and take no arguments.
        /// </summary>
        [DispId(0x6004019c), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainUserClosedSource();
        [DispId(0x6004019d), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainLastXferFail();
        [DispId(0x6004019e), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainEndAllXfers();
        [DispId(0x6004019f), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainEndXfer();
        /// <summary>
        /// Each capability list is offered three ways: a fill of a ref SAFEARRAY, a count, and an
        /// index accessor. The brightness and contrast accessors return doubles, while the
        /// bit-depth, pixel-type and resolution accessors return ints.
        /// </summary>
        [DispId(0x600401a0), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBrightness([In, Out] ref Array arValues);
        [DispId(0x600401a1), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBrightnessCount();
        [DispId(0x600401a2), MethodImpl(MethodImplOptions.InternalCall)]
        double TwainGetAvailableBrightnessNo([In] int nNumber);
        [DispId(0x600401a3), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableContrast([In, Out] ref Array arValues);
        [DispId(0x600401a4), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableContrastCount();
        [DispId(0x600401a5), MethodImpl(MethodImplOptions.InternalCall)]
        double TwainGetAvailableContrastNo([In] int nNumber);
        [DispId(0x600401a6), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBitDepths([In, Out] ref Array arValues);
        [DispId(0x600401a7), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBitDepthsCount();
        [DispId(0x600401a8), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableBitDepthNo([In] int nNumber);
        [DispId(0x600401a9), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePixelTypes([In, Out] ref Array arValues);
        [DispId(0x600401aa), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePixelTypesCount();
        [DispId(0x600401ab), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePixelTypeNo([In] int nNumber);
        [DispId(0x600401ac), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableXResolutions([In, Out] ref Array arValues);
        [DispId(0x600401ad), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableXResolutionsCount();
        [DispId(0x600401ae), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableXResolutionNo([In] int nNumber);
        [DispId(0x600401af), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableYResolutions([In, Out] ref Array arValues);
        [DispId(0x600401b0), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableYResolutionsCount();
        [DispId(0x600401b1), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableYResolutionNo([In] int nNumber);
        /// <summary>
        /// The generic capability members take a TwainCapabilities value. They return numbers as
        /// doubles and strings as BSTRs, with separate count, list and index forms.
        /// </summary>
        [DispId(0x600401b2), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableCapValuesCount([In] TwainCapabilities nCap);
        [DispId(0x600401b3), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableCapValuesNumeric([In] TwainCapabilities nCap, [In, Out] ref Array arValues);
        [DispId(0x600401b4), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailableCapValuesString([In] TwainCapabilities nCap, [In, Out] ref Array arValues);
        [DispId(0x600401b5), MethodImpl(MethodImplOptions.InternalCall)]
        double TwainGetAvailableCapValueNoNumeric([In] TwainCapabilities nCap, [In] int nNumber);
        [DispId(0x600401b6), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetAvailableCapValueNoString([In] TwainCapabilities nCap, [In] int nNumber);
        /// <summary>
        /// The current value comes back through the ref double, and success is reported through the
        /// bool.
        /// </summary>
        [DispId(0x600401b7), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainGetCapCurrentNumeric([In] TwainCapabilities nCap, [In, Out] ref double nCurrentValue);
        /// <summary>
        /// The minimum, maximum and step come back through three ref doubles, which must be
        /// assigned before the call.
        /// </summary>
        [DispId(0x600401b8), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainGetCapRangeNumeric([In] TwainCapabilities nCap, [In, Out] ref double nMinValue, [In, Out] ref double nMaxValue, [In, Out] ref double nStepValue);
        /// <summary>
        /// The string is an in/out BSTR, so the callee can replace the caller's string.
        /// </summary>
        [DispId(0x600401b9), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainGetCapCurrentString([In] TwainCapabilities nCap, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCurrentValue);
        /// <summary>
        /// The feeder queries and TwainSelectFeeder return bools.
        /// </summary>
        [DispId(0x600401ba), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainHasFeeder();
        [DispId(0x600401bb), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsFeederSelected();
        [DispId(0x600401bc), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSelectFeeder([In] bool bSelectFeeder);
        [DispId(0x600401bd), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsAutoFeedOn();
        [DispId(0x600401be), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsFeederLoaded();
        /// <summary>
        /// The numeric setter takes the new value as an int along with a TwainItemTypes value,
        /// while TwainGetCapCurrentNumeric reads the value back as a double.
        /// </summary>
        [DispId(0x600401bf), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCapCurrentNumeric([In] TwainCapabilities nCap, [In] TwainItemTypes nItemType, [In] int nNewValue);
        [DispId(0x600401c0), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCapCurrentString([In] TwainCapabilities nCap, [In] TwainItemTypes nItemType, [In, MarshalAs(UnmanagedType.BStr)] string sNewValue);
        /// <summary>
        /// TwainResetCap returns a bool. TwainGetCapItemType returns the TwainItemTypes value for a
        /// capability.
        /// </summary>
        [DispId(0x600401c1), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainResetCap([In] TwainCapabilities nCap);
        [DispId(0x600401c2), MethodImpl(MethodImplOptions.InternalCall)]
        TwainItemTypes TwainGetCapItemType([In] TwainCapabilities nCap);
        /// <summary>
        /// The current-value getters return ints or enums, and their setters return bools, so a
        /// rejected setting is reported through the bool.
        /// </summary>
        [DispId(0x600401c3), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentBitDepth();
        [DispId(0x600401c4), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentThreshold();
        [DispId(0x600401c5), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentThreshold([In] int nThreshold);
        [DispId(0x600401c6), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainHasCameraPreviewUI();
        [DispId(0x600401c7), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentPlanarChunky();
        [DispId(0x600401c8), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentPlanarChunky([In] int nPlanarChunky);
        [DispId(0x600401c9), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentPixelFlavor();
        [DispId(0x600401ca), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentPixelFlavor([In] int nPixelFlavor);
        [DispId(0x600401cb), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentBrightness();
        [DispId(0x600401cc), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentContrast();
        [DispId(0x600401cd), MethodImpl(MethodImplOptions.InternalCall)]
        TwainPixelType TwainGetCurrentPixelType();
        [DispId(0x600401ce), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetCurrentResolution();
        /// <summary>
        /// Source names cross as BSTRs.
        /// </summary>
        [DispId(0x600401cf), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetCurrentSourceName();
        [DispId(0x600401d0), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetDefaultSourceName();
        [DispId(0x600401d1), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetDuplexMode();
        [DispId(0x600401d2), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainGetHideUI();
        /// <summary>
        /// The condition and result codes come back as enums, with no arguments.
        /// </summary>
        [DispId(0x600401d3), MethodImpl(MethodImplOptions.InternalCall)]
        TwainConditionCode TwainGetLastConditionCode();
        [DispId(0x600401d4), MethodImpl(MethodImplOptions.InternalCall)]
        TwainResultCode TwainGetLastResultCode();
        /// <summary>
        /// TwainGetPaperSize returns the TwainPaperSize enum, while the available-sizes list below
        /// holds plain ints.
        /// </summary>
        [DispId(0x600401d5), MethodImpl(MethodImplOptions.InternalCall)]
        TwainPaperSize TwainGetPaperSize();
        [DispId(0x600401d6), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePaperSize([In, Out] ref Array arValues);
        [DispId(0x600401d7), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePaperSizeCount();
        [DispId(0x600401d8), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetAvailablePaperSizeNo([In] int nNumber);
        /// <summary>
        /// The physical height and width are doubles.
        /// </summary>
        [DispId(0x600401d9), MethodImpl(MethodImplOptions.InternalCall)]
        double TwainGetPhysicalHeight();
        [DispId(0x600401da), MethodImpl(MethodImplOptions.InternalCall)]
        double TwainGetPhysicalWidth();
        /// <summary>
        /// The source list is a count plus an index accessor that returns a BSTR name.
        /// </summary>
        [DispId(0x600401db), MethodImpl(MethodImplOptions.InternalCall)]
        int TwainGetSourceCount();
        [DispId(0x600401dc), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TwainGetSourceName([In] int nSourceNo);
        [DispId(0x600401dd), MethodImpl(MethodImplOptions.InternalCall)]
        TwainStatus TwainGetState();
        [DispId(0x600401de), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsAvailable();
        [DispId(0x600401df), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsDuplexEnabled();
        [DispId(0x600401e0), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsPixelTypeAvailable([In] TwainPixelType nPixelType);
        /// <summary>
        /// TwainOpenDefaultSource takes nothing. TwainOpenSource takes a name as a BSTR. Both
        /// return a bool.
        /// </summary>
        [DispId(0x600401e1), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainOpenDefaultSource();
        [DispId(0x600401e2), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainOpenSource([In, MarshalAs(UnmanagedType.BStr)] string sSourceName);
        [DispId(0x600401e3), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainResetImageLayout();
        [DispId(0x600401e4), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSelectSource([In] int hwnd = 0);
        /// <summary>
        /// Each automatic feature setter returns a bool. Border detection, deskew and rotation also
        /// have an availability check that returns a bool.
        /// </summary>
        [DispId(0x600401e5), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetAutoBrightness([In] bool bAutoBrightness);
        [DispId(0x600401e6), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetAutoFeed([In] bool bAutoFeed);
        [DispId(0x600401e7), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetAutomaticBorderDetection([In] bool bAutoBorderDetect);
        [DispId(0x600401e8), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsAutomaticBorderDetectionAvailable();
        [DispId(0x600401e9), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetAutomaticDeskew([In] bool bAutoDeskew);
        [DispId(0x600401ea), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsAutomaticDeskewAvailable();
        [DispId(0x600401eb), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetAutomaticRotation([In] bool bAutoRotate);
        [DispId(0x600401ec), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainIsAutomaticRotationAvailable();
        [DispId(0x600401ed), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetAutoScan([In] bool bAutoScan);
        [DispId(0x600401ee), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentBitDepth([In] int nBitDepth);
        [DispId(0x600401ef), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentBrightness([In] int nBrightnessValue);
        [DispId(0x600401f0), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentContrast([In] int nContrastValue);
        [DispId(0x600401f1), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentPixelType([In] TwainPixelType nPixelType);
        [DispId(0x600401f2), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetCurrentResolution([In] int nResolution);
        /// <summary>
        /// TwainSetDebugMode and TwainSetErrorMessage are void, so they report nothing back.
        /// </summary>
        [DispId(0x600401f3), MethodImpl(MethodImplOptions.InternalCall)]
        void TwainSetDebugMode([In] bool bDebugMode);
        [DispId(0x600401f4), MethodImpl(MethodImplOptions.InternalCall)]
        void TwainSetErrorMessage([In] bool bShowErrors);
        /// <summary>
        /// The layout takes left, top, right and bottom edges, not a width and height like Crop. An
        /// area 2 wide and 3 high whose corner is at (1, 1) is (1, 1, 3, 4).
        /// </summary>
        [DispId(0x600401f5), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetImageLayout([In] double nLeft, [In] double nTop, [In] double nRight, [In] double nBottom);
        [DispId(0x600401f6), MethodImpl(MethodImplOptions.InternalCall)]
        void TwainSetHideUI([In] bool bHide);
        [DispId(0x600401f7), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetIndicators([In] bool bShowIndicator);
        /// <summary>
        /// TwainSetMultiTransfer is void. TwainSetPaperSize and TwainSetXferCount return bools.
        /// </summary>
        [DispId(0x600401f8), MethodImpl(MethodImplOptions.InternalCall)]
        void TwainSetMultiTransfer([In] bool bMultiTransfer);
        [DispId(0x600401f9), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetPaperSize([In] TwainPaperSize nSize);
        [DispId(0x600401fa), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainSetXferCount([In] int nXfers);
        /// <summary>
        /// TwainShowSetupDialogSource defaults hwnd to 0. TwainUnloadSourceManager takes no
        /// arguments and returns a bool.
        /// </summary>
        [DispId(0x600401fb), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainShowSetupDialogSource([In] int hwnd = 0);
        [DispId(0x600401fc), MethodImpl(MethodImplOptions.InternalCall)]
        bool TwainUnloadSourceManager();
        [DispId(0x600401fd), MethodImpl(MethodImplOptions.InternalCall)]
        double GetVersion();
        /// <summary>
        /// The input picture is passed by ref as an interface. The destination path and the int
        /// transparent color are optional, and an int is returned.
        /// </summary>
        [DispId(0x600401fe), MethodImpl(MethodImplOptions.InternalCall)]
        int GetIcon([In, Out, MarshalAs(UnmanagedType.Interface)] ref StdPicture oInputPicture, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest = "", [In] int nRGBTransparentColor = -1);
        /// <summary>
        /// The login, password and port defaults match CreateImageFromFTP and SaveToFTP.
        /// </summary>
        [DispId(0x600401ff), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus UploadFileToFTP([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 0x15);
        /// <summary>
        /// Both SetHttpTransfertBufferSize and SetFtpPassiveMode are void setters.
        /// </summary>
        [DispId(0x60040200), MethodImpl(MethodImplOptions.InternalCall)]
        void SetHttpTransfertBufferSize([In] int nBuffersize);
        /// <summary>
        /// The fill color is a required Colors value with no default.
        /// </summary>
        [DispId(0x60040201), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ClearImage([In] Colors nColorARGB);
        [DispId(0x60040202), MethodImpl(MethodImplOptions.InternalCall)]
        void SetFtpPassiveMode([In] bool bPassiveMode);
        /// <summary>
        /// ForceImageValidation takes an explicit image id and returns a status.
        /// </summary>
        [DispId(0x60040203), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ForceImageValidation([In] int nImageID);
        [DispId(0x60040204), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetGdiplusVersion();
        /// <summary>
        /// GetStat returns a GdPictureStatus without performing an operation. The members declared
        /// void or returning a bare value carry no status of their own.
        /// </summary>
        [DispId(0x60040205), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetStat();
        /// <summary>
        /// The image tests return VARIANT_BOOL-marshaled bools. IsBlank defaults nConfidence to 98.
        /// </summary>
        [DispId(0x60040206), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsGrayscale();
        [DispId(0x60040207), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsBitonal();
        [DispId(0x60040208), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsBlank([In] int nConfidence = 98);
        [DispId(0x60040209), MethodImpl(MethodImplOptions.InternalCall)]
        int GetDesktopHwnd();
        [DispId(0x6004020a), MethodImpl(MethodImplOptions.InternalCall)]
        bool SetLicenseNumber([In, MarshalAs(UnmanagedType.BStr)] string sKey);
        [DispId(0x6004020b), MethodImpl(MethodImplOptions.InternalCall)]
        bool LockStat();
        [DispId(0x6004020c), MethodImpl(MethodImplOptions.InternalCall)]
        int GetLicenseMode();
        /// <summary>
        /// The palette entry getter and swap take int entry indexes whose base the declaration does
        /// not fix.
        /// </summary>
        [DispId(0x6004020d), MethodImpl(MethodImplOptions.InternalCall)]
        int ColorPaletteGetEntrie([In] int nEntrie);
        [DispId(0x6004020e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ColorPaletteSwapEntries([In] int nEntrie1, [In] int nEntrie2);
        /// <summary>
        /// The Operators value comes before the interpolation mode. In DrawImageOPRect the
        /// destination rectangle precedes the source rectangle, as in DrawImageRect.
        /// </summary>
        [DispId(0x60040210), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageOP([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] Operators nOperator, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        [DispId(0x60040211), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus DrawImageOPRect([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] Operators nOperator, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// GetImageColorSpace returns the ImageColorSpaces enum. IsCMYKFile takes a file path
        /// rather than an image id.
        /// </summary>
        [DispId(0x60040212), MethodImpl(MethodImplOptions.InternalCall)]
        ImageColorSpaces GetImageColorSpace();
        [DispId(0x60040213), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsCMYKFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// All the source files arrive in a single BSTR, unlike the SAFEARRAY of paths that
        /// TiffMergeFiles takes.
        /// </summary>
        [DispId(0x60040214), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus TiffMergeFileList([In, MarshalAs(UnmanagedType.BStr)] string sFilesList, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);
        [DispId(0x60040218), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus GetResizedImage([In] int nImageID, [In] int nNewImageWidth, [In] int nNewImageHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The ICC members work on the held image, except ICCRemoveProfileToFile and
        /// ICCAddProfileToFile, which take file paths.
        /// </summary>
        [DispId(0x60040219), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCExportToFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x6004021a), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCRemove();
        [DispId(0x6004021b), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCAddFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x6004021c), MethodImpl(MethodImplOptions.InternalCall)]
        bool ICCImageHasProfile();
        [DispId(0x6004021d), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCRemoveProfileToFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(0x6004021e), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus ICCAddProfileToFile([In, MarshalAs(UnmanagedType.BStr)] string sImagePath, [In, MarshalAs(UnmanagedType.BStr)] string sProfilePath);
        /// <summary>
        /// The remap table is a ref SAFEARRAY, so the variable may refer to a different array after
        /// the call.
        /// </summary>
        [DispId(0x6004021f), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus SetColorRemap([In, Out] ref Array arRemapTable);
        /// <summary>
        /// Each histogram is returned through a ref SAFEARRAY that the callee may replace. The
        /// caller must pass an assigned variable.
        /// </summary>
        [DispId(0x60040220), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetRed([In, Out] ref Array arHistoR);
        [DispId(0x60040221), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetGreen([In, Out] ref Array arHistoG);
        [DispId(0x60040222), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetBlue([In, Out] ref Array arHistoB);
        [DispId(0x60040223), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetAlpha([In, Out] ref Array arHistoA);
        /// <summary>
        /// The four arrays are ordered alpha, red, green, blue. This differs from the R, G, B order
        /// of the single-channel getters above.
        /// </summary>
        [DispId(0x60040224), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGetARGB([In, Out] ref Array arHistoA, [In, Out] ref Array arHistoR, [In, Out] ref Array arHistoG, [In, Out] ref Array arHistoB);
        [DispId(0x60040225), MethodImpl(MethodImplOptions.InternalCall)]
        GdPictureStatus HistogramGet8Bpp([In, Out] ref Array ArHistoPal);
        /// <summary>
        /// DisableGdimgplugCodecs is a void setter that takes one bool and returns no status.
        /// </summary>
        [DispId(0x60040226), MethodImpl(MethodImplOptions.InternalCall)]
        void DisableGdimgplugCodecs([In] bool bDisable);
    }
}
