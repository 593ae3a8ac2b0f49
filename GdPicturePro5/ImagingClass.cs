/*
 * Wraps a native imaging COM component as a managed class whose members are all extern
 * InternalCall declarations bound by DispId, so each call goes straight to the native object with
 * its arguments marshalled as BSTRs, SAFEARRAYs, VARIANTs, interface pointers or by-reference
 * values. The members cover colour and palette work, drawing, filters, image creation and
 * conversion, TIFF and PDF output, printing, EXIF and IPTC tags, TWAIN scanning and network
 * transfer, and share no managed state. Most members take no image argument and act on state held
 * inside the COM object, while others pass int IDs between creation and consuming members. Several
 * groups are multi-step sequences that pass no handle between steps, so every step must go through
 * one instance. Results come back as a GdPictureStatus, a bool, a plain value, or values written
 * into ref parameters.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The runtime creates this class through COM from the CLSID in the Guid attribute, and every
    /// member is routed to that object. No method body here runs managed code. ComSourceInterfaces
    /// names the event interface whose events are exposed to .NET handlers.
    /// </summary>
    [ComImport, Guid("98DD86C5-41AB-4F46-97DA-F758AD460584"), ComSourceInterfaces("GdPicturePro5.__Imaging\0\0"), TypeLibType(TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
    public class ImagingClass : _Imaging, Imaging, __Imaging_Event
    {
        /// <summary>
        /// SpecialName marks this as a member that is not meant to be called from C#; it takes up
        /// interface slots so that the members after it keep the positions the native interface
        /// expects, which means it must not be removed or moved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void _VtblGap7_482();

        /// <summary>
        /// Each DispId must stay equal to the dispatch ID in the type library. Reordering members
        /// in this file is harmless, but changing an ID points the call at a different native
        /// method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        public virtual extern GdPictureStatus SetTransparencyColor([In] Colors nColorARGB);

        /// <summary>
        /// Takes a plain int level, whereas SetTransparencyColor above takes a Colors value. The
        /// GdPictureStatus it returns is the only report of whether the native call succeeded, so
        /// check it rather than assuming the change took effect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        public virtual extern GdPictureStatus SetTransparency([In] int nTransparencyValue);

        /// <summary>
        /// The percentage is an int, so fractional percentages cannot be passed. Nothing on the
        /// managed side clamps or checks the range, so negative or very large values reach the
        /// native method exactly as given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        public virtual extern GdPictureStatus SetBrightness([In] int nBrightnessPct);

        /// <summary>
        /// Same shape as SetBrightness: one int percentage in, a status out. Calling the two in
        /// sequence makes two separate native calls in the order written; nothing here merges or
        /// reorders them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        public virtual extern GdPictureStatus SetContrast([In] int nContrastPct);

        /// <summary>
        /// The gamma factor is an int rather than a float, so any fractional factor has to be
        /// expressed in whatever integer units the native method expects; no conversion takes place
        /// on the way through.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        public virtual extern GdPictureStatus SetGammaCorrection([In] int nGammaFactor);

        /// <summary>
        /// One int percentage in, a status out, with no managed range check, like the other Set
        /// adjustment members above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        public virtual extern GdPictureStatus SetSaturation([In] int nSaturationPct);

        /// <summary>
        /// The region is given as left, top, width, height, the same order Crop uses. A zero or
        /// negative width or height is passed through without any managed check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        public virtual extern GdPictureStatus CopyRegionToClipboard([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Takes no arguments, so the only image it can act on is the one held inside the COM
        /// object; use CopyRegionToClipboard when only part of the image is wanted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        public virtual extern GdPictureStatus CopyToClipboard();

        /// <summary>
        /// Returns void, so unlike the two copy members it reports no status; a failure can only
        /// surface as an exception raised from a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        public virtual extern void DeleteClipboardData();

        /// <summary>
        /// The four GetColorChannelFlags members for C, M, Y and K each take no argument and return
        /// a bare int. They differ only in DispId, so calling the wrong one gives the wrong channel
        /// with no type error.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        public virtual extern int GetColorChannelFlagsC();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        public virtual extern int GetColorChannelFlagsM();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000e)]
        public virtual extern int GetColorChannelFlagsY();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        public virtual extern int GetColorChannelFlagsK();

        /// <summary>
        /// Three int adjustments in red, green, blue order; each is passed through unchecked, so
        /// negative adjustments are allowed as far as the managed side is concerned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        public virtual extern GdPictureStatus AdjustRGB([In] int nRedAdjust, [In] int nGreenAdjust, [In] int nBlueAdjust);

        /// <summary>
        /// Both colours are raw ARGB ints rather than the Colors enum. For example opaque red,
        /// 0xFFFF0000, does not fit a positive int literal and must be written
        /// unchecked((int)0xFFFF0000), which is -65536.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        public virtual extern GdPictureStatus SwapColor([In] int nARGBColorSrc, [In] int nARGBColorDst);

        /// <summary>
        /// The Keep and Remove component members take no arguments and each returns its own status;
        /// which channel is affected is decided by DispId alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        public virtual extern GdPictureStatus KeepRedComponent();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        public virtual extern GdPictureStatus KeepGreenComponent();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        public virtual extern GdPictureStatus KeepBlueComponent();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        public virtual extern GdPictureStatus RemoveRedComponent();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        public virtual extern GdPictureStatus RemoveGreenComponent();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        public virtual extern GdPictureStatus RemoveBlueComponent();

        /// <summary>
        /// Takes a float factor. The three Scale members are declared blue, green, red, the reverse
        /// of the order AdjustRGB uses, so match them by name rather than by position in the class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        public virtual extern GdPictureStatus ScaleBlueComponent([In] float nFactor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
        public virtual extern GdPictureStatus ScaleGreenComponent([In] float nFactor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        public virtual extern GdPictureStatus ScaleRedComponent([In] float nFactor);

        /// <summary>
        /// The five SwapColorsRGBto members plus the unchanged RGB order make up all 3! = 6
        /// orderings of three channels; each takes no argument and returns a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)]
        public virtual extern GdPictureStatus SwapColorsRGBtoBRG();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
        public virtual extern GdPictureStatus SwapColorsRGBtoGBR();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001d)]
        public virtual extern GdPictureStatus SwapColorsRGBtoRBG();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001e)]
        public virtual extern GdPictureStatus SwapColorsRGBtoBGR();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        public virtual extern GdPictureStatus SwapColorsRGBtoGRB();

        /// <summary>
        /// No arguments and a status result; it works on the palette of the image held inside the
        /// object, like the other ColorPalette members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        public virtual extern GdPictureStatus ColorPaletteConvertToHalftone();

        /// <summary>
        /// The default -16777216 is 0xFF000000 as a signed 32-bit int. ARGB values pass as plain
        /// ints, so any value with a high byte of 0x80 or above appears negative in C#.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)]
        public virtual extern GdPictureStatus ColorPaletteSetTransparentColor([In] int nColorARGB = -16777216);

        /// <summary>
        /// Returns the colour as a signed int, so a value such as 0xFF000000 reads back as
        /// -16777216, the same number ColorPaletteSetTransparentColor uses as its default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030022)]
        public virtual extern int ColorPaletteGetTransparentColor();

        /// <summary>
        /// In COM interop a bool return marshals by default as VARIANT_BOOL, where zero becomes
        /// false and any other value becomes true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030023)]
        public virtual extern bool ColorPaletteHasTransparentColor();

        /// <summary>
        /// Both arguments are by reference, so the native side may replace the array, not only fill
        /// it. Read the entry count back after the call rather than trusting the array length you
        /// passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030024)]
        public virtual extern GdPictureStatus ColorPaletteGet([In, Out] ref Array nARGBColorsArray, [In, Out] ref int nEntriesCount);

        /// <summary>
        /// A C# enum can hold any value of its underlying type, so a native value with no name in
        /// ColorPaletteType still converts without error; a switch over the result needs a default
        /// branch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)]
        public virtual extern ColorPaletteType ColorPaletteGetType();

        /// <summary>
        /// Returns the entry count as a plain int without copying the palette, which is cheaper
        /// than calling ColorPaletteGet just to learn the size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        public virtual extern int ColorPaletteGetColorsCount();

        /// <summary>
        /// The palette goes in as a SAFEARRAY of ARGB ints passed by reference. Because of the ref,
        /// the caller's variable may refer to a different array when the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030027)]
        public virtual extern GdPictureStatus ColorPaletteSet([In, Out] ref Array nARGBColorsArray);

        /// <summary>
        /// The three results come back through ref ints; their values on input are not used as
        /// results.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030028)]
        public virtual extern void ColorRGBtoCMY([In] int nRedValue, [In] int nGreenValue, [In] int nBlueValue, [In, Out] ref int nCyanReturn, [In, Out] ref int nMagentaReturn, [In, Out] ref int nYellowReturn);

        /// <summary>
        /// C# requires all four ref outputs to be definitely assigned before the call even though
        /// they are results, so initialise them, for example to 0, first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030029)]
        public virtual extern void ColorRGBtoCMYK([In] int nRedValue, [In] int nGreenValue, [In] int nBlueValue, [In, Out] ref int nCyanReturn, [In, Out] ref int nMagentaReturn, [In, Out] ref int nYellowReturn, [In, Out] ref int nBlackReturn);

        /// <summary>
        /// The inverse direction of ColorRGBtoCMYK: four int inputs in cyan, magenta, yellow, black
        /// order and three ref int outputs in red, green, blue order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002a)]
        public virtual extern void ColorCMYKtoRGB([In] int nCyan, [In] int nMagenta, [In] int nYellow, [In] int nBlack, [In, Out] ref int nRedReturn, [In, Out] ref int nGreenReturn, [In, Out] ref int nBlueReturn);

        /// <summary>
        /// Three int inputs and three ref int outputs; the ref variables must be assigned before
        /// the call, as C# demands for any ref argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002b)]
        public virtual extern void ColorCMYtoRGB([In] int nCyan, [In] int nMagenta, [In] int nYellow, [In, Out] ref int nRedReturn, [In, Out] ref int nGreenReturn, [In, Out] ref int nBlueReturn);

        /// <summary>
        /// This overload takes bytes and its sibling below with an "l" suffix takes ints. Choose
        /// the one matching the caller's storage so no narrowing cast is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002c)]
        public virtual extern void ColorRGBtoHSL([In] byte nRedValue, [In] byte nGreenValue, [In] byte nBlueValue, [In, Out] ref float nHueReturn, [In, Out] ref float nSaturationReturn, [In, Out] ref float nLightnessReturn);

        /// <summary>
        /// Int inputs let values outside 0..255 reach the native side, whereas in the byte overload
        /// the parameter type itself bounds them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002d)]
        public virtual extern void ColorRGBtoHSLl([In] int nRedValue, [In] int nGreenValue, [In] int nBlueValue, [In, Out] ref float nHueReturn, [In, Out] ref float nSaturationReturn, [In, Out] ref float nLightnessReturn);

        /// <summary>
        /// The byte outputs cannot hold anything outside 0..255. The "l" variant below returns the
        /// same channels as ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        public virtual extern void ColorHSLtoRGB([In] float nHueValue, [In] float nSaturationValue, [In] float nLightnessValue, [In, Out] ref byte nRedReturn, [In, Out] ref byte nGreenReturn, [In, Out] ref byte nBlueReturn);

        /// <summary>
        /// Int outputs mean nothing is truncated to a byte on the way back; use this variant when
        /// the results are stored in int fields.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        public virtual extern void ColorHSLtoRGBl([In] float nHueValue, [In] float nSaturationValue, [In] float nLightnessValue, [In, Out] ref int nRedReturn, [In, Out] ref int nGreenReturn, [In, Out] ref int nBlueReturn);

        /// <summary>
        /// The byte and int ("l") variants split the same packed value and differ only in output
        /// width.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030030)]
        public virtual extern void ColorGetRGBFromRGBValue([In] int nRGBValue, [In, Out] ref byte nRed, [In, Out] ref byte nGreen, [In, Out] ref byte nBlue);

        /// <summary>
        /// Same as the byte variant above but writing the three channels into ref ints; the ref
        /// variables must be assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030031)]
        public virtual extern void ColorGetRGBFromRGBValuel([In] int nRGBValue, [In, Out] ref int nRed, [In, Out] ref int nGreen, [In, Out] ref int nBlue);

        /// <summary>
        /// Adds alpha as the first output ahead of red, green and blue. A packed value of -1 has
        /// every one of its 32 bits set, as 0xFFFFFFFF.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030032)]
        public virtual extern void ColorGetARGBFromARGBValue([In] int nARGBValue, [In, Out] ref byte nAlpha, [In, Out] ref byte nRed, [In, Out] ref byte nGreen, [In, Out] ref byte nBlue);

        /// <summary>
        /// The int-output partner of ColorGetARGBFromARGBValue, with the same alpha, red, green,
        /// blue output order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        public virtual extern void ColorGetARGBFromARGBValuel([In] int nARGBValue, [In, Out] ref int nAlpha, [In, Out] ref int nRed, [In, Out] ref int nGreen, [In, Out] ref int nBlue);

        /// <summary>
        /// Parameter order is alpha, red, green, blue. No packing happens on the managed side, so
        /// the combined int comes entirely from the native call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)]
        public virtual extern int argb([In] int nAlpha, [In] int nRed, [In] int nGreen, [In] int nBlue);

        /// <summary>
        /// Takes three channels with no alpha, unlike argb. Both return plain ints, not the Colors
        /// enum, so passing a result to a Colors parameter needs an explicit cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        public virtual extern int GetRGB([In] int nRed, [In] int nGreen, [In] int nBlue);

        /// <summary>
        /// C# optional arguments are baked into each call site at compile time. Changing a default
        /// here only affects callers after they are recompiled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)]
        public virtual extern GdPictureStatus CropWhiteBorders([In] int nConfidence = 100, [In] int nSkipLinesCount = 0);

        /// <summary>
        /// Same defaults as CropWhiteBorders: a confidence of 100 and no skipped lines, both filled
        /// in at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        public virtual extern GdPictureStatus CropBlackBorders([In] int nConfidence = 100, [In] int nSkipLinesCount = 0);

        /// <summary>
        /// Takes no arguments at all, so any threshold it applies is fixed on the native side
        /// rather than chosen by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        public virtual extern GdPictureStatus CropBorders();

        /// <summary>
        /// nConfidence has no default here, unlike the other border croppers; only nPixelReference
        /// defaults, to 1. C# requires optional parameters to come last, so the required confidence
        /// is placed first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        public virtual extern GdPictureStatus CropBordersEX([In] int nConfidence, [In] int nPixelReference = 1);

        /// <summary>
        /// Crop takes left before top, whereas the pixel array members further down take top before
        /// left.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        public virtual extern GdPictureStatus Crop([In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// CropTop, CropBottom, CropLeft and CropRight each take a single int count; nothing
        /// compares it with the image size before the native call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        public virtual extern GdPictureStatus CropTop([In] int nLines);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003c)]
        public virtual extern GdPictureStatus CropBottom([In] int nLines);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003d)]
        public virtual extern GdPictureStatus CropLeft([In] int nLines);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        public virtual extern GdPictureStatus CropRight([In] int nLines);

        /// <summary>
        /// Window and device-context handles pass as 32-bit ints, exactly as the type library
        /// declares them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        public virtual extern GdPictureStatus DisplayImageOnHDC([In] int nHDC, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// Same parameters as DisplayImageOnHDC, but the first int is a window handle; both are
        /// plain ints, so passing an HDC where an HWND is expected compiles without complaint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030040)]
        public virtual extern GdPictureStatus DisplayImageOnHwnd([In] int nHWND, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The destination rectangle comes before the source rectangle, each as left, top, width,
        /// height. With eight positional ints in a row after the handle, named arguments guard
        /// against swapping the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030041)]
        public virtual extern GdPictureStatus DisplayImageRectOnHDC([In] int nHDC, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The window-handle partner of DisplayImageRectOnHDC, with the same
        /// destination-then-source order and bilinear default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        public virtual extern GdPictureStatus DisplayImageRectOnHwnd([In] int nHWND, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// Returns a string rather than a status, so failure can only show in the returned content
        /// or as an exception from a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetChecksumEAN13([In, MarshalAs(UnmanagedType.BStr)] string sCode);

        /// <summary>
        /// Validation gives a bool with no status; it takes the code as a BSTR like the checksum
        /// members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        public virtual extern bool BarCodeIsValidEAN13([In, MarshalAs(UnmanagedType.BStr)] string sCode);

        /// <summary>
        /// Same shape as BarCodeGetChecksumEAN13: a BSTR in and a BSTR out, for the 25i symbology.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetChecksum25i([In, MarshalAs(UnmanagedType.BStr)] string sCode);

        /// <summary>
        /// Same shape again, for the 39 symbology; the Draw member for 39 can add this checksum
        /// itself through bAddCheckSum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetChecksum39([In, MarshalAs(UnmanagedType.BStr)] string sCode);

        /// <summary>
        /// bAddCheckSum defaults to false and the colour to Colors.black. A position and height are
        /// given but no width, so the width is decided on the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        public virtual extern GdPictureStatus BarCodeDraw25i([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] bool bAddCheckSum = false, [In] Colors nColorARGB = Colors.black);

        /// <summary>
        /// Identical parameter list to BarCodeDraw25i; only the DispId selects the symbology.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        public virtual extern GdPictureStatus BarCodeDraw39([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] bool bAddCheckSum = false, [In] Colors nColorARGB = Colors.black);

        /// <summary>
        /// Has no bAddCheckSum parameter, unlike the 25i and 39 draws, so the colour follows the
        /// height directly and positional calls copied from those members will not line up.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        public virtual extern GdPictureStatus BarCodeDraw128([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] Colors nColorARGB = Colors.black);

        /// <summary>
        /// nFontSize defaults to 0 and sits before the colour; there is no checksum flag here
        /// either.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004a)]
        public virtual extern GdPictureStatus BarCodeDrawEAN13([In, MarshalAs(UnmanagedType.BStr)] string sCode, [In] int nDstLeft, [In] int nDstTop, [In] int nHeight, [In] int nFontSize = 0, [In] Colors nColorARGB = Colors.black);

        /// <summary>
        /// The image to draw is named by an int ID and placed in a destination rectangle;
        /// interpolation defaults to bilinear, as in the display members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004b)]
        public virtual extern GdPictureStatus DrawImage([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The int transparency level comes second, ahead of the destination rectangle, so the
        /// argument order differs from DrawImage by one slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
        public virtual extern GdPictureStatus DrawImageTransparency([In] int nImageID, [In] int nTransparency, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// A Colors value takes the second slot instead of an int level; otherwise the parameters
        /// match DrawImageTransparency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004d)]
        public virtual extern GdPictureStatus DrawImageTransparencyColor([In] int nImageID, [In] Colors nTransparentColor, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// arPoints is a by-reference SAFEARRAY; the native side may swap the array the caller's
        /// variable points to.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004e)]
        public virtual extern GdPictureStatus DrawImageClipped([In] int nImageID, [In, Out] ref Array arPoints);

        /// <summary>
        /// Destination rectangle, then source rectangle, then interpolation, the same order as
        /// DisplayImageRectOnHDC.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
        public virtual extern GdPictureStatus DrawImageRect([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// Three destination points are given as left/top pairs. bAntiAlias comes after the
        /// optional interpolation mode, so setting it positionally also means passing an
        /// interpolation mode, unless a named argument is used.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030050)]
        public virtual extern GdPictureStatus DrawImageSkewing([In] int nImageID, [In] int nDstLeft1, [In] int nDstTop1, [In] int nDstLeft2, [In] int nDstTop2, [In] int nDstLeft3, [In] int nDstTop3, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear, [In] bool bAntiAlias = false);

        /// <summary>
        /// The angles are floats while the bounding box and pen width are ints; colour and
        /// antialiasing are optional, defaulting to Colors.black and false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030051)]
        public virtual extern GdPictureStatus DrawArc([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] float nStartAngle, [In] float nSweepAngle, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// Four control points as left/top pairs, then a required pen width; colour and
        /// antialiasing are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030052)]
        public virtual extern GdPictureStatus DrawBezier([In] int nLeft1, [In] int nTop1, [In] int nLeft2, [In] int nTop2, [In] int nLeft3, [In] int nTop3, [In] int nLeft4, [In] int nTop4, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// The colour is required and comes before an optional pen width of 1, the reverse of
        /// DrawRectangle, where the pen width is required and the colour optional, so positional
        /// calls copied between them must be reordered.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030053)]
        public virtual extern GdPictureStatus DrawCircle([In] int nDstLeft, [In] int nDstTop, [In] int nDiameter, [In] Colors nColorARGB, [In] int nPenWidth = 1, [In] bool bAntiAlias = false);

        /// <summary>
        /// The points travel as a by-reference SAFEARRAY in the first slot; pen width is required
        /// and the colour defaults to Colors.black.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030054)]
        public virtual extern GdPictureStatus DrawCurves([In, Out] ref Array arPoints, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// Same layout as DrawCircle with a width and height in place of the diameter: a required
        /// colour, then a pen width defaulting to 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030055)]
        public virtual extern GdPictureStatus DrawEllipse([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB, [In] int nPenWidth = 1, [In] bool bAntiAlias = false);

        /// <summary>
        /// No pen width at all, since only a fill is requested; the colour is required and
        /// antialiasing defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030056)]
        public virtual extern GdPictureStatus DrawFillCircle([In] int nDstLeft, [In] int nDstTop, [In] int nDiameter, [In] Colors nColorARGB, [In] bool bAntiAlias = false);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030057)]
        public virtual extern GdPictureStatus DrawFillEllipse([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB, [In] bool bAntiAlias = false);

        /// <summary>
        /// Here the colour is optional, defaulting to Colors.black, whereas DrawFillCircle and
        /// DrawFillEllipse require it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030058)]
        public virtual extern GdPictureStatus DrawFillRectangle([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// Only the end colour is passed by reference, so the caller's variable for it may change
        /// after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        public virtual extern GdPictureStatus DrawGradientCurves([In, Out] ref Array arPoints, [In] int nPenWidth, [In] Colors nStartColor, [In, Out] ref Colors nEndColor, [In] bool bAntiAlias = false);

        /// <summary>
        /// Both colours go by value here, unlike DrawGradientCurves, where the end colour is by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005a)]
        public virtual extern GdPictureStatus DrawGradientLine([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In] Colors nStartColor, [In] Colors nEndColor, [In] bool bAntiAlias = false);

        /// <summary>
        /// The steps are ints passed through unchecked; a step of 0 reaches the native side as it
        /// is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005b)]
        public virtual extern GdPictureStatus DrawGrid([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] int nHorizontalStep, [In] int nVerticalStep, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black);

        /// <summary>
        /// Source point, then destination point, then a required pen width, with colour and
        /// antialiasing optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005c)]
        public virtual extern GdPictureStatus DrawLine([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// Identical signature to DrawLine; only the DispId makes it a different native method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005d)]
        public virtual extern GdPictureStatus DrawLineArrow([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// Pen width is required and sits before the optional colour; compare DrawCircle, which
        /// orders them the other way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005e)]
        public virtual extern GdPictureStatus DrawRectangle([In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// The angle is a float and comes first, ahead of the rectangle; there is no pen width
        /// because only a fill is drawn.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)]
        public virtual extern GdPictureStatus DrawRotatedFillRectangle([In] float nAngle, [In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// Like DrawRotatedFillRectangle but with a required pen width before the optional colour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030060)]
        public virtual extern GdPictureStatus DrawRotatedRectangle([In] float nAngle, [In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight, [In] int nPenWidth, [In] Colors nColorARGB = Colors.black, [In] bool bAntiAlias = false);

        /// <summary>
        /// No parameter has a default. The order is position, radii X and Y, hot spot X and Y, a
        /// float focus scale, then the start and end colours.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030061)]
        public virtual extern GdPictureStatus DrawSpotLight([In] int nDstLeft, [In] int nDstTop, [In] int nRadiusX, [In] int nRadiusY, [In] int nHotX, [In] int nHotY, [In] float nFocusScale, [In] Colors nStartColor, [In] Colors nEndColor);

        /// <summary>
        /// The texture is named by a file path passed as a BSTR, so the file is opened on the
        /// native side, not by managed code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030062)]
        public virtual extern GdPictureStatus DrawTexturedLine([In] int nSrcLeft, [In] int nSrcTop, [In] int nDstLeft, [In] int nDstTop, [In] int nPenWidth, [In, MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [In] bool bAntiAlias = false);

        /// <summary>
        /// The font name defaults to "Arial" at each call site, not inside the native method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030063)]
        public virtual extern GdPictureStatus DrawRotatedText([In] float nAngle, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nColorARGB = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);

        /// <summary>
        /// The back colour defaults to Colors.White; note the enum members as written differ in
        /// case from Colors.black, and both are used that way in these defaults.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030064)]
        public virtual extern GdPictureStatus DrawRotatedTextBackColor([In] float nAngle, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nColorARGB = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] Colors nBackColor = Colors.White, [In] bool bAntiAlias = false);

        /// <summary>
        /// The text colour parameter is named nTextARGBColor here rather than nColorARGB, which
        /// matters only to callers using named arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030065)]
        public virtual extern GdPictureStatus DrawText([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nTextARGBColor = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);

        /// <summary>
        /// Takes the font name before size and style, a different order from DrawText, where size,
        /// style and then name follow the position; the result is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030066)]
        public virtual extern float GetTextHeight([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] int nFontSize, [In] FontStyle nFontStyle);

        /// <summary>
        /// Same arguments and order as GetTextHeight, returning the width as a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030067)]
        public virtual extern float GetTextWidth([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] int nFontSize, [In] FontStyle nFontStyle);

        /// <summary>
        /// DrawText with an added back colour, defaulting to Colors.White, placed between the font
        /// name and antialiasing flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030068)]
        public virtual extern GdPictureStatus DrawTextBackColor([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nTextARGBColor = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] Colors nBackColor = Colors.White, [In] bool bAntiAlias = false);

        /// <summary>
        /// Twelve parameters, six of them optional. nAlignment defaults to 1, is a plain int rather
        /// than an enum, and comes before the font style.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030069)]
        public virtual extern GdPictureStatus DrawTextBox([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight, [In] int nFontSize, [In] int nAlignment = 1, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In] Colors nTextARGBColor = Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bDrawTextBox = false, [In] bool bAntiAlias = false);

        /// <summary>
        /// The start and end colours come before the font size here, unlike DrawText, where the
        /// size follows the position directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006a)]
        public virtual extern GdPictureStatus DrawTextGradient([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] Colors nStartColor, [In] Colors nEndColor, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);

        /// <summary>
        /// The texture is a file path given after the position and before the font size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006b)]
        public virtual extern GdPictureStatus DrawTextTexture([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sTextureFilePath, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);

        /// <summary>
        /// Like DrawTextTexture, but the texture is another image named by an int ID instead of a
        /// file path.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006c)]
        public virtual extern GdPictureStatus DrawTextTextureFromGdPictureImage([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nDstLeft, [In] int nDstTop, [In] int nImageID, [In] int nFontSize, [In] FontStyle nFontStyle = FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName = "Arial", [In] bool bAntiAlias = false);

        /// <summary>
        /// Returns void and passes no value to or from any Fx member, so any link to the filters
        /// can only be through state held inside the COM object; call it on the same instance as
        /// the filters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006d)]
        public virtual extern void FiltersToImage();

        /// <summary>
        /// The zone is left, top, width, height; like FiltersToImage it returns nothing, so a
        /// rejected zone cannot be seen from the return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006e)]
        public virtual extern void FiltersToZone([In] int nLeft, [In] int nTop, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// The returned int is the handle that MatrixFilter3x3x takes for both its input and output
        /// matrix.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        public virtual extern int MatrixCreate3x3x([In] int n1PixelValue, [In] int n2PixelValue, [In] int n3PixelValue, [In] int n4PixelValue, [In] int n5PixelValue, [In] int n6PixelValue, [In] int n7PixelValue, [In] int n8PixelValue, [In] int n9PixelValue);

        /// <summary>
        /// Both matrix arguments are plain ints, so swapping input and output compiles without
        /// complaint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030070)]
        public virtual extern GdPictureStatus MatrixFilter3x3x([In] int nMatrix3x3xIN, [In] int nMatrix3x3xOUT);

        /// <summary>
        /// The Fx members without parameters share one shape, no input and a status out; only the
        /// DispId tells them apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030071)]
        public virtual extern GdPictureStatus FxParasite();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030072)]
        public virtual extern GdPictureStatus FxDilate8();

        /// <summary>
        /// Takes a single float factor with no default and no managed range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030073)]
        public virtual extern GdPictureStatus FxTwirl([In] float nFactor);

        /// <summary>
        /// Same float-factor shape as FxTwirl, selected only by its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030074)]
        public virtual extern GdPictureStatus FxSwirl([In] float nFactor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030075)]
        public virtual extern GdPictureStatus FxMirrorRounded();

        /// <summary>
        /// Wave width then wave height, both ints with no defaults.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030076)]
        public virtual extern GdPictureStatus FxhWaves([In] int nWidthWave, [In] int nHeightWave);

        /// <summary>
        /// Same parameters and order as FxhWaves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        public virtual extern GdPictureStatus FxvWaves([In] int nWidthWave, [In] int nHeightWave);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030078)]
        public virtual extern GdPictureStatus FxBlur();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030079)]
        public virtual extern GdPictureStatus FxScanLine();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007a)]
        public virtual extern GdPictureStatus FxSepia();

        /// <summary>
        /// Hue 0, saturation 50 and luminosity 100 are all floats, so FxColorize() with no
        /// arguments compiles to exactly FxColorize(0f, 50f, 100f).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007b)]
        public virtual extern GdPictureStatus FxColorize([In] float nHue = 0f, [In] float nSaturation = 50f, [In] float nLuminosity = 100f);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007c)]
        public virtual extern GdPictureStatus FxDilate();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007d)]
        public virtual extern GdPictureStatus FxStretchContrast();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007e)]
        public virtual extern GdPictureStatus FxEqualizeIntensity();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007f)]
        public virtual extern GdPictureStatus FxNegative();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        public virtual extern GdPictureStatus FxFire();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        public virtual extern GdPictureStatus FxRedEyesCorrection();

        /// <summary>
        /// One int strength and no default, unlike ConvertBitonalToGrayScale, whose soften value
        /// defaults to 100.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        public virtual extern GdPictureStatus FxSoften([In] int nSoftenValue);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030083)]
        public virtual extern GdPictureStatus FxEmboss();

        /// <summary>
        /// Takes an RGB int, not a Colors value or an ARGB int; the Color variants of Emboss,
        /// EmbossMore, Engrave and EngraveMore all share this shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030084)]
        public virtual extern GdPictureStatus FxEmbossColor([In] int nRGBColor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030085)]
        public virtual extern GdPictureStatus FxEmbossMore();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030086)]
        public virtual extern GdPictureStatus FxEmbossMoreColor([In] int nRGBColor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030087)]
        public virtual extern GdPictureStatus FxEngrave();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030088)]
        public virtual extern GdPictureStatus FxEngraveColor([In] int nRGBColor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030089)]
        public virtual extern GdPictureStatus FxEngraveMore();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        public virtual extern GdPictureStatus FxEngraveMoreColor([In] int nRGBColor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        public virtual extern GdPictureStatus FxEdgeEnhance();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008c)]
        public virtual extern GdPictureStatus FxConnectedContour();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008d)]
        public virtual extern GdPictureStatus FxAddNoise();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008e)]
        public virtual extern GdPictureStatus FxContour();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008f)]
        public virtual extern GdPictureStatus FxRelief();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030090)]
        public virtual extern GdPictureStatus FxErode();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030091)]
        public virtual extern GdPictureStatus FxSharpen();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030092)]
        public virtual extern GdPictureStatus FxSharpenMore();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        public virtual extern GdPictureStatus FxDiffuse();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        public virtual extern GdPictureStatus FxDiffuseMore();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        public virtual extern GdPictureStatus FxSmooth();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        public virtual extern GdPictureStatus FxAqua();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        public virtual extern GdPictureStatus FxPixelize();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        public virtual extern GdPictureStatus FxGrayscale();

        /// <summary>
        /// nMode is a short defaulting to 1; a literal such as 1 converts implicitly, but an int
        /// variable needs an explicit cast to short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030099)]
        public virtual extern GdPictureStatus FxBlackNWhite([In] short nMode = 1);

        /// <summary>
        /// The threshold is an int with no default, so the two black-and-white members differ in
        /// both parameter type and whether an argument is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009a)]
        public virtual extern GdPictureStatus FxBlackNWhiteT([In] int nTreshold);

        /// <summary>
        /// A setter with no return value over state kept in the COM object; FontGetUnit reads the
        /// same state back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009b)]
        public virtual extern void FontSetUnit([In] UnitMode nUnitMode);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009c)]
        public virtual extern UnitMode FontGetUnit();

        /// <summary>
        /// FontGetCount and FontGetName form a count-then-number pair: read the count once, then
        /// fetch each name by its number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009d)]
        public virtual extern int FontGetCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FontGetName([In] int nFontNo);

        /// <summary>
        /// The font name is a BSTR and the style the same FontStyle enum the text members take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009f)]
        public virtual extern bool FontIsStyleAvailable([In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] FontStyle nFontStyle);

        /// <summary>
        /// Width and height in pixels come back as ints, while the MM members below return floats.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a0)]
        public virtual extern int GetWidth();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a1)]
        public virtual extern int GetHeight();

        /// <summary>
        /// Note the MM pair is declared height before width, the opposite of the pixel pair above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a2)]
        public virtual extern float GetHeightMM();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a3)]
        public virtual extern float GetWidthMM();

        /// <summary>
        /// Returns a string, so callers compare text rather than an enum value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetImageFormat();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPixelFormatString();

        /// <summary>
        /// A native value with no name in PixelFormats still converts without error, so comparisons
        /// should allow for unnamed values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a6)]
        public virtual extern PixelFormats GetPixelFormat();

        /// <summary>
        /// The depth is a plain int, the same type ConvertToPixelFormatCR takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a7)]
        public virtual extern int GetPixelDepth();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a8)]
        public virtual extern bool IsPixelFormatIndexed();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a9)]
        public virtual extern bool IsPixelFormatHasAlpha();

        /// <summary>
        /// Resolution values are floats in both directions; the Set members below take floats as
        /// well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300aa)]
        public virtual extern float GetHorizontalResolution();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ab)]
        public virtual extern float GetVerticalResolution();

        /// <summary>
        /// Returns a status; the horizontal and vertical setters are independent calls, so setting
        /// one leaves the other as it was.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ac)]
        public virtual extern GdPictureStatus SetHorizontalResolution([In] float nHorizontalresolution);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ad)]
        public virtual extern GdPictureStatus SetVerticalResolution([In] float nVerticalresolution);

        /// <summary>
        /// Takes no argument, so it reports on the image held in the object; GifSelectFrame takes a
        /// frame number within this count.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ae)]
        public virtual extern int GifGetFrameCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300af)]
        public virtual extern int GifGetLoopCount();

        /// <summary>
        /// Delays come back through a by-reference SAFEARRAY, which the native side may replace
        /// rather than fill.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b0)]
        public virtual extern GdPictureStatus GifGetFrameDelay([In, Out] ref Array arFrameDelay);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)]
        public virtual extern GdPictureStatus GifSelectFrame([In] int nFrame);

        /// <summary>
        /// Same ARGB-int default as ColorPaletteSetTransparentColor, written as the signed value of
        /// 0xFF000000.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)]
        public virtual extern GdPictureStatus GifSetTransparency([In] int nColorARGB = -16777216);

        /// <summary>
        /// Returns an int rather than a GdPictureStatus, and takes its device-context handle as a
        /// 32-bit int like the display members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b3)]
        public virtual extern int GifDisplayAnimatedGif([In] int nHDC, [In] int nDstLeft, [In] int nDstTop, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// The clone members share an nImageID input and an int result; CreateClonedImageArea adds
        /// a region in left, top, width, height order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b4)]
        public virtual extern int CreateClonedImage([In] int nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b5)]
        public virtual extern int CreateClonedImageI([In] int nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b6)]
        public virtual extern int CreateClonedImageARGB([In] int nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b7)]
        public virtual extern int CreateClonedImageArea([In] int nImageID, [In] int nSrcLeft, [In] int nSrcTop, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// The bytes pass as a by-reference SAFEARRAY; the returned int is an image ID of the kind
        /// other members take as nImageID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b8)]
        public virtual extern int CreateImageFromByteArray([In, Out] ref Array arBytes);

        /// <summary>
        /// The ICM variants of the Create members take the same arguments as their plain partners;
        /// only the DispId differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b9)]
        public virtual extern int CreateImageFromByteArrayICM([In, Out] ref Array arBytes);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        public virtual extern int CreateImageFromClipboard();

        /// <summary>
        /// The DIB arrives as an int, the same type TwainAcquireToDib returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300bb)]
        public virtual extern int CreateImageFromDIB([In] int nDib);

        /// <summary>
        /// Takes an int, the type GetGdiplusImage returns, so the two can be chained without casts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300bc)]
        public virtual extern int CreateImageFromGdiPlusImage([In] int nGdiPlusImage);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300bd)]
        public virtual extern int CreateImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300be)]
        public virtual extern int CreateImageFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// The bitmap handle is an int, matching what GetHBitmap returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300bf)]
        public virtual extern int CreateImageFromHBitmap([In] int hBitmap);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c0)]
        public virtual extern int CreateImageFromHICON([In] int hicon);

        /// <summary>
        /// hwnd defaults to 0, filled in at the call site; GetDesktopHwnd returns an int of the
        /// same type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c1)]
        public virtual extern int CreateImageFromHwnd([In] int hwnd = 0);

        /// <summary>
        /// UnmanagedType.Struct on an object parameter marshals it as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c2)]
        public virtual extern int CreateImageFromPicture([In, MarshalAs(UnmanagedType.Struct)] object oPicture);

        /// <summary>
        /// The stream is passed as a raw IUnknown pointer, so the object must be a COM-visible
        /// stream, not an arbitrary .NET Stream wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c3)]
        public virtual extern int CreateImageFromStream([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);

        /// <summary>
        /// The ICM partner of CreateImageFromStream, with the same raw IUnknown stream argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c4)]
        public virtual extern int CreateImageFromStreamICM([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);

        /// <summary>
        /// The string is a BSTR of the kind SaveAsString returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c5)]
        public virtual extern int CreateImageFromString([In, MarshalAs(UnmanagedType.BStr)] string sImageString);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c6)]
        public virtual extern int CreateImageFromStringICM([In, MarshalAs(UnmanagedType.BStr)] string sImageString);

        /// <summary>
        /// The FTP port defaults to 21 and the HTTP port below to 80, both applied at the call
        /// site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c7)]
        public virtual extern int CreateImageFromFTP([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 21);

        /// <summary>
        /// Unlike CreateImageFromFTP there are no login or password parameters, only host, path and
        /// an optional port.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c8)]
        public virtual extern int CreateImageFromURL([In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In] int nHTTPPort = 80);

        /// <summary>
        /// The pixel format is a short bit count defaulting to 32; the back colour defaults to
        /// Colors.black.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c9)]
        public virtual extern int CreateNewImage([In] int nWidth, [In] int nHeight, [In] short nPixelFormat = 32, [In] Colors nBackColor = Colors.black);

        /// <summary>
        /// Takes an image ID and returns nothing; GetNativeImage returns an int of the same type
        /// and CloseNativeImage takes no argument, so all three deal with an image held inside the
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ca)]
        public virtual extern void SetNativeImage([In] int nImageID);

        /// <summary>
        /// Returns an int template ID; the other ADR members take template IDs as ints as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300cb)]
        public virtual extern int ADRCreateTemplateFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300cc)]
        public virtual extern int ADRCreateTemplateFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300cd)]
        public virtual extern int ADRCreateTemplateFromGdPictureImage([In] int nImageID);

        /// <summary>
        /// Template ID first, then image ID; both are ints, so swapping them compiles without
        /// complaint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ce)]
        public virtual extern GdPictureStatus ADRAddImageToTemplate([In] int nTemplateID, [In] int nImageID);

        /// <summary>
        /// Reports with a bool rather than a GdPictureStatus, like the tag and config members that
        /// follow.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300cf)]
        public virtual extern bool ADRDeleteTemplate([In] int nTemplateID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d0)]
        public virtual extern bool ADRSetTemplateTag([In] int nTemplateID, [In, MarshalAs(UnmanagedType.BStr)] string sTemplateTag);

        /// <summary>
        /// The config file path is a BSTR; success comes back as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d1)]
        public virtual extern bool ADRLoadTemplateConfig([In, MarshalAs(UnmanagedType.BStr)] string sFileConfig);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d2)]
        public virtual extern bool ADRSaveTemplateConfig([In, MarshalAs(UnmanagedType.BStr)] string sFileConfig);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ADRGetTemplateTag([In] int nTemplateID);

        /// <summary>
        /// ADRGetTemplateCount and ADRGetTemplateID form a count-then-number pair, with the number
        /// going in and an int coming out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d4)]
        public virtual extern int ADRGetTemplateCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d5)]
        public virtual extern int ADRGetTemplateID([In] int nTemplateNo);

        /// <summary>
        /// Returns an int; ADRGetLastRelevance then reports a double for this match.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        public virtual extern int ADRGetCloserTemplateForGdPictureImage([In] int nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d7)]
        public virtual extern int ADRGetCloserTemplateForFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d8)]
        public virtual extern int ADRGetCloserTemplateForFileICM([In] int sFilePath);

        /// <summary>
        /// Takes no argument, so it can only describe an earlier call on the same instance, such as
        /// one of the ADRGetCloserTemplate members; call it straight after the match it should
        /// describe.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d9)]
        public virtual extern double ADRGetLastRelevance();

        /// <summary>
        /// Returns an int of the kind the Tiff page members take as nImageID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300da)]
        public virtual extern int TiffCreateMultiPageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300db)]
        public virtual extern int TiffCreateMultiPageFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// Builds from an image ID instead of a path; the result is again an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300dc)]
        public virtual extern int TiffCreateMultiPageFromGdPictureImage([In] int nImageID);

        /// <summary>
        /// Takes an image ID and returns a bool, with no status to explain a false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300dd)]
        public virtual extern bool TiffIsMultiPage([In] int nImageID);

        /// <summary>
        /// The multi-page image ID comes first and the file path second.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300de)]
        public virtual extern GdPictureStatus TiffAppendPageFromFile([In] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// nImageID comes first and nAddImageID second; both are ints, so swapping them compiles
        /// without complaint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300df)]
        public virtual extern GdPictureStatus TiffAppendPageFromGdPictureImage([In] int nImageID, [In] int nAddImageID);

        /// <summary>
        /// The position sits between the image ID and the file path.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e0)]
        public virtual extern GdPictureStatus TiffInsertPageFromFile([In] int nImageID, [In] int nPosition, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e1)]
        public virtual extern GdPictureStatus TiffInsertPageFromGdPictureImage([In] int nImageID, [In] int nPosition, [In] int nAddImageID);

        /// <summary>
        /// Two page numbers after the image ID; both are plain ints with no managed range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e2)]
        public virtual extern GdPictureStatus TiffSwapPages([In] int nImageID, [In] int nPage1, [In] int nPage2);

        /// <summary>
        /// Image ID, then the page number to remove.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e3)]
        public virtual extern GdPictureStatus TiffDeletePage([In] int nImageID, [In] int nPage);

        /// <summary>
        /// The compression mode defaults to LZW here and in every other TIFF save or merge member
        /// in this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e4)]
        public virtual extern GdPictureStatus TiffSaveMultiPageToFile([In] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);

        /// <summary>
        /// Returns the count as an int; TiffSelectPage and TiffDeletePage take page numbers within
        /// it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e5)]
        public virtual extern int TiffGetPageCount([In] int nImageID);

        /// <summary>
        /// Image ID, then page number, returning a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e6)]
        public virtual extern GdPictureStatus TiffSelectPage([In] int nImageID, [In] int nPage);

        /// <summary>
        /// TiffSaveAsNativeMultiPage, TiffAddToNativeMultiPage and TiffCloseNativeMultiPage share
        /// no handle. Their only link is state held inside the COM object, so calls must go through
        /// the same instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e7)]
        public virtual extern GdPictureStatus TiffSaveAsNativeMultiPage([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);

        /// <summary>
        /// Declared before TiffAddToNativeMultiPage, but a sequence starts with
        /// TiffSaveAsNativeMultiPage, adds pages, and only then closes; declaration order here is
        /// not call order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e8)]
        public virtual extern GdPictureStatus TiffCloseNativeMultiPage();

        /// <summary>
        /// Takes an image ID to add to the file opened by TiffSaveAsNativeMultiPage.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e9)]
        public virtual extern GdPictureStatus TiffAddToNativeMultiPage([In] int nImageID);

        /// <summary>
        /// Two source paths, then the destination path, then the compression mode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ea)]
        public virtual extern GdPictureStatus TiffMerge2Files([In, MarshalAs(UnmanagedType.BStr)] string sFilePath1, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath2, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);

        /// <summary>
        /// The file paths go in as a by-reference SAFEARRAY; TiffMergeFileList below takes them as
        /// one string instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300eb)]
        public virtual extern GdPictureStatus TiffMergeFiles([In, Out] ref Array sFilesPath, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);

        /// <summary>
        /// bBold and bItalic both default to false; the int result is the font ID PdfDrawText
        /// takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ec)]
        public virtual extern int PdfAddFont([In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In] bool bBold = false, [In] bool bItalic = false);

        /// <summary>
        /// Returns an int from the image path; PdfDrawImage and the PdfGetImage size members take
        /// an int named nPdfImageNo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ed)]
        public virtual extern int PdfAddImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sImagePath);

        /// <summary>
        /// Same int result as PdfAddImageFromFile, built from an image ID instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ee)]
        public virtual extern int PdfAddImageFromGdPictureImage([In] int nImageID);

        /// <summary>
        /// Angles are ints defaulting to a full 0 to 360 sweep, while positions and sizes are
        /// floats.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ef)]
        public virtual extern void PdfDrawArc([In] float nDstLeft, [In] float nDstTop, [In] float nRay, [In] float nBorderWidth, [In] int nStartAngle = 0, [In] int nEndAngle = 360, [In] float nRatio = 1f, [In] bool bPie = false, [In] int nRGBColor = 0);

        /// <summary>
        /// Position and size are floats; the first argument is the int from a PdfAddImage member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f0)]
        public virtual extern void PdfDrawImage([In] int nPdfImageNo, [In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);

        /// <summary>
        /// Returns a float, so fractional sizes are possible, unlike the int pixel sizes elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f1)]
        public virtual extern float PdfGetImageHeight([In] int nPdfImageNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f2)]
        public virtual extern float PdfGetImageWidth([In] int nPdfImageNo);

        /// <summary>
        /// nRay defaults to 0f and comes after the colour; the PDF colour is an RGB int defaulting
        /// to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f3)]
        public virtual extern void PdfDrawFillRectangle([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight, [In] float nBorderWidth, [In] int nRGBColor = 0, [In] float nRay = 0f);

        /// <summary>
        /// The only size argument is the float nRay; PdfDrawArc adds an nRatio that defaults to 1f.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f4)]
        public virtual extern void PdfDrawCircle([In] float nDstLeft, [In] float nDstTop, [In] float nRay, [In] float nBorderWidth, [In] int nRGBColor = 0);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f5)]
        public virtual extern void PdfDrawFillCircle([In] float nDstLeft, [In] float nDstTop, [In] float nRay, [In] float nBorderWidth, [In] int nRGBColor = 0);

        /// <summary>
        /// Three points as float left/top pairs, then border width and colour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f6)]
        public virtual extern void PdfDrawCurve([In] float nDstLeft1, [In] float nDstTop1, [In] float nDstLeft2, [In] float nDstTop2, [In] float nDstLeft3, [In] float nDstTop3, [In] float nBorderWidth, [In] int nRGBColor = 0);

        /// <summary>
        /// Source point, destination point, border width and an optional RGB int colour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f7)]
        public virtual extern void PdfDrawLine([In] float nSrcLeft, [In] float nSrcTop, [In] float nDstLeft, [In] float nDstTop, [In] float nBorderWidth, [In] int nRGBColor = 0);

        /// <summary>
        /// Same parameters as PdfDrawFillRectangle, including the nRay default of 0f.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f8)]
        public virtual extern void PdfDrawRectangle([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight, [In] float nBorderWidth, [In] int nRGBColor = 0, [In] float nRay = 0f);

        /// <summary>
        /// nFontID is the int returned by PdfAddFont; PDF colours in these members are plain RGB
        /// ints defaulting to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f9)]
        public virtual extern void PdfDrawText([In] float nDstLeft, [In] float nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nFontID, [In] int nFontSize, [In] int nRotation = 0);

        /// <summary>
        /// The font ID is the int PdfAddFont returned; the width comes back as a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fa)]
        public virtual extern float PdfGetTextWidth([In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nFontID, [In] int nFontSize);

        /// <summary>
        /// nTextAlign is a required plain int, not an enum, and there is no rotation argument as in
        /// PdfDrawText.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
        public virtual extern void PdfDrawTextAlign([In] float nDstLeft, [In] float nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In] int nFontID, [In] int nFontSize, [In] int nTextAlign);

        /// <summary>
        /// Returns void; it pairs with PdfNewPage within the PdfNewPdf sequence.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        public virtual extern void PdfEndPage();

        /// <summary>
        /// Returns the page number as an int and takes no argument, so it reads state held in the
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fd)]
        public virtual extern int PdfGetCurrentPage();

        /// <summary>
        /// Returns an int, unlike PdfEndPage, which returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fe)]
        public virtual extern int PdfNewPage();

        /// <summary>
        /// PdfNewPdf, PdfNewPage, the draw calls, PdfEndPage and PdfSavePdf carry no handle between
        /// them. They rely on one COM instance holding the open document.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ff)]
        public virtual extern bool PdfNewPdf([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");

        /// <summary>
        /// A single call taking an image ID and a destination path, with the same metadata defaults
        /// as PdfNewPdf, but it returns a GdPictureStatus rather than a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030100)]
        public virtual extern GdPictureStatus PdfCreateFromMultipageTIFF([In] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sPdfFileDest, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");

        /// <summary>
        /// Returns void, so a failed save can only surface as an exception from a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030101)]
        public virtual extern void PdfSavePdf();

        /// <summary>
        /// The PDF text setters from here on change state held in the object and return nothing;
        /// spacing is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030102)]
        public virtual extern void PdfSetCharSpacing([In] float nCharSpacing);

        /// <summary>
        /// The level is an int, and PdfGetCompressionLevel reads it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030103)]
        public virtual extern void PdfSetCompressionLevel([In] int nLevel);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030104)]
        public virtual extern int PdfGetCompressionLevel();

        /// <summary>
        /// Takes a plain int, not an enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030105)]
        public virtual extern void PdfSetMeasurementUnits([In] int nUnitValue);

        /// <summary>
        /// Orientation is an int here, whereas PrintSetOrientation takes a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030106)]
        public virtual extern void PdfSetPageOrientation([In] int nOrientation);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030107)]
        public virtual extern int PdfGetPageOrientation();

        /// <summary>
        /// Width then height as floats, in whatever units PdfSetMeasurementUnits has set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030108)]
        public virtual extern void PdfSetPageDimensions([In] float nWidth, [In] float nHeight);

        /// <summary>
        /// A single float applied to all margins, read back by PdfGetPageMargin.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030109)]
        public virtual extern void PdfSetPageMargin([In] float nMargin);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010a)]
        public virtual extern float PdfGetPageMargin();

        /// <summary>
        /// An RGB int like the other PDF colours, not a Colors value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010b)]
        public virtual extern void PdfSetTextColor([In] int nRGBColor);

        /// <summary>
        /// Scaling is a float with no managed range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010c)]
        public virtual extern void PdfSetTextHorizontalScaling([In] float nTextHScaling);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010d)]
        public virtual extern void PdfSetWordSpacing([In] float nWordSpacing);

        /// <summary>
        /// Takes the depth as an int, the same type GetPixelDepth returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010e)]
        public virtual extern GdPictureStatus ConvertToPixelFormatCR([In] int nPixelDepth);

        /// <summary>
        /// The ConvertTo members take no argument and each returns a status; the target format is
        /// fixed by the DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010f)]
        public virtual extern GdPictureStatus ConvertTo1Bpp();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030110)]
        public virtual extern GdPictureStatus ConvertTo1BppFast();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030111)]
        public virtual extern GdPictureStatus ConvertTo4Bpp();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        public virtual extern GdPictureStatus ConvertTo4Bpp16();

        /// <summary>
        /// The palette is a by-reference SAFEARRAY, as in ColorPaletteSet, and may be replaced by
        /// the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030113)]
        public virtual extern GdPictureStatus ConvertTo4BppPal([In, Out] ref Array nARGBColorsArray);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030114)]
        public virtual extern GdPictureStatus ConvertTo4BppQ();

        /// <summary>
        /// nSoftenValue defaults to 100, filled in at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030115)]
        public virtual extern GdPictureStatus ConvertBitonalToGrayScale([In] int nSoftenValue = 100);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030116)]
        public virtual extern GdPictureStatus ConvertTo8BppGrayScale();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030117)]
        public virtual extern GdPictureStatus ConvertTo8BppGrayScaleAdv();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030118)]
        public virtual extern GdPictureStatus ConvertTo8Bpp216();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030119)]
        public virtual extern GdPictureStatus ConvertTo8BppQ();

        /// <summary>
        /// The colour count is an int with no default and no managed check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011a)]
        public virtual extern GdPictureStatus Quantize8Bpp([In] int nColors);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011b)]
        public virtual extern GdPictureStatus ConvertTo16BppRGB555();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011c)]
        public virtual extern GdPictureStatus ConvertTo16BppRGB565();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011d)]
        public virtual extern GdPictureStatus ConvertTo24BppRGB();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011e)]
        public virtual extern GdPictureStatus ConvertTo32BppARGB();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011f)]
        public virtual extern GdPictureStatus ConvertTo32BppRGB();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030120)]
        public virtual extern GdPictureStatus ConvertTo48BppRGB();

        /// <summary>
        /// The last of the fixed-format converters; like the rest it takes no argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030121)]
        public virtual extern GdPictureStatus ConvertTo64BppARGB();

        /// <summary>
        /// Unlike Crop, the pixel array members take top before left. Swapping the two arguments
        /// reads or writes the wrong region without any compile error.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030122)]
        public virtual extern GdPictureStatus GetPixelArray2D([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Same top-before-left order as GetPixelArray2D, with the array passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030123)]
        public virtual extern GdPictureStatus GetPixelArray1D([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Same argument order again; byte arrays may be replaced by the native side through the
        /// ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030124)]
        public virtual extern GdPictureStatus GetPixelArrayBytesARGB([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Same shape as GetPixelArrayBytesARGB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030125)]
        public virtual extern GdPictureStatus GetPixelArrayBytesRGB([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Top, then left, then size; a 4 by 3 region covers 12 pixels.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
        public virtual extern GdPictureStatus GetPixelArrayARGB([In, Out] ref Array arPixels, [In] int nSrcTop, [In] int nSrcLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Destination order is also top, then left. The array passes by reference and may be
        /// replaced by the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030127)]
        public virtual extern GdPictureStatus SetPixelArrayARGB([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Same top-then-left destination order as SetPixelArrayARGB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030128)]
        public virtual extern GdPictureStatus SetPixelArray([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Same shape as SetPixelArrayARGB, taking a byte array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030129)]
        public virtual extern GdPictureStatus SetPixelArrayBytesARGB([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Same shape as SetPixelArrayBytesARGB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012a)]
        public virtual extern GdPictureStatus SetPixelArrayBytesRGB([In, Out] ref Array arPixels, [In] int nDstTop, [In] int nDstLeft, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// Takes left before top, unlike the pixel array members, and returns the colour as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012b)]
        public virtual extern int PixelGetColor([In] int nSrcLeft, [In] int nSrcTop);

        /// <summary>
        /// Left, top, then an ARGB int colour; opaque black is -16777216 as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012c)]
        public virtual extern GdPictureStatus PixelSetColor([In] int nDstLeft, [In] int nDstTop, [In] int nARGBColor);

        /// <summary>
        /// The print getters and setters that follow change or read state held in the object; each
        /// takes or returns a plain value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012d)]
        public virtual extern int PrintGetColorMode();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PrintGetDocumentName();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012f)]
        public virtual extern void PrintSetDocumentName([In, MarshalAs(UnmanagedType.BStr)] string sDocumentName);

        /// <summary>
        /// Reports with a bool, unlike most other print setters, which return nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030130)]
        public virtual extern bool PrintSetPaperBin([In] int nPaperBin);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030131)]
        public virtual extern int PrintGetPaperBin();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030132)]
        public virtual extern void PrintSetColorMode([In] int nColorMode);

        /// <summary>
        /// From page, then to page, both ints with no managed check that from is not greater than
        /// to.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030133)]
        public virtual extern void PrintSetFromToPage([In] int nFrom, [In] int nTo);

        /// <summary>
        /// A native value with no name in PrintQuality still converts without error.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030134)]
        public virtual extern PrintQuality PrintGetQuality();

        /// <summary>
        /// Takes no argument, so it reports state left by earlier print calls on the same instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030135)]
        public virtual extern PrinterStatus PrintGetStat();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030136)]
        public virtual extern void PrintSetQuality([In] PrintQuality nQuality);

        /// <summary>
        /// Copies are an int; PrintGetCopies reads it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030137)]
        public virtual extern void PrintSetCopies([In] int nCopies);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030138)]
        public virtual extern int PrintGetCopies();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030139)]
        public virtual extern void PrintSetDuplexMode([In] int nDuplexMode);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013a)]
        public virtual extern int PrintGetDuplexMode();

        /// <summary>
        /// Orientation is a short here, so an int variable needs an explicit cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013b)]
        public virtual extern void PrintSetOrientation([In] short nOrientation);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PrintGetActivePrinter();

        /// <summary>
        /// PrintGetPrintersCount and PrintGetPrinterName form a count-then-number pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013d)]
        public virtual extern int PrintGetPrintersCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PrintGetPrinterName([In] int nPrinterNo);

        /// <summary>
        /// The dialog members return a bool, while the non-dialog PrintImage and PrintImageFit
        /// return nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013f)]
        public virtual extern bool PrintImageDialog();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030140)]
        public virtual extern bool PrintImageDialogFit();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030141)]
        public virtual extern bool PrintImageDialogBySize([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);

        /// <summary>
        /// Returns void, so there is no result to check; PrintGetStat can be read afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030142)]
        public virtual extern void PrintImage();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030143)]
        public virtual extern void PrintImageFit();

        /// <summary>
        /// Names the printer directly as a BSTR and reports with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030144)]
        public virtual extern bool PrintImage2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030145)]
        public virtual extern bool PrintSetActivePrinter([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);

        /// <summary>
        /// The placement is four floats: left, top, width, height.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030146)]
        public virtual extern void PrintImageBySize([In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        public virtual extern bool PrintImageBySize2Printer([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName, [In] float nDstLeft, [In] float nDstTop, [In] float nWidth, [In] float nHeight);

        /// <summary>
        /// Paper size is a plain int, not an enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030148)]
        public virtual extern void PrintSetStdPaperSize([In] int nPaperSize);

        /// <summary>
        /// Width, then height, both floats.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030149)]
        public virtual extern void PrintSetUserPaperSize([In] float nPaperWidth, [In] float nPaperHeight);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003014a)]
        public virtual extern float PrintGetPaperHeight();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003014b)]
        public virtual extern float PrintGetPaperWidth();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003014c)]
        public virtual extern int PrintGetImageAlignment();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003014d)]
        public virtual extern void PrintSetImageAlignment([In] int nImageAlignment);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003014e)]
        public virtual extern void PrintSetAutoRotation([In] bool bAutoRotation);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003014f)]
        public virtual extern int PrintGetPaperSize();

        /// <summary>
        /// Only the left and top margins come back, through ref floats that must be assigned before
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030150)]
        public virtual extern void PrintGetMargins([In, Out] ref float nLeftMargin, [In, Out] ref float nTopMargin);

        /// <summary>
        /// Takes a RotateFlipType enum rather than an angle; the angle members below take floats.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        public virtual extern GdPictureStatus Rotate([In] RotateFlipType nRotation);

        /// <summary>
        /// The four RotateAnglePreserveDimentions variants combine two choices, a back colour and
        /// centring, giving 2 × 2 = 4 members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        public virtual extern GdPictureStatus RotateAnglePreserveDimentions([In] float nAngle);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030153)]
        public virtual extern GdPictureStatus RotateAnglePreserveDimentionsBackColor([In] float nAngle, [In] Colors nBackColor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030154)]
        public virtual extern GdPictureStatus RotateAnglePreserveDimentionsCenter([In] float nAngle);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030155)]
        public virtual extern GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor([In] float nAngle, [In] Colors nBackColor);

        /// <summary>
        /// A float angle with no back colour; RotateAngleBackColor adds one as a Colors value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030156)]
        public virtual extern GdPictureStatus RotateAngle([In] float nAngle);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030157)]
        public virtual extern GdPictureStatus RotateAngleBackColor([In] float nAngle, [In] Colors nBackColor);

        /// <summary>
        /// Width and height are ints; interpolation defaults to bilinear.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030158)]
        public virtual extern GdPictureStatus ResizeImage([In] int nNewImageWidth, [In] int nNewImageHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// Only the new height is passed, so the width is left to the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030159)]
        public virtual extern GdPictureStatus ResizeHeightRatio([In] int nNewImageHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015a)]
        public virtual extern GdPictureStatus ResizeWidthRatio([In] int nNewImageWidth, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The scale is a float, so fractional values such as 12.5 can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        public virtual extern GdPictureStatus ScaleImage([In] float nScalePercent, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// One width for all sides; the border colour defaults to Colors.black, as in the four
        /// single-side members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015c)]
        public virtual extern GdPictureStatus AddBorders([In] int nBorderWidth, [In] Colors nBorderColor = Colors.black);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        public virtual extern GdPictureStatus AddBorderTop([In] int nBorderHeight, [In] Colors nBorderColor = Colors.black);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015e)]
        public virtual extern GdPictureStatus AddBorderBottom([In] int nBorderHeight, [In] Colors nBorderColor = Colors.black);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015f)]
        public virtual extern GdPictureStatus AddBorderLeft([In] int nBorderWidth, [In] Colors nBorderColor = Colors.black);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030160)]
        public virtual extern GdPictureStatus AddBorderRight([In] int nBorderWidth, [In] Colors nBorderColor = Colors.black);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030161)]
        public virtual extern int GetNativeImage();

        /// <summary>
        /// Takes an explicit image ID, while CloseNativeImage takes none.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030162)]
        public virtual extern GdPictureStatus CloseImage([In] int nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030163)]
        public virtual extern GdPictureStatus CloseNativeImage();

        /// <summary>
        /// UnmanagedType.Interface returns the picture as an IPicture-based StdPicture COM
        /// interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030164)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern stdole.StdPicture GetPicture();

        /// <summary>
        /// The ID-taking partner of GetPicture, with the same interface marshalling of the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030165)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern stdole.StdPicture GetPictureFromGdPictureImage([In] int nImageID);

        /// <summary>
        /// The picture passes by reference, so the caller's variable may be changed by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030166)]
        public virtual extern void DeletePictureObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oPictureObject);

        /// <summary>
        /// Returns the handle as an int; DeleteHBitmap takes an int of the same type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030167)]
        public virtual extern int GetHBitmap();

        /// <summary>
        /// Returns an int that CreateImageFromGdiPlusImage accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030168)]
        public virtual extern int GetGdiplusImage();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030169)]
        public virtual extern void DeleteHBitmap([In] int nHbitmap);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003016a)]
        public virtual extern int GetHICON();

        /// <summary>
        /// The SaveAs members for single formats take a path BSTR and return a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003016b)]
        public virtual extern GdPictureStatus SaveAsBmp([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003016c)]
        public virtual extern GdPictureStatus SaveAsWBMP([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003016d)]
        public virtual extern GdPictureStatus SaveAsXPM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003016e)]
        public virtual extern GdPictureStatus SaveAsPNM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// The encoded bytes and the byte count both come back by reference. Use nBytesRead rather
        /// than the array length to find the encoded size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003016f)]
        public virtual extern GdPictureStatus SaveAsByteArray([In, Out] ref Array arBytes, [In, Out] ref int nBytesRead, [In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter = 0);

        /// <summary>
        /// bTransparentColor defaults to false and nTransparentColor to -1, which is 0xFFFFFFFF
        /// with all 32 bits set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030170)]
        public virtual extern GdPictureStatus SaveAsICO([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] bool bTransparentColor = false, [In] int nTransparentColor = -1);

        /// <summary>
        /// Unlike the other SaveAs members, this one reports success as a bool instead of a
        /// GdPictureStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030171)]
        public virtual extern bool SaveAsPDF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030172)]
        public virtual extern GdPictureStatus SaveAsGIF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// Same arguments as SaveAsGIF; only the DispId differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030173)]
        public virtual extern GdPictureStatus SaveAsGIFi([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030174)]
        public virtual extern GdPictureStatus SaveAsPNG([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// Quality defaults to 75 at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030175)]
        public virtual extern GdPictureStatus SaveAsJPEG([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] int nQuality = 75);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030176)]
        public virtual extern GdPictureStatus SaveAsTGA([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// The rate defaults to 16 at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        public virtual extern GdPictureStatus SaveAsJ2K([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] int nRate = 16);

        /// <summary>
        /// The format and encoder parameter come first, and here the encoder parameter has no
        /// default, unlike SaveAsByteArray and SaveAsStream.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        public virtual extern GdPictureStatus SaveToFTP([In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter, [In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 21);

        /// <summary>
        /// The stream is an IUnknown passed by reference, so the native side may hand back a
        /// different stream object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030179)]
        public virtual extern GdPictureStatus SaveAsStream([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object oStream, [In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter = 0);

        /// <summary>
        /// The encoded image comes back as a BSTR; the CreateImageFromString members take a string
        /// of the same kind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017a)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string SaveAsString([In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In] int nEncoderParameter = 0);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017b)]
        public virtual extern GdPictureStatus SaveAsTIFF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);

        /// <summary>
        /// Returns an int for an image ID plus a width and height; CreateThumbnailHQ has the same
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017c)]
        public virtual extern int CreateThumbnail([In] int nImageID, [In] int nWidth, [In] int nHeight);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017d)]
        public virtual extern int CreateThumbnailHQ([In] int nImageID, [In] int nWidth, [In] int nHeight);

        /// <summary>
        /// A void setter for state held in the object, with no getter in this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017e)]
        public virtual extern void TagsSetPreserve([In] bool bPreserve);

        /// <summary>
        /// ExifTagCount and IPTCTagCount give the ranges for the nTagNo arguments of the tag
        /// getters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017f)]
        public virtual extern int ExifTagCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030180)]
        public virtual extern int IPTCTagCount();

        /// <summary>
        /// Deletes by tag number, the same index the getters take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030181)]
        public virtual extern GdPictureStatus ExifTagDelete([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030182)]
        public virtual extern GdPictureStatus ExifTagDeleteAll();

        /// <summary>
        /// Returns the ID as an int, while the Set members take a Tags enum, so a cast is needed
        /// between the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030183)]
        public virtual extern int ExifTagGetID([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030184)]
        public virtual extern int IPTCTagGetID([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030185)]
        public virtual extern int IPTCTagGetLength([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030186)]
        public virtual extern int ExifTagGetLength([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030187)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ExifTagGetName([In] int nTagNo);

        /// <summary>
        /// Returns a TagTypes value, the type ExifTagSetValueBytes and ExifTagSetValueString take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030188)]
        public virtual extern TagTypes ExifTagGetType([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
        public virtual extern TagTypes IPTCTagGetType([In] int nTagNo);

        /// <summary>
        /// Returns the value as a string; the bytes variant returns raw data through a ref array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003018a)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ExifTagGetValueString([In] int nTagNo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003018b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string IPTCTagGetValueString([In] int nTagNo);

        /// <summary>
        /// Returns an int and fills the by-reference array, which may be replaced by the native
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003018c)]
        public virtual extern int ExifTagGetValueBytes([In] int nTagNo, [In, Out] ref Array arTagData);

        /// <summary>
        /// Unlike the EXIF counterpart, which returns an int, this returns a BSTR while also
        /// filling the by-reference array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003018d)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string IPTCTagGetValueBytes([In] int nTagNo, [In, Out] ref Array arTagData);

        /// <summary>
        /// Takes a tag ID and type rather than a tag number, unlike the getters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003018e)]
        public virtual extern GdPictureStatus ExifTagSetValueBytes([In] Tags nTagID, [In] TagTypes nTagType, [In, Out] ref Array arTagData);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003018f)]
        public virtual extern GdPictureStatus ExifTagSetValueString([In] Tags nTagID, [In] TagTypes nTagType, [In, MarshalAs(UnmanagedType.BStr)] string sTagData);

        /// <summary>
        /// hwnd defaults to 0 at the call site, like the other TWAIN members with a window
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030190)]
        public virtual extern int CreateImageFromTwain([In] int hwnd = 0);

        /// <summary>
        /// TwainPdfStart, TwainAddGdPictureImageToPdf and TwainPdfStop carry no handle between
        /// them, so all three must go through the same instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030191)]
        public virtual extern GdPictureStatus TwainPdfStart([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle = "", [In, MarshalAs(UnmanagedType.BStr)] string sCreator = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor = "GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer = "");

        /// <summary>
        /// The image ID is declared as object and marshalled as a VARIANT, not as the int used for
        /// image IDs elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        public virtual extern GdPictureStatus TwainAddGdPictureImageToPdf([In, MarshalAs(UnmanagedType.Struct)] object nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        public virtual extern GdPictureStatus TwainPdfStop();

        /// <summary>
        /// Returns an int, the type CreateImageFromDIB takes as nDib.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030194)]
        public virtual extern int TwainAcquireToDib([In] int hwnd = 0);

        /// <summary>
        /// TwainCloseSource takes nothing, while TwainCloseSourceManager takes an optional hwnd
        /// defaulting to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030195)]
        public virtual extern bool TwainCloseSource();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030196)]
        public virtual extern bool TwainCloseSourceManager([In] int hwnd = 0);

        /// <summary>
        /// A void setter over state in the object; it returns no status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030197)]
        public virtual extern void TwainDisableAutoSourceClose([In] bool bDisableAutoSourceClose);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030198)]
        public virtual extern bool TwainDisableSource();

        /// <summary>
        /// Reports with a bool; TwainIsDuplexEnabled reads the state back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030199)]
        public virtual extern bool TwainEnableDuplex([In] bool bDuplex);

        /// <summary>
        /// All eight values are plain inputs; the strings go as BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019a)]
        public virtual extern void TwainSetApplicationInfo([In] int nMajorNumVersion, [In] int nMinorNumVersion, [In] TwainLanguage nLanguageID, [In] TwainCountry nCountryID, [In, MarshalAs(UnmanagedType.BStr)] string sVersionInfo, [In, MarshalAs(UnmanagedType.BStr)] string sCompanyName, [In, MarshalAs(UnmanagedType.BStr)] string sProductFamily, [In, MarshalAs(UnmanagedType.BStr)] string sProductName);

        /// <summary>
        /// TwainUserClosedSource and TwainLastXferFail take no argument, so they report on earlier
        /// calls made on the same instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019b)]
        public virtual extern bool TwainUserClosedSource();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019c)]
        public virtual extern bool TwainLastXferFail();

        /// <summary>
        /// Both end-transfer members return a bool and take no argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019d)]
        public virtual extern bool TwainEndAllXfers();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019e)]
        public virtual extern bool TwainEndXfer();

        /// <summary>
        /// Returns an int and fills the by-reference array; TwainGetAvailableBrightnessCount and
        /// TwainGetAvailableBrightnessNo give the same data one value at a time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019f)]
        public virtual extern int TwainGetAvailableBrightness([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a0)]
        public virtual extern int TwainGetAvailableBrightnessCount();

        /// <summary>
        /// Returns a double, while the bit-depth, pixel-type and resolution No members return ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a1)]
        public virtual extern double TwainGetAvailableBrightnessNo([In] int nNumber);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a2)]
        public virtual extern int TwainGetAvailableContrast([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a3)]
        public virtual extern int TwainGetAvailableContrastCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a4)]
        public virtual extern double TwainGetAvailableContrastNo([In] int nNumber);

        /// <summary>
        /// Same array-plus-int shape as the brightness member; its No partner returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a5)]
        public virtual extern int TwainGetAvailableBitDepths([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a6)]
        public virtual extern int TwainGetAvailableBitDepthsCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a7)]
        public virtual extern int TwainGetAvailableBitDepthNo([In] int nNumber);

        /// <summary>
        /// Same shape again, for pixel types, with an int No partner.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a8)]
        public virtual extern int TwainGetAvailablePixelTypes([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a9)]
        public virtual extern int TwainGetAvailablePixelTypesCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301aa)]
        public virtual extern int TwainGetAvailablePixelTypeNo([In] int nNumber);

        /// <summary>
        /// X and Y resolutions have separate members with identical shapes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
        public virtual extern int TwainGetAvailableXResolutions([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)]
        public virtual extern int TwainGetAvailableXResolutionsCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ad)]
        public virtual extern int TwainGetAvailableXResolutionNo([In] int nNumber);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ae)]
        public virtual extern int TwainGetAvailableYResolutions([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301af)]
        public virtual extern int TwainGetAvailableYResolutionsCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b0)]
        public virtual extern int TwainGetAvailableYResolutionNo([In] int nNumber);

        /// <summary>
        /// The capability is a TwainCapabilities enum; the generic cap members below all take it
        /// first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b1)]
        public virtual extern int TwainGetAvailableCapValuesCount([In] TwainCapabilities nCap);

        /// <summary>
        /// The count comes back as the return value and the values through the by-reference array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b2)]
        public virtual extern int TwainGetAvailableCapValuesNumeric([In] TwainCapabilities nCap, [In, Out] ref Array arValues);

        /// <summary>
        /// Same shape as the numeric version, filling the array with strings instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b3)]
        public virtual extern int TwainGetAvailableCapValuesString([In] TwainCapabilities nCap, [In, Out] ref Array arValues);

        /// <summary>
        /// The numeric single-value read returns a double; the string one below returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b4)]
        public virtual extern double TwainGetAvailableCapValueNoNumeric([In] TwainCapabilities nCap, [In] int nNumber);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string TwainGetAvailableCapValueNoString([In] TwainCapabilities nCap, [In] int nNumber);

        /// <summary>
        /// The current value comes back through the ref double, and the bool return reports
        /// success.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b6)]
        public virtual extern bool TwainGetCapCurrentNumeric([In] TwainCapabilities nCap, [In, Out] ref double nCurrentValue);

        /// <summary>
        /// Min, max and step come back through ref doubles. With min 0, max 100 and step 10, a
        /// caller stepping through the range visits (100 − 0) / 10 + 1 = 11 values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b7)]
        public virtual extern bool TwainGetCapRangeNumeric([In] TwainCapabilities nCap, [In, Out] ref double nMinValue, [In, Out] ref double nMaxValue, [In, Out] ref double nStepValue);

        /// <summary>
        /// The string is a by-reference BSTR, so its content on return replaces what the caller
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b8)]
        public virtual extern bool TwainGetCapCurrentString([In] TwainCapabilities nCap, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCurrentValue);

        /// <summary>
        /// The feeder members each return a bool; TwainSelectFeeder is the only one taking an
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301b9)]
        public virtual extern bool TwainHasFeeder();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ba)]
        public virtual extern bool TwainIsFeederSelected();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        public virtual extern bool TwainSelectFeeder([In] bool bSelectFeeder);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
        public virtual extern bool TwainIsAutoFeedOn();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bd)]
        public virtual extern bool TwainIsFeederLoaded();

        /// <summary>
        /// The new value is an int even though TwainGetCapCurrentNumeric reads values back as
        /// doubles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301be)]
        public virtual extern bool TwainSetCapCurrentNumeric([In] TwainCapabilities nCap, [In] TwainItemTypes nItemType, [In] int nNewValue);

        /// <summary>
        /// The string partner of TwainSetCapCurrentNumeric, with the same capability and item type
        /// first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bf)]
        public virtual extern bool TwainSetCapCurrentString([In] TwainCapabilities nCap, [In] TwainItemTypes nItemType, [In, MarshalAs(UnmanagedType.BStr)] string sNewValue);

        /// <summary>
        /// Takes only the capability and reports with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c0)]
        public virtual extern bool TwainResetCap([In] TwainCapabilities nCap);

        /// <summary>
        /// Returns the TwainItemTypes value that the SetCapCurrent members take as nItemType.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c1)]
        public virtual extern TwainItemTypes TwainGetCapItemType([In] TwainCapabilities nCap);

        /// <summary>
        /// The current-value getters from here return ints or enums and take no argument; their Set
        /// partners report with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c2)]
        public virtual extern int TwainGetCurrentBitDepth();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c3)]
        public virtual extern int TwainGetCurrentThreshold();

        /// <summary>
        /// The threshold is an int; TwainGetCurrentThreshold reads it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c4)]
        public virtual extern bool TwainSetCurrentThreshold([In] int nThreshold);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c5)]
        public virtual extern bool TwainHasCameraPreviewUI();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c6)]
        public virtual extern int TwainGetCurrentPlanarChunky();

        /// <summary>
        /// Takes a plain int and reports with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c7)]
        public virtual extern bool TwainSetCurrentPlanarChunky([In] int nPlanarChunky);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c8)]
        public virtual extern int TwainGetCurrentPixelFlavor();

        /// <summary>
        /// Same shape as TwainSetCurrentPlanarChunky.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c9)]
        public virtual extern bool TwainSetCurrentPixelFlavor([In] int nPixelFlavor);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ca)]
        public virtual extern int TwainGetCurrentBrightness();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301cb)]
        public virtual extern int TwainGetCurrentContrast();

        /// <summary>
        /// Returns the TwainPixelType enum, which TwainSetCurrentPixelType and
        /// TwainIsPixelTypeAvailable also take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301cc)]
        public virtual extern TwainPixelType TwainGetCurrentPixelType();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301cd)]
        public virtual extern int TwainGetCurrentResolution();

        /// <summary>
        /// Both source-name members return BSTRs; TwainOpenSource takes a name of the same kind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ce)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string TwainGetCurrentSourceName();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301cf)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string TwainGetDefaultSourceName();

        /// <summary>
        /// Returns an int, while TwainEnableDuplex takes a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d0)]
        public virtual extern int TwainGetDuplexMode();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d1)]
        public virtual extern bool TwainGetHideUI();

        /// <summary>
        /// The two Last code members take no argument, so they report on the most recent TWAIN call
        /// on the same instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d2)]
        public virtual extern TwainConditionCode TwainGetLastConditionCode();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d3)]
        public virtual extern TwainResultCode TwainGetLastResultCode();

        /// <summary>
        /// Returns a TwainPaperSize enum, the type TwainSetPaperSize takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d4)]
        public virtual extern TwainPaperSize TwainGetPaperSize();

        /// <summary>
        /// Array, count and numbered reads follow the same pattern as the brightness members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d5)]
        public virtual extern int TwainGetAvailablePaperSize([In, Out] ref Array arValues);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d6)]
        public virtual extern int TwainGetAvailablePaperSizeCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d7)]
        public virtual extern int TwainGetAvailablePaperSizeNo([In] int nNumber);

        /// <summary>
        /// Physical size comes back as doubles, unlike the int resolutions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d8)]
        public virtual extern double TwainGetPhysicalHeight();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d9)]
        public virtual extern double TwainGetPhysicalWidth();

        /// <summary>
        /// TwainGetSourceCount and TwainGetSourceName form a count-then-number pair whose names
        /// TwainOpenSource accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301da)]
        public virtual extern int TwainGetSourceCount();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301db)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string TwainGetSourceName([In] int nSourceNo);

        /// <summary>
        /// Returns a TwainStatus enum and takes no argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301dc)]
        public virtual extern TwainStatus TwainGetState();

        /// <summary>
        /// Each of these queries returns a bool with no status behind it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301dd)]
        public virtual extern bool TwainIsAvailable();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301de)]
        public virtual extern bool TwainIsDuplexEnabled();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301df)]
        public virtual extern bool TwainIsPixelTypeAvailable([In] TwainPixelType nPixelType);

        /// <summary>
        /// TwainOpenDefaultSource takes nothing, while TwainOpenSource takes a source name as a
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e0)]
        public virtual extern bool TwainOpenDefaultSource();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e1)]
        public virtual extern bool TwainOpenSource([In, MarshalAs(UnmanagedType.BStr)] string sSourceName);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e2)]
        public virtual extern bool TwainResetImageLayout();

        /// <summary>
        /// hwnd defaults to 0 at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e3)]
        public virtual extern bool TwainSelectSource([In] int hwnd = 0);

        /// <summary>
        /// The auto setters each take a bool and return a bool; border detection, deskew and
        /// rotation each have an IsAvailable partner to query first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e4)]
        public virtual extern bool TwainSetAutoBrightness([In] bool bAutoBrightness);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e5)]
        public virtual extern bool TwainSetAutoFeed([In] bool bAutoFeed);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e6)]
        public virtual extern bool TwainSetAutomaticBorderDetection([In] bool bAutoBorderDetect);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e7)]
        public virtual extern bool TwainIsAutomaticBorderDetectionAvailable();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e8)]
        public virtual extern bool TwainSetAutomaticDeskew([In] bool bAutoDeskew);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e9)]
        public virtual extern bool TwainIsAutomaticDeskewAvailable();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ea)]
        public virtual extern bool TwainSetAutomaticRotation([In] bool bAutoRotate);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301eb)]
        public virtual extern bool TwainIsAutomaticRotationAvailable();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ec)]
        public virtual extern bool TwainSetAutoScan([In] bool bAutoScan);

        /// <summary>
        /// The current-value setters take ints or enums and report with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ed)]
        public virtual extern bool TwainSetCurrentBitDepth([In] int nBitDepth);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ee)]
        public virtual extern bool TwainSetCurrentBrightness([In] int nBrightnessValue);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ef)]
        public virtual extern bool TwainSetCurrentContrast([In] int nContrastValue);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f0)]
        public virtual extern bool TwainSetCurrentPixelType([In] TwainPixelType nPixelType);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
        public virtual extern bool TwainSetCurrentResolution([In] int nResolution);

        /// <summary>
        /// Two void setters for state in the object; neither reports a result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f2)]
        public virtual extern void TwainSetDebugMode([In] bool bDebugMode);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f3)]
        public virtual extern void TwainSetErrorMessage([In] bool bShowErrors);

        /// <summary>
        /// The layout is four doubles for left, top, right and bottom edges, not left, top, width
        /// and height as in the crop and draw members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        public virtual extern bool TwainSetImageLayout([In] double nLeft, [In] double nTop, [In] double nRight, [In] double nBottom);

        /// <summary>
        /// A void setter read back by TwainGetHideUI.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f5)]
        public virtual extern void TwainSetHideUI([In] bool bHide);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f6)]
        public virtual extern bool TwainSetIndicators([In] bool bShowIndicator);

        /// <summary>
        /// A void setter; the neighbouring setters return a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f7)]
        public virtual extern void TwainSetMultiTransfer([In] bool bMultiTransfer);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f8)]
        public virtual extern bool TwainSetPaperSize([In] TwainPaperSize nSize);

        /// <summary>
        /// The transfer count is an int with no managed check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f9)]
        public virtual extern bool TwainSetXferCount([In] int nXfers);

        /// <summary>
        /// hwnd defaults to 0 at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fa)]
        public virtual extern bool TwainShowSetupDialogSource([In] int hwnd = 0);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fb)]
        public virtual extern bool TwainUnloadSourceManager();

        /// <summary>
        /// Returns the version as a double, while GetGdiplusVersion returns a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fc)]
        public virtual extern double GetVersion();

        /// <summary>
        /// The picture is passed by reference; the destination path defaults to empty and the
        /// transparent colour to -1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fd)]
        public virtual extern int GetIcon([In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.StdPicture oInputPicture, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest = "", [In] int nRGBTransparentColor = -1);

        /// <summary>
        /// The local file path comes first, then host and remote path; login, password and port
        /// default as in CreateImageFromFTP.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fe)]
        public virtual extern GdPictureStatus UploadFileToFTP([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sHost, [In, MarshalAs(UnmanagedType.BStr)] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin = "", [In, MarshalAs(UnmanagedType.BStr)] string sPassword = "", [In] int nFTPPort = 21);

        /// <summary>
        /// A void setter taking an int size with no managed check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ff)]
        public virtual extern void SetHttpTransfertBufferSize([In] int nBuffersize);

        /// <summary>
        /// The colour is a required Colors value with no default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        public virtual extern GdPictureStatus ClearImage([In] Colors nColorARGB);

        /// <summary>
        /// A void setter for state in the object that the FTP members share.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        public virtual extern void SetFtpPassiveMode([In] bool bPassiveMode);

        /// <summary>
        /// Takes an image ID and returns a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        public virtual extern GdPictureStatus ForceImageValidation([In] int nImageID);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetGdiplusVersion();

        /// <summary>
        /// Takes no argument, so it can only report on an earlier call made on the same instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        public virtual extern GdPictureStatus GetStat();

        /// <summary>
        /// IsGrayscale and IsBitonal take no argument and return a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030205)]
        public virtual extern bool IsGrayscale();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030206)]
        public virtual extern bool IsBitonal();

        /// <summary>
        /// The confidence defaults to 98, lower than the 100 the border croppers use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030207)]
        public virtual extern bool IsBlank([In] int nConfidence = 98);

        /// <summary>
        /// Returns the handle as an int, the type the hwnd parameters in this class take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030208)]
        public virtual extern int GetDesktopHwnd();

        /// <summary>
        /// The key is a BSTR, and the result is a bool rather than a GdPictureStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        public virtual extern bool SetLicenseNumber([In, MarshalAs(UnmanagedType.BStr)] string sKey);

        /// <summary>
        /// LockStat and GetLicenseMode take no argument and read state held in the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020a)]
        public virtual extern bool LockStat();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020b)]
        public virtual extern int GetLicenseMode();

        /// <summary>
        /// Reads one palette entry by number as an int; together with ColorPaletteGetColorsCount it
        /// avoids the SAFEARRAY round trip of ColorPaletteGet.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        public virtual extern int ColorPaletteGetEntrie([In] int nEntrie);

        /// <summary>
        /// Two entry numbers as ints; swapping their order gives the same pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        public virtual extern GdPictureStatus ColorPaletteSwapEntries([In] int nEntrie1, [In] int nEntrie2);

        /// <summary>
        /// The Operators value comes after the destination rectangle and before the optional
        /// interpolation mode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        public virtual extern GdPictureStatus DrawImageOP([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] Operators nOperator, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// Destination rectangle, source rectangle, operator, then interpolation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030212)]
        public virtual extern GdPictureStatus DrawImageOPRect([In] int nImageID, [In] int nDstLeft, [In] int nDstTop, [In] int nDstWidth, [In] int nDstHeight, [In] int nSrcLeft, [In] int nSrcTop, [In] int nSrcWidth, [In] int nSrcHeight, [In] Operators nOperator, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// Returns an ImageColorSpaces enum and takes no argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030213)]
        public virtual extern ImageColorSpaces GetImageColorSpace();

        /// <summary>
        /// Checks a file by path rather than the image held in the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030214)]
        public virtual extern bool IsCMYKFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// Same destination and compression arguments as TiffMergeFiles, with the sources in one
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030215)]
        public virtual extern GdPictureStatus TiffMergeFileList([In, MarshalAs(UnmanagedType.BStr)] string sFilesList, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In] TifCompression nModeCompression = TifCompression.CompressionLZW);

        /// <summary>
        /// Takes an image ID but returns a GdPictureStatus, unlike CreateThumbnail, which returns
        /// an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030216)]
        public virtual extern GdPictureStatus GetResizedImage([In] int nImageID, [In] int nNewImageWidth, [In] int nNewImageHeight, [In] InterpolationMode nInterpolationMode = InterpolationMode.InterpolationModeBilinear);

        /// <summary>
        /// The ICC members either act on the image held in the object or, for the ToFile members,
        /// on a file named by path.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030217)]
        public virtual extern GdPictureStatus ICCExportToFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030218)]
        public virtual extern GdPictureStatus ICCRemove();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030219)]
        public virtual extern GdPictureStatus ICCAddFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021a)]
        public virtual extern bool ICCImageHasProfile();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021b)]
        public virtual extern GdPictureStatus ICCRemoveProfileToFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);

        /// <summary>
        /// Image path first, profile path second, both BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        public virtual extern GdPictureStatus ICCAddProfileToFile([In, MarshalAs(UnmanagedType.BStr)] string sImagePath, [In, MarshalAs(UnmanagedType.BStr)] string sProfilePath);

        /// <summary>
        /// The remap table is a by-reference SAFEARRAY and may be replaced by the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021d)]
        public virtual extern GdPictureStatus SetColorRemap([In, Out] ref Array arRemapTable);

        /// <summary>
        /// Each single-channel histogram member fills one by-reference array and returns a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        public virtual extern GdPictureStatus HistogramGetRed([In, Out] ref Array arHistoR);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021f)]
        public virtual extern GdPictureStatus HistogramGetGreen([In, Out] ref Array arHistoG);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        public virtual extern GdPictureStatus HistogramGetBlue([In, Out] ref Array arHistoB);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        public virtual extern GdPictureStatus HistogramGetAlpha([In, Out] ref Array arHistoA);

        /// <summary>
        /// The four arrays come in alpha, red, green, blue order, with alpha first, not last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        public virtual extern GdPictureStatus HistogramGetARGB([In, Out] ref Array arHistoA, [In, Out] ref Array arHistoR, [In, Out] ref Array arHistoG, [In, Out] ref Array arHistoB);

        /// <summary>
        /// Fills one array for the palette histogram, with the same by-reference passing as the
        /// channel members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030223)]
        public virtual extern GdPictureStatus HistogramGet8Bpp([In, Out] ref Array ArHistoPal);

        /// <summary>
        /// The DispIds of the last members jump past those of the members before them. Each call
        /// still binds only by its own DispId, so the gap has no effect on dispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030224)]
        public virtual extern void DisableGdimgplugCodecs([In] bool bDisable);
    }
}
