/*
 * Wraps a native COM imaging component so that .NET code can call it. The class is marked
 * ComImport, so constructing it asks COM to create the native object under the class GUID. Every
 * method is an extern whose body the runtime supplies by forwarding the call to that object, so no
 * state or logic lives on the managed side. Image, template, font and PDF-image handles come back
 * as plain ints from the create and add methods. Later calls take those ints back as nImageID,
 * nTemplateID, nFontID or nPdfImageNo. Methods with no target argument, such as the Fx effects,
 * the Pdf drawing calls and the Twain setters, act on state held by the component, so their
 * relative call order matters. Each MarshalAs attribute fixes the wire type: I4 for 32-bit ints
 * and enums, I2 for shorts, R4 and R8 for floats and doubles, U1 for bytes, BStr for strings, and
 * VariantBool for booleans.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// ComImport plus the Guid makes new cImagingClass() create the COM object registered under
    /// that CLSID and return a runtime-callable wrapper around it. ClassInterface(None) stops .NET
    /// from generating a class interface, so callers reach members through this class or through
    /// _cImaging and cImaging. TypeLibType 11 is 8 + 2 + 1, which sets the FPreDeclId, FCanCreate
    /// and FAppObject bits of TypeLibTypeFlags; the runtime keeps them only as type-library
    /// metadata. The class declares no fields, so it keeps no managed state between calls.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("3E3B6818-DEA6-4E5B-B2A3-DE436DC842CB"), TypeLibType((short) 11)]
    public class cImagingClass : _cImaging, cImaging
    {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime, used on every method here, means C# supplies
        /// no body; the runtime routes the call to the COM object. The Colors enum crosses as a
        /// 4-byte I4, so any int cast to Colors reaches the component unchecked. DispId 0x60030000
        /// is the lowest dispatch id in the class.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetTransparencyColor([MarshalAs(UnmanagedType.I4), In] Colors nColorARGB);
        /// <summary>
        /// The level is a plain 32-bit int with no managed range check, so any limit on accepted
        /// values is applied by the component, and the GdPictureStatus result is the way to learn
        /// whether it accepted the value.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetTransparency([MarshalAs(UnmanagedType.I4), In] int nTransparencyValue);
        /// <summary>
        /// The value crosses as a 32-bit int, so only whole percentage steps can be expressed; the
        /// GdPictureStatus result is the only success signal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        public virtual extern GdPicturePro5.GdPictureStatus SetBrightness([MarshalAs(UnmanagedType.I4), In] int nBrightnessPct);
        /// <summary>
        /// Has the same shape as SetBrightness: one I4 in and one status out, with nothing that
        /// names a target image, so the change applies to whatever image the component currently
        /// holds.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetContrast([MarshalAs(UnmanagedType.I4), In] int nContrastPct);
        /// <summary>
        /// The gamma factor is declared int, not float, so a fractional gamma has to be encoded as
        /// an integer in whatever form the component reads it.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetGammaCorrection([MarshalAs(UnmanagedType.I4), In] int nGammaFactor);
        /// <summary>
        /// Takes an int percentage like SetBrightness and SetContrast; check the returned status
        /// before assuming the pixels changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030005)]
        public virtual extern GdPicturePro5.GdPictureStatus SetSaturation([MarshalAs(UnmanagedType.I4), In] int nSaturationPct);
        /// <summary>
        /// The region is left, top, width, height, all I4, with extents rather than right and
        /// bottom edges, so a 100 by 50 area whose corner is at (10, 20) is passed as (10, 20, 100,
        /// 50).
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus CopyRegionToClipboard([In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Takes no arguments, so the image it copies is the one the component holds as current,
        /// which earlier calls such as SetNativeImage decide.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030007)]
        public virtual extern GdPicturePro5.GdPictureStatus CopyToClipboard();
        /// <summary>
        /// Returns void, so this call gives no way to learn whether anything was removed; callers
        /// that need a result must query the clipboard separately.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DeleteClipboardData();
        /// <summary>
        /// First of four parallel getters for C, M, Y and K; each takes no arguments and returns
        /// its flags as a bare int rather than through a status.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetColorChannelFlagsC();
        /// <summary>
        /// Dispatch id 0x6003000a is 0x60030000 plus 10; the ids are written in hex, so it follows
        /// 0x60030009 directly.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetColorChannelFlagsM();
        /// <summary>
        /// Like the C and M getters, this takes no image argument, so the int it returns reflects
        /// the component's current image state.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000b)]
        public virtual extern int GetColorChannelFlagsY();
        /// <summary>
        /// Last of the four channel-flag getters; read all four together when a complete set of
        /// CMYK flags is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)]
        public virtual extern int GetColorChannelFlagsK();
        /// <summary>
        /// The three offsets are signed 32-bit ints in red, green, blue order; because all three
        /// share one type, swapping two arguments compiles cleanly and adjusts the wrong channel.
        /// </summary>
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus AdjustRGB([MarshalAs(UnmanagedType.I4), In] int nRedAdjust, [In, MarshalAs(UnmanagedType.I4)] int nGreenAdjust, [MarshalAs(UnmanagedType.I4), In] int nBlueAdjust);
        /// <summary>
        /// Both colors are raw ints here, not the Colors enum, so packed values built with argb can
        /// be passed straight in; the source color comes before the destination color.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000e)]
        public virtual extern GdPicturePro5.GdPictureStatus SwapColor([In, MarshalAs(UnmanagedType.I4)] int nARGBColorSrc, [MarshalAs(UnmanagedType.I4), In] int nARGBColorDst);
        /// <summary>
        /// KeepRedComponent, KeepGreenComponent and KeepBlueComponent share one empty signature and
        /// differ only in their dispatch ids, 0x6003000f to 0x60030011.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000f)]
        public virtual extern GdPicturePro5.GdPictureStatus KeepRedComponent();
        /// <summary>
        /// Acts on the current image with no region or image argument; the GdPictureStatus result
        /// is the only report of success.
        /// </summary>
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus KeepGreenComponent();
        /// <summary>
        /// Completes the Keep trio; if the component holds several images, which one this changes
        /// depends on earlier calls, not on this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030011)]
        public virtual extern GdPicturePro5.GdPictureStatus KeepBlueComponent();
        /// <summary>
        /// Counterpart of KeepRedComponent with the same empty signature; the Remove trio's
        /// dispatch ids run from 0x60030012 to 0x60030014.
        /// </summary>
        [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus RemoveRedComponent();
        /// <summary>
        /// Same parameterless shape and status return as the other five channel methods around it.
        /// </summary>
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus RemoveGreenComponent();
        /// <summary>
        /// Last of the Remove trio; as with every method here, failure comes back as a
        /// GdPictureStatus value for the caller to test.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030014)]
        public virtual extern GdPicturePro5.GdPictureStatus RemoveBlueComponent();
        /// <summary>
        /// The factor is an R4 single-precision float, so 0.5f or 1.25f cross as 4-byte floats; the
        /// scale methods are declared blue, green, red, the reverse of AdjustRGB's argument order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030015)]
        public virtual extern GdPicturePro5.GdPictureStatus ScaleBlueComponent([In, MarshalAs(UnmanagedType.R4)] float nFactor);
        /// <summary>
        /// Takes the same R4 factor as the blue and red variants; a double in the caller must be
        /// narrowed to float before the call.
        /// </summary>
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ScaleGreenComponent([MarshalAs(UnmanagedType.R4), In] float nFactor);
        /// <summary>
        /// Third scale method; because the channel is chosen by the method and not by an argument,
        /// scaling all three channels takes three calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030017)]
        public virtual extern GdPicturePro5.GdPictureStatus ScaleRedComponent([In, MarshalAs(UnmanagedType.R4)] float nFactor);
        /// <summary>
        /// Five parameterless permutation methods follow; each name spells a channel order, and
        /// five is every reordering of three channels except the identity, since 3 × 2 × 1 = 6 and
        /// 6 − 1 = 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030018)]
        public virtual extern GdPicturePro5.GdPictureStatus SwapColorsRGBtoBRG();
        /// <summary>
        /// GBR and BRG are the two rotations of the three-letter order; the remaining three names,
        /// RBG, BGR and GRB, each exchange just two letters of RGB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030019)]
        public virtual extern GdPicturePro5.GdPictureStatus SwapColorsRGBtoGBR();
        /// <summary>
        /// One of the three orders in which only two letters move; red stays first in the name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001a)]
        public virtual extern GdPicturePro5.GdPictureStatus SwapColorsRGBtoRBG();
        /// <summary>
        /// Reverses the letter order of RGB; its dispatch id 0x6003001b sits between those of RBG
        /// and GRB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001b)]
        public virtual extern GdPicturePro5.GdPictureStatus SwapColorsRGBtoBGR();
        /// <summary>
        /// Last permutation; like the others it returns a status and takes nothing, so it always
        /// acts on the current image.
        /// </summary>
        [DispId(0x6003001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SwapColorsRGBtoGRB();
        /// <summary>
        /// Begins the ColorPalette group; these calls work on a palette, so IsPixelFormatIndexed
        /// can be queried first to see whether the current pixel format has one.
        /// </summary>
        [DispId(0x6003001d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ColorPaletteConvertToHalftone();
        /// <summary>
        /// The default -16777216 has the 32-bit bit pattern 0xFF000000: top byte 0xFF and the lower
        /// three bytes zero. GifSetTransparency declares the same default, and C# compiles it into
        /// each call site that omits the argument.
        /// </summary>
        [DispId(0x6003001e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ColorPaletteSetTransparentColor([In, MarshalAs(UnmanagedType.I4)] int nColorARGB=-16777216);
        /// <summary>
        /// Returns a raw int rather than the Colors enum, which ColorGetARGBFromARGBValue can split
        /// into bytes; call ColorPaletteHasTransparentColor first, because an int on its own cannot
        /// show whether any color is set.
        /// </summary>
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ColorPaletteGetTransparentColor();
        /// <summary>
        /// Marshaled back as a .NET bool; test it before trusting the value from
        /// ColorPaletteGetTransparentColor.
        /// </summary>
        [DispId(0x60030020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ColorPaletteHasTransparentColor();
        /// <summary>
        /// Both parameters are ref, so the component can replace the caller's Array with a new
        /// object and overwrite the count; read nEntriesCount after the call rather than assuming
        /// the old array length still holds.
        /// </summary>
        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ColorPaletteGet([In, Out] ref Array nARGBColorsArray, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nEntriesCount);
        /// <summary>
        /// The enum result crosses with default int marshaling, so a value outside the declared
        /// ColorPaletteType members still arrives as that enum type.
        /// </summary>
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.ColorPaletteType ColorPaletteGetType();
        /// <summary>
        /// Gives the entry count without fetching the Array, which is the cheap way to bound
        /// indexes passed to ColorPaletteGetEntrie or ColorPaletteSwapEntries.
        /// </summary>
        [DispId(0x60030023), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ColorPaletteGetColorsCount();
        /// <summary>
        /// Takes the palette by ref like ColorPaletteGet, so one Array variable can be fetched,
        /// edited and handed back.
        /// </summary>
        [DispId(0x60030024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ColorPaletteSet([In, Out] ref Array nARGBColorsArray);
        /// <summary>
        /// A pure color conversion with no image involved: three int inputs, three ref int outputs
        /// and a void return, so there is no status to check.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorRGBtoCMY([In, MarshalAs(UnmanagedType.I4)] int nRedValue, [MarshalAs(UnmanagedType.I4), In] int nGreenValue, [In, MarshalAs(UnmanagedType.I4)] int nBlueValue, [In, Out, MarshalAs(UnmanagedType.I4)] ref int nCyanReturn, [In, Out, MarshalAs(UnmanagedType.I4)] ref int nMagentaReturn, [MarshalAs(UnmanagedType.I4), In, Out] ref int nYellowReturn);
        /// <summary>
        /// Adds a fourth ref output for black; the outputs are ref rather than out, so C# requires
        /// initialized variables, for example int c = 0, m = 0, y = 0, k = 0.
        /// </summary>
        [DispId(0x60030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorRGBtoCMYK([In, MarshalAs(UnmanagedType.I4)] int nRedValue, [In, MarshalAs(UnmanagedType.I4)] int nGreenValue, [In, MarshalAs(UnmanagedType.I4)] int nBlueValue, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nCyanReturn, [MarshalAs(UnmanagedType.I4), Out, In] ref int nMagentaReturn, [MarshalAs(UnmanagedType.I4), Out, In] ref int nYellowReturn, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nBlackReturn);
        /// <summary>
        /// Runs the opposite direction to ColorRGBtoCMYK; black is the fourth input, and the three
        /// RGB results come back through ref ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030027)]
        public virtual extern void ColorCMYKtoRGB([In, MarshalAs(UnmanagedType.I4)] int nCyan, [MarshalAs(UnmanagedType.I4), In] int nMagenta, [MarshalAs(UnmanagedType.I4), In] int nYellow, [In, MarshalAs(UnmanagedType.I4)] int nBlack, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nRedReturn, [MarshalAs(UnmanagedType.I4), In, Out] ref int nGreenReturn, [In, Out, MarshalAs(UnmanagedType.I4)] ref int nBlueReturn);
        /// <summary>
        /// Three-channel form of ColorCMYKtoRGB without a black input; like it, this returns void
        /// and writes its results through ref parameters.
        /// </summary>
        [DispId(0x60030028), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorCMYtoRGB([In, MarshalAs(UnmanagedType.I4)] int nCyan, [MarshalAs(UnmanagedType.I4), In] int nMagenta, [In, MarshalAs(UnmanagedType.I4)] int nYellow, [Out, MarshalAs(UnmanagedType.I4), In] ref int nRedReturn, [MarshalAs(UnmanagedType.I4), In, Out] ref int nGreenReturn, [Out, MarshalAs(UnmanagedType.I4), In] ref int nBlueReturn);
        /// <summary>
        /// The inputs are U1 bytes, so each channel is limited to 0–255 at compile time; the three
        /// HSL results come back as ref R4 floats.
        /// </summary>
        [DispId(0x60030029), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorRGBtoHSL([In, MarshalAs(UnmanagedType.U1)] byte nRedValue, [In, MarshalAs(UnmanagedType.U1)] byte nGreenValue, [In, MarshalAs(UnmanagedType.U1)] byte nBlueValue, [Out, MarshalAs(UnmanagedType.R4), In] ref float nHueReturn, [MarshalAs(UnmanagedType.R4), Out, In] ref float nSaturationReturn, [Out, In, MarshalAs(UnmanagedType.R4)] ref float nLightnessReturn);
        /// <summary>
        /// Int-input twin of ColorRGBtoHSL; nothing on the managed side clamps the values, so an
        /// int such as 300 reaches the component unchanged.
        /// </summary>
        [DispId(0x6003002a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorRGBtoHSLl([MarshalAs(UnmanagedType.I4), In] int nRedValue, [In, MarshalAs(UnmanagedType.I4)] int nGreenValue, [In, MarshalAs(UnmanagedType.I4)] int nBlueValue, [In, Out, MarshalAs(UnmanagedType.R4)] ref float nHueReturn, [MarshalAs(UnmanagedType.R4), In, Out] ref float nSaturationReturn, [Out, In, MarshalAs(UnmanagedType.R4)] ref float nLightnessReturn);
        /// <summary>
        /// The outputs are ref bytes, so each RGB result is limited to 0–255; the HSL inputs are R4
        /// floats in hue, saturation, lightness order.
        /// </summary>
        [DispId(0x6003002b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorHSLtoRGB([In, MarshalAs(UnmanagedType.R4)] float nHueValue, [MarshalAs(UnmanagedType.R4), In] float nSaturationValue, [In, MarshalAs(UnmanagedType.R4)] float nLightnessValue, [Out, In, MarshalAs(UnmanagedType.U1)] ref byte nRedReturn, [Out, In, MarshalAs(UnmanagedType.U1)] ref byte nGreenReturn, [Out, MarshalAs(UnmanagedType.U1), In] ref byte nBlueReturn);
        /// <summary>
        /// Same conversion as ColorHSLtoRGB, but the results come back as ref ints, which suits
        /// callers that store channels in int variables.
        /// </summary>
        [DispId(0x6003002c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorHSLtoRGBl([In, MarshalAs(UnmanagedType.R4)] float nHueValue, [In, MarshalAs(UnmanagedType.R4)] float nSaturationValue, [In, MarshalAs(UnmanagedType.R4)] float nLightnessValue, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nRedReturn, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nGreenReturn, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nBlueReturn);
        /// <summary>
        /// Splits one packed int into three ref byte channels; ColorGetRGBFromRGBValuel returns the
        /// same channels as ints.
        /// </summary>
        [DispId(0x6003002d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorGetRGBFromRGBValue([MarshalAs(UnmanagedType.I4), In] int nRGBValue, [In, MarshalAs(UnmanagedType.U1), Out] ref byte nRed, [MarshalAs(UnmanagedType.U1), In, Out] ref byte nGreen, [In, MarshalAs(UnmanagedType.U1), Out] ref byte nBlue);
        /// <summary>
        /// Int-output twin of ColorGetRGBFromRGBValue; the caller's three int variables must be
        /// initialized because they are ref.
        /// </summary>
        [DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorGetRGBFromRGBValuel([MarshalAs(UnmanagedType.I4), In] int nRGBValue, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nRed, [In, Out, MarshalAs(UnmanagedType.I4)] ref int nGreen, [MarshalAs(UnmanagedType.I4), Out, In] ref int nBlue);
        /// <summary>
        /// Alpha comes out first, then red, green and blue, the same order as the four parameters
        /// of argb.
        /// </summary>
        [DispId(0x6003002f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorGetARGBFromARGBValue([MarshalAs(UnmanagedType.I4), In] int nARGBValue, [Out, In, MarshalAs(UnmanagedType.U1)] ref byte nAlpha, [MarshalAs(UnmanagedType.U1), Out, In] ref byte nRed, [Out, In, MarshalAs(UnmanagedType.U1)] ref byte nGreen, [MarshalAs(UnmanagedType.U1), In, Out] ref byte nBlue);
        /// <summary>
        /// Same split as ColorGetARGBFromARGBValue, with each of the four channels returned through
        /// a ref int instead of a ref byte.
        /// </summary>
        [DispId(0x60030030), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ColorGetARGBFromARGBValuel([In, MarshalAs(UnmanagedType.I4)] int nARGBValue, [In, Out, MarshalAs(UnmanagedType.I4)] ref int nAlpha, [MarshalAs(UnmanagedType.I4), Out, In] ref int nRed, [MarshalAs(UnmanagedType.I4), Out, In] ref int nGreen, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nBlue);
        /// <summary>
        /// Packs four channel ints into one int; the result suits parameters that take raw ARGB
        /// ints, such as SwapColor and PixelSetColor, rather than those typed as Colors.
        /// </summary>
        [DispId(0x60030031), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int argb([MarshalAs(UnmanagedType.I4), In] int nAlpha, [In, MarshalAs(UnmanagedType.I4)] int nRed, [MarshalAs(UnmanagedType.I4), In] int nGreen, [MarshalAs(UnmanagedType.I4), In] int nBlue);
        /// <summary>
        /// The three-channel counterpart of argb, with no alpha argument; its int result matches
        /// the nRGBColor parameters of the Pdf drawing and the emboss and engrave methods.
        /// </summary>
        [DispId(0x60030032), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetRGB([In, MarshalAs(UnmanagedType.I4)] int nRed, [MarshalAs(UnmanagedType.I4), In] int nGreen, [In, MarshalAs(UnmanagedType.I4)] int nBlue);
        /// <summary>
        /// The defaults are confidence 100 and skip count 0, so CropWhiteBorders() sends exactly
        /// the same call as CropWhiteBorders(100, 0); C# compiles these defaults into the caller.
        /// </summary>
        [DispId(0x60030033), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus CropWhiteBorders([MarshalAs(UnmanagedType.I4), In] int nConfidence=100, [MarshalAs(UnmanagedType.I4), In] int nSkipLinesCount=0);
        /// <summary>
        /// Has the same defaults and argument order as CropWhiteBorders, so the two can be swapped
        /// at a call site without touching the arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030034)]
        public virtual extern GdPicturePro5.GdPictureStatus CropBlackBorders([In, MarshalAs(UnmanagedType.I4)] int nConfidence=100, [MarshalAs(UnmanagedType.I4), In] int nSkipLinesCount=0);
        /// <summary>
        /// Takes no arguments, so any confidence or reference setting it uses is fixed on the
        /// component side; CropBordersEX exposes them as parameters.
        /// </summary>
        [DispId(0x60030035), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus CropBorders();
        /// <summary>
        /// nConfidence has no default but nPixelReference defaults to 1, so CropBordersEX(90) sends
        /// (90, 1).
        /// </summary>
        [DispId(0x60030036), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus CropBordersEX([MarshalAs(UnmanagedType.I4), In] int nConfidence, [MarshalAs(UnmanagedType.I4), In] int nPixelReference=1);
        /// <summary>
        /// The order is left, top, width, height, all I4; (10, 20, 100, 50) describes a 100 by 50
        /// area whose top-left corner is at (10, 20).
        /// </summary>
        [DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus Crop([In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// CropTop, CropBottom, CropLeft and CropRight share this one-int signature; the edge is
        /// chosen by the method, not by an argument.
        /// </summary>
        [DispId(0x60030038), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus CropTop([MarshalAs(UnmanagedType.I4), In] int nLines);
        /// <summary>
        /// Same single-int shape as CropTop; the status result tells whether the crop was applied.
        /// </summary>
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus CropBottom([MarshalAs(UnmanagedType.I4), In] int nLines);
        /// <summary>
        /// Uses the same nLines parameter name and type as the top and bottom variants.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003a)]
        public virtual extern GdPicturePro5.GdPictureStatus CropLeft([MarshalAs(UnmanagedType.I4), In] int nLines);
        /// <summary>
        /// Last of the single-edge crops; trimming all four edges this way takes four separate
        /// calls, each returning its own status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003b)]
        public virtual extern GdPicturePro5.GdPictureStatus CropRight([MarshalAs(UnmanagedType.I4), In] int nLines);
        /// <summary>
        /// The device-context handle crosses as a 4-byte I4 int; the destination box is left, top,
        /// width, height, and omitting the last argument selects InterpolationModeBilinear.
        /// </summary>
        [DispId(0x6003003c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DisplayImageOnHDC([In, MarshalAs(UnmanagedType.I4)] int nHDC, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstWidth, [In, MarshalAs(UnmanagedType.I4)] int nDstHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Same layout as DisplayImageOnHDC with a window handle in place of the DC; both handles
        /// cross as 4-byte ints.
        /// </summary>
        [DispId(0x6003003d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DisplayImageOnHwnd([MarshalAs(UnmanagedType.I4), In] int nHWND, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstWidth, [MarshalAs(UnmanagedType.I4), In] int nDstHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes nine ints after the handle: destination left, top, width, height, then source
        /// left, top, width, height. Sizing the two boxes differently, such as a 100 by 100 source
        /// and a 200 by 200 destination, asks for a scaled draw.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DisplayImageRectOnHDC([In, MarshalAs(UnmanagedType.I4)] int nHDC, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstWidth, [In, MarshalAs(UnmanagedType.I4)] int nDstHeight, [MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nSrcWidth, [MarshalAs(UnmanagedType.I4), In] int nSrcHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Window-handle variant of DisplayImageRectOnHDC with the same destination-then-source
        /// rectangle order and the same bilinear default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003f)]
        public virtual extern GdPicturePro5.GdPictureStatus DisplayImageRectOnHwnd([In, MarshalAs(UnmanagedType.I4)] int nHWND, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstWidth, [MarshalAs(UnmanagedType.I4), In] int nDstHeight, [In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nSrcWidth, [MarshalAs(UnmanagedType.I4), In] int nSrcHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// EAN-13 sets the check digit from the first twelve digits, weighted 1, 3, 1, 3 from the
        /// left. For 400638133393 the weighted sum is 89, so the digit is 1 because 89 + 1 = 90 is
        /// a multiple of 10. The method returns its result as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030040)]
        public virtual extern string BarCodeGetChecksumEAN13([MarshalAs(UnmanagedType.BStr), In] string sCode);
        /// <summary>
        /// Reports a bool rather than a status; under the EAN-13 rule the full code 4006381333931
        /// passes, because its weighted sum including the check digit is 90.
        /// </summary>
        [DispId(0x60030041), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool BarCodeIsValidEAN13([MarshalAs(UnmanagedType.BStr), In] string sCode);
        /// <summary>
        /// String in and string out, with no status; the returned string is the only result the
        /// caller receives.
        /// </summary>
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string BarCodeGetChecksum25i([MarshalAs(UnmanagedType.BStr), In] string sCode);
        /// <summary>
        /// Same string-to-string shape as BarCodeGetChecksum25i, so an unusable code cannot be
        /// reported through a status code here.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string BarCodeGetChecksum39([MarshalAs(UnmanagedType.BStr), In] string sCode);
        /// <summary>
        /// Draws at a left, top position with a given height, and no width parameter is taken.
        /// bAddCheckSum defaults to false and crosses as VARIANT_BOOL, where true is -1 and false
        /// is 0; the color defaults to Colors.black.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030044)]
        public virtual extern GdPicturePro5.GdPictureStatus BarCodeDraw25i([MarshalAs(UnmanagedType.BStr), In] string sCode, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nHeight, [MarshalAs(UnmanagedType.VariantBool), In] bool bAddCheckSum=false, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black);
        /// <summary>
        /// Has the same argument layout and defaults as BarCodeDraw25i, so switching symbologies
        /// needs only the method name changed.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus BarCodeDraw39([MarshalAs(UnmanagedType.BStr), In] string sCode, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nHeight, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAddCheckSum=false, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black);
        /// <summary>
        /// Has no bAddCheckSum parameter, unlike the 25i and 39 draws, so the optional color is the
        /// fifth argument here rather than the sixth.
        /// </summary>
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus BarCodeDraw128([MarshalAs(UnmanagedType.BStr), In] string sCode, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black);
        /// <summary>
        /// nFontSize defaults to 0 and comes before the color, so passing a color by position also
        /// requires a font size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030047)]
        public virtual extern GdPicturePro5.GdPictureStatus BarCodeDrawEAN13([MarshalAs(UnmanagedType.BStr), In] string sCode, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nHeight, [In, MarshalAs(UnmanagedType.I4)] int nFontSize=0, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black);
        /// <summary>
        /// Draws the image named by the nImageID handle into the destination box; the interpolation
        /// mode defaults to bilinear.
        /// </summary>
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImage([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nDstWidth, [In, MarshalAs(UnmanagedType.I4)] int nDstHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The transparency level comes second, before the rectangle, as a plain int with no
        /// managed range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004a)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageTransparency([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nTransparency, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstWidth, [MarshalAs(UnmanagedType.I4), In] int nDstHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The transparent color is a Colors enum crossing as an I4 and, like the level in
        /// DrawImageTransparency, it comes before the rectangle.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004b)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageTransparencyColor([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nTransparentColor, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nDstWidth, [In, MarshalAs(UnmanagedType.I4)] int nDstHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// The clip outline arrives as an Array passed by ref rather than as separate ints, so its
        /// element layout and type must match what the component reads.
        /// </summary>
        [DispId(0x6003004c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageClipped([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, Out] ref Array arPoints);
        /// <summary>
        /// The destination rectangle comes before the source rectangle, as in
        /// DisplayImageRectOnHDC; the source box picks which part of nImageID's pixels is drawn.
        /// </summary>
        [DispId(0x6003004d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageRect([MarshalAs(UnmanagedType.I4), In] int nImageID, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nDstWidth, [MarshalAs(UnmanagedType.I4), In] int nDstHeight, [MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nSrcWidth, [MarshalAs(UnmanagedType.I4), In] int nSrcHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes three destination points, each a left and top pair numbered 1 to 3. bAntiAlias
        /// comes after the interpolation mode, so setting it by position also requires a mode; a
        /// named argument avoids that.
        /// </summary>
        [DispId(0x6003004e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageSkewing([MarshalAs(UnmanagedType.I4), In] int nImageID, [MarshalAs(UnmanagedType.I4), In] int nDstLeft1, [In, MarshalAs(UnmanagedType.I4)] int nDstTop1, [MarshalAs(UnmanagedType.I4), In] int nDstLeft2, [In, MarshalAs(UnmanagedType.I4)] int nDstTop2, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft3, [In, MarshalAs(UnmanagedType.I4)] int nDstTop3, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// The angles are R4 floats while the box and pen width are ints; start comes before sweep,
        /// and the optional color and anti-alias flags follow the required pen width.
        /// </summary>
        [DispId(0x6003004f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawArc([In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight, [In, MarshalAs(UnmanagedType.R4)] float nStartAngle, [MarshalAs(UnmanagedType.R4), In] float nSweepAngle, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// Takes four points as eight ints in left and top pairs, which is the number of points a
        /// cubic Bezier needs: two endpoints and two control points. Pen width follows them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030050)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawBezier([In, MarshalAs(UnmanagedType.I4)] int nLeft1, [In, MarshalAs(UnmanagedType.I4)] int nTop1, [MarshalAs(UnmanagedType.I4), In] int nLeft2, [MarshalAs(UnmanagedType.I4), In] int nTop2, [MarshalAs(UnmanagedType.I4), In] int nLeft3, [In, MarshalAs(UnmanagedType.I4)] int nTop3, [MarshalAs(UnmanagedType.I4), In] int nLeft4, [MarshalAs(UnmanagedType.I4), In] int nTop4, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Here the color is required and the pen width optional with a default of 1, the reverse
        /// of DrawLine, where pen width is required and color defaults to black.
        /// </summary>
        [DispId(0x60030051), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawCircle([In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDiameter, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB, [MarshalAs(UnmanagedType.I4), In] int nPenWidth=1, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// The points arrive in an Array by ref; the pen width is required, while the color and
        /// anti-aliasing are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030052)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawCurves([In, Out] ref Array arPoints, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// Takes the bounding box as width and height, then a required color and a pen width that
        /// defaults to 1; DrawCircle is the same with one diameter used for both sides.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030053)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawEllipse([MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB, [MarshalAs(UnmanagedType.I4), In] int nPenWidth=1, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Filled shapes take no pen width; the color is required here but optional in
        /// DrawFillRectangle.
        /// </summary>
        [DispId(0x60030054), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawFillCircle([MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDiameter, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Same argument pattern as DrawFillCircle, with separate width and height for the bounding
        /// box.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030055)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawFillEllipse([MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// The color defaults to Colors.black, so DrawFillRectangle(0, 0, w, h) paints in that
        /// color.
        /// </summary>
        [DispId(0x60030056), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawFillRectangle([MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// nEndColor is a ref parameter while nStartColor is by value, so the end color must be a
        /// Colors variable; a literal or constant will not compile in that position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030057)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawGradientCurves([In, Out] ref Array arPoints, [In, MarshalAs(UnmanagedType.I4)] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nStartColor, [In, MarshalAs(UnmanagedType.I4), Out] ref GdPicturePro5.Colors nEndColor, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// Both gradient end colors are by value here; the line runs from (nSrcLeft, nSrcTop) to
        /// (nDstLeft, nDstTop).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030058)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawGradientLine([MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nStartColor, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nEndColor, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// The horizontal and vertical steps are separate ints, so cells need not be square; this
        /// method has no anti-alias flag.
        /// </summary>
        [DispId(0x60030059), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawGrid([In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight, [In, MarshalAs(UnmanagedType.I4)] int nHorizontalStep, [MarshalAs(UnmanagedType.I4), In] int nVerticalStep, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black);
        /// <summary>
        /// Pen width is required and the color defaults to Colors.black; the endpoints are given
        /// source first, then destination.
        /// </summary>
        [DispId(0x6003005a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawLine([In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Has exactly the same signature as DrawLine, so only the method, with dispatch id
        /// 0x6003005b, selects the arrow form.
        /// </summary>
        [DispId(0x6003005b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawLineArrow([MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Pen width is required here, unlike DrawEllipse where it defaults to 1; the color default
        /// is Colors.black.
        /// </summary>
        [DispId(0x6003005c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawRectangle([MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight, [MarshalAs(UnmanagedType.I4), In] int nPenWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// The angle comes first, as an R4 float, ahead of the rectangle, which is the reverse of
        /// the non-rotated draws where position comes first.
        /// </summary>
        [DispId(0x6003005d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawRotatedFillRectangle([MarshalAs(UnmanagedType.R4), In] float nAngle, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Outline counterpart of DrawRotatedFillRectangle; its extra pen-width int sits between
        /// the rectangle and the color.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003005e)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawRotatedRectangle([MarshalAs(UnmanagedType.R4), In] float nAngle, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight, [In, MarshalAs(UnmanagedType.I4)] int nPenWidth, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Takes two radii, a hot point and an R4 focus scale; both colors are required, and this
        /// method has no anti-alias flag.
        /// </summary>
        [DispId(0x6003005f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawSpotLight([In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nRadiusX, [In, MarshalAs(UnmanagedType.I4)] int nRadiusY, [MarshalAs(UnmanagedType.I4), In] int nHotX, [MarshalAs(UnmanagedType.I4), In] int nHotY, [MarshalAs(UnmanagedType.R4), In] float nFocusScale, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nStartColor, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nEndColor);
        /// <summary>
        /// The texture is read from a file path passed as a BSTR rather than from an image handle,
        /// so the path must resolve wherever the component runs.
        /// </summary>
        [DispId(0x60030060), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawTexturedLine([MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nPenWidth, [MarshalAs(UnmanagedType.BStr), In] string sTextureFilePath, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// The angle comes first as R4. The font name defaults to the literal "Arial" and the style
        /// to FontStyleRegular. C# named arguments let a caller set only bAntiAlias without
        /// restating every default before it.
        /// </summary>
        [DispId(0x60030061), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawRotatedText([MarshalAs(UnmanagedType.R4), In] float nAngle, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Adds nBackColor after the font name, with a default of Colors.White, just before
        /// bAntiAlias.
        /// </summary>
        [DispId(0x60030062), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawRotatedTextBackColor([MarshalAs(UnmanagedType.R4), In] float nAngle, [In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nColorARGB=GdPicturePro5.Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBackColor=GdPicturePro5.Colors.White, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// The text color parameter is named nTextARGBColor but is still the Colors enum; the
        /// remaining defaults match DrawRotatedText.
        /// </summary>
        [DispId(0x60030063), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawText([In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nFontSize, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nTextARGBColor=GdPicturePro5.Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Takes the font name before the size, the reverse of the draw methods, where size comes
        /// before name; all four arguments are required and the result is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030064)]
        public virtual extern float GetTextHeight([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.FontStyle nFontStyle);
        /// <summary>
        /// The float result lets widths be fractional; together with GetTextHeight it gives the
        /// size of the box a string needs before DrawTextBox is called.
        /// </summary>
        [DispId(0x60030065), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float GetTextWidth([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.BStr)] string sFontName, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle);
        /// <summary>
        /// Same as DrawText with an extra nBackColor, default Colors.White, placed after the font
        /// name.
        /// </summary>
        [DispId(0x60030066), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawTextBackColor([In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nTextARGBColor=GdPicturePro5.Colors.black, [MarshalAs(UnmanagedType.BStr), In] string sFontName="Arial", [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nBackColor=GdPicturePro5.Colors.White, [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// nAlignment defaults to 1 and bDrawTextBox to false; the box is given as left, top,
        /// width, height before the font size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030067)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawTextBox([MarshalAs(UnmanagedType.BStr), In] string sText, [MarshalAs(UnmanagedType.I4), In] int nLeft, [In, MarshalAs(UnmanagedType.I4)] int nTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight, [MarshalAs(UnmanagedType.I4), In] int nFontSize, [MarshalAs(UnmanagedType.I4), In] int nAlignment=1, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nTextARGBColor=GdPicturePro5.Colors.black, [In, MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", [In, MarshalAs(UnmanagedType.VariantBool)] bool bDrawTextBox=false, [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Both gradient colors come before the font size here, whereas DrawText puts the size
        /// first and has a single color.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030068)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawTextGradient([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nStartColor, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nEndColor, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [In, MarshalAs(UnmanagedType.BStr)] string sFontName="Arial", [In, MarshalAs(UnmanagedType.VariantBool)] bool bAntiAlias=false);
        /// <summary>
        /// Takes the texture from a file path, as DrawTexturedLine does; the path comes before the
        /// font size.
        /// </summary>
        [DispId(0x60030069), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawTextTexture([MarshalAs(UnmanagedType.BStr), In] string sText, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.BStr), In] string sTextureFilePath, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [MarshalAs(UnmanagedType.BStr), In] string sFontName="Arial", [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Same as DrawTextTexture except that the texture is an image handle int instead of a file
        /// path.
        /// </summary>
        [DispId(0x6003006a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawTextTextureFromGdPictureImage([MarshalAs(UnmanagedType.BStr), In] string sText, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.FontStyle nFontStyle=GdPicturePro5.FontStyle.FontStyleRegular, [MarshalAs(UnmanagedType.BStr), In] string sFontName="Arial", [MarshalAs(UnmanagedType.VariantBool), In] bool bAntiAlias=false);
        /// <summary>
        /// Void and parameterless, so it returns no status; FiltersToZone is its counterpart, which
        /// takes a rectangle instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006b)]
        public virtual extern void FiltersToImage();
        /// <summary>
        /// The zone is left, top, width, height, like Crop; this call returns void, so it reports
        /// nothing about the rectangle.
        /// </summary>
        [DispId(0x6003006c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FiltersToZone([MarshalAs(UnmanagedType.I4), In] int nLeft, [MarshalAs(UnmanagedType.I4), In] int nTop, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// The nine values, numbered 1 to 9, go in as separate I4s; the int result is the kind of
        /// value MatrixFilter3x3x's two matrix parameters take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006d)]
        public virtual extern int MatrixCreate3x3x([In, MarshalAs(UnmanagedType.I4)] int n1PixelValue, [In, MarshalAs(UnmanagedType.I4)] int n2PixelValue, [MarshalAs(UnmanagedType.I4), In] int n3PixelValue, [In, MarshalAs(UnmanagedType.I4)] int n4PixelValue, [MarshalAs(UnmanagedType.I4), In] int n5PixelValue, [MarshalAs(UnmanagedType.I4), In] int n6PixelValue, [MarshalAs(UnmanagedType.I4), In] int n7PixelValue, [In, MarshalAs(UnmanagedType.I4)] int n8PixelValue, [In, MarshalAs(UnmanagedType.I4)] int n9PixelValue);
        /// <summary>
        /// Takes two matrices by their int values, IN first and OUT second, both produced by
        /// MatrixCreate3x3x.
        /// </summary>
        [DispId(0x6003006e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus MatrixFilter3x3x([MarshalAs(UnmanagedType.I4), In] int nMatrix3x3xIN, [In, MarshalAs(UnmanagedType.I4)] int nMatrix3x3xOUT);
        /// <summary>
        /// The Fx effect methods from here on take no image argument and return a GdPictureStatus,
        /// so each one acts on the component's current image.
        /// </summary>
        [DispId(0x6003006f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxParasite();
        /// <summary>
        /// Parameterless dilation effect; FxDilate has the same signature under its own dispatch
        /// id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030070)]
        public virtual extern GdPicturePro5.GdPictureStatus FxDilate8();
        /// <summary>
        /// The factor is an R4 float, so a double in the caller must be narrowed first; FxSwirl has
        /// the same signature.
        /// </summary>
        [DispId(0x60030071), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxTwirl([In, MarshalAs(UnmanagedType.R4)] float nFactor);
        /// <summary>
        /// Same single-float signature as FxTwirl; which effect runs depends only on the method
        /// called.
        /// </summary>
        [DispId(0x60030072), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxSwirl([In, MarshalAs(UnmanagedType.R4)] float nFactor);
        /// <summary>
        /// No parameters; the status result is the only feedback.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030073)]
        public virtual extern GdPicturePro5.GdPictureStatus FxMirrorRounded();
        /// <summary>
        /// Wave width comes before height, both as ints; FxvWaves takes the same pair in the same
        /// order.
        /// </summary>
        [DispId(0x60030074), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxhWaves([In, MarshalAs(UnmanagedType.I4)] int nWidthWave, [MarshalAs(UnmanagedType.I4), In] int nHeightWave);
        /// <summary>
        /// Same two-int signature as FxhWaves, so swapping the two effects needs no argument
        /// changes.
        /// </summary>
        [DispId(0x60030075), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxvWaves([In, MarshalAs(UnmanagedType.I4)] int nWidthWave, [In, MarshalAs(UnmanagedType.I4)] int nHeightWave);
        /// <summary>
        /// No strength argument is exposed, so repeated calls are the only way to apply more blur
        /// through this method.
        /// </summary>
        [DispId(0x60030076), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxBlur();
        /// <summary>
        /// Parameterless effect with a status result, like its neighbours.
        /// </summary>
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxScanLine();
        /// <summary>
        /// Takes no tone arguments; FxColorize is the variant with hue, saturation and luminosity
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030078)]
        public virtual extern GdPicturePro5.GdPictureStatus FxSepia();
        /// <summary>
        /// FxColorize() sends hue 0, saturation 50 and luminosity 100, all as R4 floats, because
        /// those defaults are compiled into the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030079)]
        public virtual extern GdPicturePro5.GdPictureStatus FxColorize([MarshalAs(UnmanagedType.R4), In] float nHue=0f, [MarshalAs(UnmanagedType.R4), In] float nSaturation=50f, [In, MarshalAs(UnmanagedType.R4)] float nLuminosity=100f);
        /// <summary>
        /// Same empty signature as FxDilate8, under a different dispatch id.
        /// </summary>
        [DispId(0x6003007a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxDilate();
        /// <summary>
        /// Takes no range arguments, so any limits it uses come from the image itself or from the
        /// component.
        /// </summary>
        [DispId(0x6003007b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxStretchContrast();
        /// <summary>
        /// Parameterless; the status tells whether the current pixel format was accepted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007c)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEqualizeIntensity();
        /// <summary>
        /// No arguments; the effect covers whatever image is current.
        /// </summary>
        [DispId(0x6003007d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxNegative();
        /// <summary>
        /// Parameterless effect returning GdPictureStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007e)]
        public virtual extern GdPicturePro5.GdPictureStatus FxFire();
        /// <summary>
        /// Takes no coordinates, so there is no way here to aim it at a region; FiltersToZone is
        /// the shown way to limit a zone.
        /// </summary>
        [DispId(0x6003007f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxRedEyesCorrection();
        /// <summary>
        /// The soften amount is an int; ConvertBitonalToGrayScale takes a parameter of the same
        /// name, where it defaults to 100.
        /// </summary>
        [DispId(0x60030080), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxSoften([MarshalAs(UnmanagedType.I4), In] int nSoftenValue);
        /// <summary>
        /// The plain emboss; FxEmbossColor is the same effect with an extra color int.
        /// </summary>
        [DispId(0x60030081), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEmboss();
        /// <summary>
        /// nRGBColor is a raw int rather than the Colors enum, which matches what GetRGB returns.
        /// </summary>
        [DispId(0x60030082), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEmbossColor([MarshalAs(UnmanagedType.I4), In] int nRGBColor);
        /// <summary>
        /// Parameterless; the More variants pair with their Color versions just as FxEmboss does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030083)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEmbossMore();
        /// <summary>
        /// Same raw nRGBColor int as FxEmbossColor.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030084)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEmbossMoreColor([In, MarshalAs(UnmanagedType.I4)] int nRGBColor);
        /// <summary>
        /// Plain engrave; FxEngraveColor adds a color int.
        /// </summary>
        [DispId(0x60030085), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEngrave();
        /// <summary>
        /// Takes the color as a raw int, like the emboss Color variants.
        /// </summary>
        [DispId(0x60030086), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEngraveColor([MarshalAs(UnmanagedType.I4), In] int nRGBColor);
        /// <summary>
        /// Parameterless counterpart of FxEngraveMoreColor.
        /// </summary>
        [DispId(0x60030087), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEngraveMore();
        /// <summary>
        /// Last of the emboss and engrave family, with the same single raw color int.
        /// </summary>
        [DispId(0x60030088), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEngraveMoreColor([In, MarshalAs(UnmanagedType.I4)] int nRGBColor);
        /// <summary>
        /// No strength argument; the status reports the outcome.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030089)]
        public virtual extern GdPicturePro5.GdPictureStatus FxEdgeEnhance();
        /// <summary>
        /// Parameterless effect returning a status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008a)]
        public virtual extern GdPicturePro5.GdPictureStatus FxConnectedContour();
        /// <summary>
        /// No amount or seed argument is exposed through this method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008b)]
        public virtual extern GdPicturePro5.GdPictureStatus FxAddNoise();
        /// <summary>
        /// Parameterless; FxConnectedContour is a separately dispatched variant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008c)]
        public virtual extern GdPicturePro5.GdPictureStatus FxContour();
        /// <summary>
        /// No arguments; the result is a GdPictureStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008d)]
        public virtual extern GdPicturePro5.GdPictureStatus FxRelief();
        /// <summary>
        /// Erosion counterpart of FxDilate, with the same empty signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008e)]
        public virtual extern GdPicturePro5.GdPictureStatus FxErode();
        /// <summary>
        /// FxSharpenMore is the separate, stronger-named variant; neither takes an amount.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008f)]
        public virtual extern GdPicturePro5.GdPictureStatus FxSharpen();
        /// <summary>
        /// Same empty signature as FxSharpen.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030090)]
        public virtual extern GdPicturePro5.GdPictureStatus FxSharpenMore();
        /// <summary>
        /// No arguments; FxDiffuseMore is the paired variant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030091)]
        public virtual extern GdPicturePro5.GdPictureStatus FxDiffuse();
        /// <summary>
        /// Parameterless, like FxDiffuse.
        /// </summary>
        [DispId(0x60030092), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxDiffuseMore();
        /// <summary>
        /// No smoothing amount is exposed.
        /// </summary>
        [DispId(0x60030093), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxSmooth();
        /// <summary>
        /// Parameterless effect returning a status.
        /// </summary>
        [DispId(0x60030094), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxAqua();
        /// <summary>
        /// No block-size argument is exposed.
        /// </summary>
        [DispId(0x60030095), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxPixelize();
        /// <summary>
        /// Converts in place with no argument; ConvertTo8BppGrayScale is the separate pixel-format
        /// conversion.
        /// </summary>
        [DispId(0x60030096), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxGrayscale();
        /// <summary>
        /// nMode is a 16-bit I2 short with a default of 1; apart from this, only CreateNewImage's
        /// pixel format and PrintSetOrientation use I2 in this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030097)]
        public virtual extern GdPicturePro5.GdPictureStatus FxBlackNWhite([MarshalAs(UnmanagedType.I2), In] short nMode=1);
        /// <summary>
        /// Takes the threshold as an I4 instead of a mode; the parameter name is used as it is
        /// written.
        /// </summary>
        [DispId(0x60030098), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus FxBlackNWhiteT([In, MarshalAs(UnmanagedType.I4)] int nTreshold);
        /// <summary>
        /// DrawText and the measurement methods take font sizes with no unit argument, so the unit
        /// set here is state the component holds for those later calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030099)]
        public virtual extern void FontSetUnit([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.UnitMode nUnitMode);
        /// <summary>
        /// Returns the unit set by FontSetUnit, as the UnitMode enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009a)]
        public virtual extern GdPicturePro5.UnitMode FontGetUnit();
        /// <summary>
        /// Gives the number of fonts FontGetName can report; whether indexes start at 0 or 1 is the
        /// component's rule.
        /// </summary>
        [DispId(0x6003009b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int FontGetCount();
        /// <summary>
        /// Takes a font number bounded by FontGetCount and returns the name as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009c)]
        public virtual extern string FontGetName([In, MarshalAs(UnmanagedType.I4)] int nFontNo);
        /// <summary>
        /// Check this before drawing with a non-regular FontStyle in a given font; the result is a
        /// bool.
        /// </summary>
        [DispId(0x6003009d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool FontIsStyleAvailable([In, MarshalAs(UnmanagedType.BStr)] string sFontName, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.FontStyle nFontStyle);
        /// <summary>
        /// Returns the width as an int with no image argument, so it describes the current image.
        /// </summary>
        [DispId(0x6003009e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetWidth();
        /// <summary>
        /// Height counterpart of GetWidth, with no arguments and an int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009f)]
        public virtual extern int GetHeight();
        /// <summary>
        /// Returns a float. Physical size follows from pixels and resolution: 300 pixels at 300
        /// dots per inch is one inch, or 25.4 mm.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a0)]
        public virtual extern float GetHeightMM();
        /// <summary>
        /// Width counterpart of GetHeightMM, also returned as a float.
        /// </summary>
        [DispId(0x600300a1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float GetWidthMM();
        /// <summary>
        /// Returns the format as a string, not an enum, so callers compare text.
        /// </summary>
        [DispId(0x600300a2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetImageFormat();
        /// <summary>
        /// Gives the text form of what GetPixelFormat returns as an enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a3)]
        public virtual extern string GetPixelFormatString();
        /// <summary>
        /// The enum result crosses as an int; GetPixelFormatString gives the same information as
        /// text.
        /// </summary>
        [DispId(0x600300a4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.PixelFormats GetPixelFormat();
        /// <summary>
        /// Returns bits per pixel as an int; the ConvertTo methods below change this value.
        /// </summary>
        [DispId(0x600300a5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPixelDepth();
        /// <summary>
        /// Reports whether the current format uses a palette, which is when the ColorPalette
        /// methods apply.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a6)]
        public virtual extern bool IsPixelFormatIndexed();
        /// <summary>
        /// A bool result that tells whether the current pixel format carries an alpha channel.
        /// </summary>
        [DispId(0x600300a7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsPixelFormatHasAlpha();
        /// <summary>
        /// Returns a float, so a fractional resolution is preserved; the vertical value is read
        /// separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a8)]
        public virtual extern float GetHorizontalResolution();
        /// <summary>
        /// Vertical counterpart of GetHorizontalResolution.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a9)]
        public virtual extern float GetVerticalResolution();
        /// <summary>
        /// Takes an R4 float; setting the horizontal resolution leaves the vertical one to
        /// SetVerticalResolution.
        /// </summary>
        [DispId(0x600300aa), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetHorizontalResolution([In, MarshalAs(UnmanagedType.R4)] float nHorizontalresolution);
        /// <summary>
        /// Separate from the horizontal setter, so both must be called to change the resolution in
        /// both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ab)]
        public virtual extern GdPicturePro5.GdPictureStatus SetVerticalResolution([MarshalAs(UnmanagedType.R4), In] float nVerticalresolution);
        /// <summary>
        /// The frame count bounds the values passed to GifSelectFrame.
        /// </summary>
        [DispId(0x600300ac), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GifGetFrameCount();
        /// <summary>
        /// Returns the loop count as a bare int.
        /// </summary>
        [DispId(0x600300ad), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GifGetLoopCount();
        /// <summary>
        /// The delays come back in an Array by ref; GifGetFrameCount tells how many frames there
        /// are.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ae)]
        public virtual extern GdPicturePro5.GdPictureStatus GifGetFrameDelay([In, Out] ref Array arFrameDelay);
        /// <summary>
        /// Selects by frame number, which GifGetFrameCount bounds; later calls without an image
        /// argument then see the selected frame.
        /// </summary>
        [DispId(0x600300af), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GifSelectFrame([In, MarshalAs(UnmanagedType.I4)] int nFrame);
        /// <summary>
        /// Its default, -16777216, has the same 0xFF000000 bit pattern as
        /// ColorPaletteSetTransparentColor's default.
        /// </summary>
        [DispId(0x600300b0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GifSetTransparency([MarshalAs(UnmanagedType.I4), In] int nColorARGB=-16777216);
        /// <summary>
        /// Returns an int rather than a status; the HDC crosses as an I4, followed by the
        /// destination box.
        /// </summary>
        [DispId(0x600300b1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GifDisplayAnimatedGif([In, MarshalAs(UnmanagedType.I4)] int nHDC, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// Returns a new int handle while the source handle stays valid, so a clone adds one more
        /// handle that CloseImage must later release.
        /// </summary>
        [DispId(0x600300b2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateClonedImage([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// Same signature as CreateClonedImage under its own dispatch id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b3)]
        public virtual extern int CreateClonedImageI([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// Same single-handle signature; the new handle it returns also needs CloseImage.
        /// </summary>
        [DispId(0x600300b4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateClonedImageARGB([MarshalAs(UnmanagedType.I4), In] int nImageID);
        /// <summary>
        /// The source handle comes first, then the area as left, top, width, height.
        /// </summary>
        [DispId(0x600300b5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateClonedImageArea([In, MarshalAs(UnmanagedType.I4)] int nImageID, [MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// The encoded bytes arrive in an Array by ref; CreateImageFromByteArrayICM differs only in
        /// name and dispatch id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b6)]
        public virtual extern int CreateImageFromByteArray([In, Out] ref Array arBytes);
        /// <summary>
        /// Same signature as CreateImageFromByteArray.
        /// </summary>
        [DispId(0x600300b7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromByteArrayICM([In, Out] ref Array arBytes);
        /// <summary>
        /// Takes nothing and returns a handle int; CopyToClipboard is the reverse direction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b8)]
        public virtual extern int CreateImageFromClipboard();
        /// <summary>
        /// The DIB handle crosses as a 4-byte int; TwainAcquireToDib returns an int of this kind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b9)]
        public virtual extern int CreateImageFromDIB([In, MarshalAs(UnmanagedType.I4)] int nDib);
        /// <summary>
        /// The GDI+ image crosses as a 4-byte int; GetGdiplusImage returns an int of the same kind.
        /// </summary>
        [DispId(0x600300ba), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromGdiPlusImage([MarshalAs(UnmanagedType.I4), In] int nGdiPlusImage);
        /// <summary>
        /// The path is a BSTR; since the result is a handle int rather than a status, GetStat is
        /// the shown way to query the outcome afterward.
        /// </summary>
        [DispId(0x600300bb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// Same path-in, handle-out shape as CreateImageFromFile.
        /// </summary>
        [DispId(0x600300bc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// The bitmap handle crosses as an I4; GetHBitmap returns an int of that kind.
        /// </summary>
        [DispId(0x600300bd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromHBitmap([MarshalAs(UnmanagedType.I4), In] int hBitmap);
        /// <summary>
        /// The icon handle crosses as an I4; GetHICON returns an int of that kind.
        /// </summary>
        [DispId(0x600300be), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromHICON([MarshalAs(UnmanagedType.I4), In] int hicon);
        /// <summary>
        /// hwnd defaults to 0; GetDesktopHwnd returns an int of the same kind.
        /// </summary>
        [DispId(0x600300bf), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromHwnd([MarshalAs(UnmanagedType.I4), In] int hwnd=0);
        /// <summary>
        /// UnmanagedType.Struct on an object parameter marshals it as a VARIANT, so the picture
        /// object is wrapped in a VARIANT for the call.
        /// </summary>
        [DispId(0x600300c0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromPicture([In, MarshalAs(UnmanagedType.Struct)] object oPicture);
        /// <summary>
        /// oStream crosses as a bare IUnknown, so any COM object compiles in this position.
        /// </summary>
        [DispId(0x600300c1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromStream([In, MarshalAs(UnmanagedType.IUnknown)] object oStream);
        /// <summary>
        /// Same IUnknown stream signature as CreateImageFromStream.
        /// </summary>
        [DispId(0x600300c2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromStreamICM([MarshalAs(UnmanagedType.IUnknown), In] object oStream);
        /// <summary>
        /// The image arrives as a single BSTR; SaveAsString produces a string in the other
        /// direction.
        /// </summary>
        [DispId(0x600300c3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromString([MarshalAs(UnmanagedType.BStr), In] string sImageString);
        /// <summary>
        /// Same string-in, handle-out shape as CreateImageFromString.
        /// </summary>
        [DispId(0x600300c4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromStringICM([In, MarshalAs(UnmanagedType.BStr)] string sImageString);
        /// <summary>
        /// Login and password default to empty strings and the port to 0x15, decimal 21, the
        /// standard FTP control port; SetFtpPassiveMode holds the passive-mode setting separately.
        /// </summary>
        [DispId(0x600300c5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromFTP([In, MarshalAs(UnmanagedType.BStr)] string sHost, [MarshalAs(UnmanagedType.BStr), In] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin="", [MarshalAs(UnmanagedType.BStr), In] string sPassword="", [MarshalAs(UnmanagedType.I4), In] int nFTPPort=0x15);
        /// <summary>
        /// Host and path are separate strings, and the port defaults to 80, the standard HTTP port;
        /// SetHttpTransfertBufferSize holds a buffer size separately.
        /// </summary>
        [DispId(0x600300c6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromURL([In, MarshalAs(UnmanagedType.BStr)] string sHost, [MarshalAs(UnmanagedType.BStr), In] string sPath, [In, MarshalAs(UnmanagedType.I4)] int nHTTPPort=80);
        /// <summary>
        /// nPixelFormat is an I2 short defaulting to 0x20, decimal 32, and the background defaults
        /// to Colors.black; width and height are required.
        /// </summary>
        [DispId(0x600300c7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateNewImage([In, MarshalAs(UnmanagedType.I4)] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight, [MarshalAs(UnmanagedType.I2), In] short nPixelFormat=0x20, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBackColor=GdPicturePro5.Colors.black);
        /// <summary>
        /// Returns void, so an unknown handle is not reported here; GetNativeImage reads back the
        /// handle that was set.
        /// </summary>
        [DispId(0x600300c8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetNativeImage([MarshalAs(UnmanagedType.I4), In] int nImageID);
        /// <summary>
        /// Returns a template id int, which ADRAddImageToTemplate, ADRSetTemplateTag and
        /// ADRDeleteTemplate take as nTemplateID.
        /// </summary>
        [DispId(0x600300c9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ADRCreateTemplateFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// Same path-in, template-id-out shape as ADRCreateTemplateFromFile.
        /// </summary>
        [DispId(0x600300ca), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ADRCreateTemplateFromFileICM([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// Builds a template from an image handle instead of a file.
        /// </summary>
        [DispId(0x600300cb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ADRCreateTemplateFromGdPictureImage([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// The template id comes first and the image handle second; both are ints, so swapping them
        /// still compiles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300cc)]
        public virtual extern GdPicturePro5.GdPictureStatus ADRAddImageToTemplate([MarshalAs(UnmanagedType.I4), In] int nTemplateID, [In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// Reports the outcome as a bool rather than a status.
        /// </summary>
        [DispId(0x600300cd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ADRDeleteTemplate([MarshalAs(UnmanagedType.I4), In] int nTemplateID);
        /// <summary>
        /// Attaches a string tag to a template id; ADRGetTemplateTag reads it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ce)]
        public virtual extern bool ADRSetTemplateTag([MarshalAs(UnmanagedType.I4), In] int nTemplateID, [In, MarshalAs(UnmanagedType.BStr)] string sTemplateTag);
        /// <summary>
        /// Takes a configuration file path as a BSTR and reports success as a bool.
        /// </summary>
        [DispId(0x600300cf), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ADRLoadTemplateConfig([MarshalAs(UnmanagedType.BStr), In] string sFileConfig);
        /// <summary>
        /// Writes the templates to the path given; ADRLoadTemplateConfig is the read side.
        /// </summary>
        [DispId(0x600300d0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ADRSaveTemplateConfig([MarshalAs(UnmanagedType.BStr), In] string sFileConfig);
        /// <summary>
        /// Returns the tag stored by ADRSetTemplateTag for the given id.
        /// </summary>
        [DispId(0x600300d1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string ADRGetTemplateTag([MarshalAs(UnmanagedType.I4), In] int nTemplateID);
        /// <summary>
        /// Together with ADRGetTemplateID this enumerates templates: loop a position number over
        /// the count and map each position to its id.
        /// </summary>
        [DispId(0x600300d2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ADRGetTemplateCount();
        /// <summary>
        /// Maps a position number to a template id; the two are different ints, so neither should
        /// be passed where the other is expected.
        /// </summary>
        [DispId(0x600300d3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ADRGetTemplateID([In, MarshalAs(UnmanagedType.I4)] int nTemplateNo);
        /// <summary>
        /// Returns a template id for the image; ADRGetLastRelevance reports a score after this kind
        /// of call.
        /// </summary>
        [DispId(0x600300d4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ADRGetCloserTemplateForGdPictureImage([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// Same as the image form, except that the input is a file path.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d5)]
        public virtual extern int ADRGetCloserTemplateForFile([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d6)]
        public virtual extern int ADRGetCloserTemplateForFileICM([MarshalAs(UnmanagedType.I4), In] int sFilePath);
        /// <summary>
        /// Returns a double and takes no arguments, so it reports on the most recent template
        /// match.
        /// </summary>
        [DispId(0x600300d7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern double ADRGetLastRelevance();
        /// <summary>
        /// Returns a handle int that the Tiff page methods take as nImageID.
        /// </summary>
        [DispId(0x600300d8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TiffCreateMultiPageFromFile([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Same path-in, handle-out shape as TiffCreateMultiPageFromFile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d9)]
        public virtual extern int TiffCreateMultiPageFromFileICM([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Starts a multipage document from an existing image handle.
        /// </summary>
        [DispId(0x600300da), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TiffCreateMultiPageFromGdPictureImage([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// Takes an image handle and returns a bool, so no status is given on failure.
        /// </summary>
        [DispId(0x600300db), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TiffIsMultiPage([MarshalAs(UnmanagedType.I4), In] int nImageID);
        /// <summary>
        /// Appends at the end; TiffInsertPageFromFile is the way to choose a position.
        /// </summary>
        [DispId(0x600300dc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffAppendPageFromFile([MarshalAs(UnmanagedType.I4), In] int nImageID, [MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Takes two image handles: the multipage target first, then the page source.
        /// </summary>
        [DispId(0x600300dd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffAppendPageFromGdPictureImage([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nAddImageID);
        /// <summary>
        /// The position comes before the path.
        /// </summary>
        [DispId(0x600300de), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffInsertPageFromFile([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nPosition, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// The target handle, then the position, then the source handle; all are ints, so their
        /// order is not checked at compile time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300df)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffInsertPageFromGdPictureImage([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nPosition, [MarshalAs(UnmanagedType.I4), In] int nAddImageID);
        /// <summary>
        /// Takes two page numbers; TiffGetPageCount bounds both of them.
        /// </summary>
        [DispId(0x600300e0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffSwapPages([In, MarshalAs(UnmanagedType.I4)] int nImageID, [MarshalAs(UnmanagedType.I4), In] int nPage1, [In, MarshalAs(UnmanagedType.I4)] int nPage2);
        /// <summary>
        /// Removes one page; TiffGetPageCount shrinks accordingly.
        /// </summary>
        [DispId(0x600300e1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffDeletePage([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nPage);
        /// <summary>
        /// Compression defaults to CompressionLZW when omitted.
        /// </summary>
        [DispId(0x600300e2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffSaveMultiPageToFile([In, MarshalAs(UnmanagedType.I4)] int nImageID, [In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TifCompression nModeCompression=GdPicturePro5.TifCompression.CompressionLZW);
        /// <summary>
        /// Bounds the page numbers passed to TiffSelectPage, TiffSwapPages and TiffDeletePage;
        /// whether numbering starts at 0 or 1 is the component's rule.
        /// </summary>
        [DispId(0x600300e3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TiffGetPageCount([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// Selects a page of the given handle; later calls without a page argument then see that
        /// page.
        /// </summary>
        [DispId(0x600300e4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffSelectPage([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nPage);
        /// <summary>
        /// Starts a file-backed multipage write without returning a handle;
        /// TiffAddToNativeMultiPage then adds pages and TiffCloseNativeMultiPage finishes the file.
        /// </summary>
        [DispId(0x600300e5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffSaveAsNativeMultiPage([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TifCompression nModeCompression=GdPicturePro5.TifCompression.CompressionLZW);
        /// <summary>
        /// Takes no handle, so it ends the multipage file begun by TiffSaveAsNativeMultiPage.
        /// </summary>
        [DispId(0x600300e6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffCloseNativeMultiPage();
        /// <summary>
        /// Adds an image handle to the open multipage file; it only makes sense between the start
        /// and close calls.
        /// </summary>
        [DispId(0x600300e7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffAddToNativeMultiPage([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// The first path, then the second, then the destination; compression defaults to LZW.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e8)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffMerge2Files([MarshalAs(UnmanagedType.BStr), In] string sFilePath1, [MarshalAs(UnmanagedType.BStr), In] string sFilePath2, [MarshalAs(UnmanagedType.BStr), In] string sFileDest, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TifCompression nModeCompression=GdPicturePro5.TifCompression.CompressionLZW);
        /// <summary>
        /// The input paths come in an Array by ref; TiffMergeFileList takes them as a single string
        /// instead.
        /// </summary>
        [DispId(0x600300e9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffMergeFiles([In, Out] ref Array sFilesPath, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TifCompression nModeCompression=GdPicturePro5.TifCompression.CompressionLZW);
        /// <summary>
        /// Returns a font id int for PdfDrawText's nFontID; bold and italic default to false and
        /// cross as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ea)]
        public virtual extern int PdfAddFont([In, MarshalAs(UnmanagedType.BStr)] string sFontName, [MarshalAs(UnmanagedType.VariantBool), In] bool bBold=false, [MarshalAs(UnmanagedType.VariantBool), In] bool bItalic=false);
        /// <summary>
        /// Returns an image number that PdfDrawImage and the PdfGetImage size calls take as
        /// nPdfImageNo, separate from the nImageID handles.
        /// </summary>
        [DispId(0x600300eb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PdfAddImageFromFile([In, MarshalAs(UnmanagedType.BStr)] string sImagePath);
        /// <summary>
        /// Takes an image handle and returns a PDF image number, which is a different kind of int
        /// from its argument.
        /// </summary>
        [DispId(0x600300ec), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PdfAddImageFromGdPictureImage([MarshalAs(UnmanagedType.I4), In] int nImageID);
        /// <summary>
        /// Uses R4 float coordinates, unlike DrawArc's ints. It takes an end angle rather than a
        /// sweep, with defaults 0 and 360. The defaults of ratio 1f, bPie false and color 0 let
        /// PdfDrawArc(x, y, r, w) be called with just those four.
        /// </summary>
        [DispId(0x600300ed), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawArc([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [MarshalAs(UnmanagedType.R4), In] float nRay, [MarshalAs(UnmanagedType.R4), In] float nBorderWidth, [MarshalAs(UnmanagedType.I4), In] int nStartAngle=0, [In, MarshalAs(UnmanagedType.I4)] int nEndAngle=360, [MarshalAs(UnmanagedType.R4), In] float nRatio=1f, [MarshalAs(UnmanagedType.VariantBool), In] bool bPie=false, [In, MarshalAs(UnmanagedType.I4)] int nRGBColor=0);
        /// <summary>
        /// Places a PDF image number at a float box; the Pdf drawing calls take no document handle,
        /// so they draw into the document opened by PdfNewPdf.
        /// </summary>
        [DispId(0x600300ee), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawImage([In, MarshalAs(UnmanagedType.I4)] int nPdfImageNo, [In, MarshalAs(UnmanagedType.R4)] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [In, MarshalAs(UnmanagedType.R4)] float nWidth, [In, MarshalAs(UnmanagedType.R4)] float nHeight);
        /// <summary>
        /// Returns the height as a float for the given PDF image number.
        /// </summary>
        [DispId(0x600300ef), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float PdfGetImageHeight([MarshalAs(UnmanagedType.I4), In] int nPdfImageNo);
        /// <summary>
        /// Width counterpart of PdfGetImageHeight.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f0)]
        public virtual extern float PdfGetImageWidth([MarshalAs(UnmanagedType.I4), In] int nPdfImageNo);
        /// <summary>
        /// nRay defaults to 0f and the color to 0; the border width is required.
        /// </summary>
        [DispId(0x600300f1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawFillRectangle([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [MarshalAs(UnmanagedType.R4), In] float nWidth, [MarshalAs(UnmanagedType.R4), In] float nHeight, [In, MarshalAs(UnmanagedType.R4)] float nBorderWidth, [MarshalAs(UnmanagedType.I4), In] int nRGBColor=0, [MarshalAs(UnmanagedType.R4), In] float nRay=0f);
        /// <summary>
        /// The centre is given as left and top, followed by the radius, as floats.
        /// </summary>
        [DispId(0x600300f2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawCircle([In, MarshalAs(UnmanagedType.R4)] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [MarshalAs(UnmanagedType.R4), In] float nRay, [MarshalAs(UnmanagedType.R4), In] float nBorderWidth, [In, MarshalAs(UnmanagedType.I4)] int nRGBColor=0);
        /// <summary>
        /// Same arguments as PdfDrawCircle.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f3)]
        public virtual extern void PdfDrawFillCircle([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [MarshalAs(UnmanagedType.R4), In] float nRay, [MarshalAs(UnmanagedType.R4), In] float nBorderWidth, [MarshalAs(UnmanagedType.I4), In] int nRGBColor=0);
        /// <summary>
        /// Takes three float points, then a border width and a color defaulting to 0.
        /// </summary>
        [DispId(0x600300f4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawCurve([MarshalAs(UnmanagedType.R4), In] float nDstLeft1, [In, MarshalAs(UnmanagedType.R4)] float nDstTop1, [MarshalAs(UnmanagedType.R4), In] float nDstLeft2, [MarshalAs(UnmanagedType.R4), In] float nDstTop2, [MarshalAs(UnmanagedType.R4), In] float nDstLeft3, [MarshalAs(UnmanagedType.R4), In] float nDstTop3, [MarshalAs(UnmanagedType.R4), In] float nBorderWidth, [In, MarshalAs(UnmanagedType.I4)] int nRGBColor=0);
        /// <summary>
        /// The line runs from the source point to the destination point, as floats.
        /// </summary>
        [DispId(0x600300f5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawLine([In, MarshalAs(UnmanagedType.R4)] float nSrcLeft, [In, MarshalAs(UnmanagedType.R4)] float nSrcTop, [In, MarshalAs(UnmanagedType.R4)] float nDstLeft, [MarshalAs(UnmanagedType.R4), In] float nDstTop, [MarshalAs(UnmanagedType.R4), In] float nBorderWidth, [In, MarshalAs(UnmanagedType.I4)] int nRGBColor=0);
        /// <summary>
        /// Has the same argument layout as PdfDrawFillRectangle, including nRay defaulting to 0f.
        /// </summary>
        [DispId(0x600300f6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawRectangle([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [In, MarshalAs(UnmanagedType.R4)] float nWidth, [In, MarshalAs(UnmanagedType.R4)] float nHeight, [In, MarshalAs(UnmanagedType.R4)] float nBorderWidth, [MarshalAs(UnmanagedType.I4), In] int nRGBColor=0, [In, MarshalAs(UnmanagedType.R4)] float nRay=0f);
        /// <summary>
        /// The position comes first, then the text, a font id from PdfAddFont and the size;
        /// nRotation is an int defaulting to 0, unlike the float angles of DrawRotatedText.
        /// </summary>
        [DispId(0x600300f7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawText([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.I4)] int nFontID, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [MarshalAs(UnmanagedType.I4), In] int nRotation=0);
        /// <summary>
        /// Measures with a PDF font id rather than a font name, unlike GetTextWidth.
        /// </summary>
        [DispId(0x600300f8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float PdfGetTextWidth([In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.I4), In] int nFontID, [MarshalAs(UnmanagedType.I4), In] int nFontSize);
        /// <summary>
        /// Same as PdfDrawText with a required int alignment in place of rotation.
        /// </summary>
        [DispId(0x600300f9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfDrawTextAlign([In, MarshalAs(UnmanagedType.R4)] float nDstLeft, [MarshalAs(UnmanagedType.R4), In] float nDstTop, [In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.I4), In] int nFontID, [In, MarshalAs(UnmanagedType.I4)] int nFontSize, [In, MarshalAs(UnmanagedType.I4)] int nTextAlign);
        /// <summary>
        /// Returns void; PdfNewPage begins the next page.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300fa)]
        public virtual extern void PdfEndPage();
        /// <summary>
        /// Returns the page number as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300fb)]
        public virtual extern int PdfGetCurrentPage();
        /// <summary>
        /// Returns an int; the drawing calls that follow carry no page argument.
        /// </summary>
        [DispId(0x600300fc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PdfNewPage();
        /// <summary>
        /// Opens the document that the Pdf drawing methods act on, since none of them take a
        /// document handle. The title and producer default to empty strings, and the creator and
        /// author to one fixed literal; the result is a bool, not a status.
        /// </summary>
        [DispId(0x600300fd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PdfNewPdf([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [In, MarshalAs(UnmanagedType.BStr)] string sTitle="", [In, MarshalAs(UnmanagedType.BStr)] string sCreator="GdPicture ToolKit", [MarshalAs(UnmanagedType.BStr), In] string sAuthor="GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer="");
        /// <summary>
        /// Self-contained: it takes a TIFF handle and a destination path with the same metadata
        /// defaults as PdfNewPdf, and returns a GdPictureStatus rather than a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300fe)]
        public virtual extern GdPicturePro5.GdPictureStatus PdfCreateFromMultipageTIFF([MarshalAs(UnmanagedType.I4), In] int nImageID, [MarshalAs(UnmanagedType.BStr), In] string sPdfFileDest, [MarshalAs(UnmanagedType.BStr), In] string sTitle="", [MarshalAs(UnmanagedType.BStr), In] string sCreator="GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor="GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer="");
        /// <summary>
        /// Returns void, so a failed write is not reported by this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ff)]
        public virtual extern void PdfSavePdf();
        /// <summary>
        /// Takes an R4 spacing value that applies to text drawn after it.
        /// </summary>
        [DispId(0x60030100), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfSetCharSpacing([In, MarshalAs(UnmanagedType.R4)] float nCharSpacing);
        /// <summary>
        /// Takes an int level; PdfGetCompressionLevel reads it back.
        /// </summary>
        [DispId(0x60030101), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfSetCompressionLevel([In, MarshalAs(UnmanagedType.I4)] int nLevel);
        /// <summary>
        /// Returns the level set by PdfSetCompressionLevel.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030102)]
        public virtual extern int PdfGetCompressionLevel();
        /// <summary>
        /// Takes an int unit code; the float coordinates of the Pdf drawing calls carry no unit of
        /// their own.
        /// </summary>
        [DispId(0x60030103), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfSetMeasurementUnits([In, MarshalAs(UnmanagedType.I4)] int nUnitValue);
        /// <summary>
        /// Takes the orientation as an int code rather than an enum.
        /// </summary>
        [DispId(0x60030104), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfSetPageOrientation([In, MarshalAs(UnmanagedType.I4)] int nOrientation);
        /// <summary>
        /// Returns the code set by PdfSetPageOrientation.
        /// </summary>
        [DispId(0x60030105), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PdfGetPageOrientation();
        /// <summary>
        /// Takes width then height as floats.
        /// </summary>
        [DispId(0x60030106), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfSetPageDimensions([In, MarshalAs(UnmanagedType.R4)] float nWidth, [In, MarshalAs(UnmanagedType.R4)] float nHeight);
        /// <summary>
        /// Takes a single float for the margin; PdfGetPageMargin reads it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030107)]
        public virtual extern void PdfSetPageMargin([In, MarshalAs(UnmanagedType.R4)] float nMargin);
        /// <summary>
        /// Returns the float set by PdfSetPageMargin.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030108)]
        public virtual extern float PdfGetPageMargin();
        /// <summary>
        /// Takes a raw RGB int, as GetRGB produces; it is a setting for later text calls.
        /// </summary>
        [DispId(0x60030109), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PdfSetTextColor([In, MarshalAs(UnmanagedType.I4)] int nRGBColor);
        /// <summary>
        /// Takes an R4 scaling value that applies to text drawn later.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003010a)]
        public virtual extern void PdfSetTextHorizontalScaling([In, MarshalAs(UnmanagedType.R4)] float nTextHScaling);
        /// <summary>
        /// Takes an R4 spacing value, which is separate from the character spacing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003010b)]
        public virtual extern void PdfSetWordSpacing([In, MarshalAs(UnmanagedType.R4)] float nWordSpacing);
        /// <summary>
        /// Takes the depth as a bit count, such as 8 or 24, instead of naming a method for each
        /// depth.
        /// </summary>
        [DispId(0x6003010f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertToPixelFormatCR([MarshalAs(UnmanagedType.I4), In] int nPixelDepth);
        /// <summary>
        /// One bit per pixel allows 2^1 = 2 values; ConvertTo1BppFast is a separately dispatched
        /// alternative.
        /// </summary>
        [DispId(0x60030110), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo1Bpp();
        /// <summary>
        /// Same empty signature as ConvertTo1Bpp.
        /// </summary>
        [DispId(0x60030111), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo1BppFast();
        /// <summary>
        /// Four bits per pixel can index 2^4 = 16 palette entries.
        /// </summary>
        [DispId(0x60030112), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo4Bpp();
        /// <summary>
        /// Another parameterless 4-bit conversion under its own dispatch id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030113)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo4Bpp16();
        /// <summary>
        /// Supplies the palette in an Array by ref; at 4 bits the image can index at most 16 of its
        /// entries.
        /// </summary>
        [DispId(0x60030114), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo4BppPal([Out, In] ref Array nARGBColorsArray);
        /// <summary>
        /// Parameterless 4-bit conversion, alongside ConvertTo4Bpp and ConvertTo4Bpp16.
        /// </summary>
        [DispId(0x60030115), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo4BppQ();
        /// <summary>
        /// nSoftenValue defaults to 100, the same parameter name that FxSoften takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030116)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertBitonalToGrayScale([MarshalAs(UnmanagedType.I4), In] int nSoftenValue=100);
        /// <summary>
        /// Eight bits give 2^8 = 256 levels.
        /// </summary>
        [DispId(0x60030117), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo8BppGrayScale();
        /// <summary>
        /// Same parameterless form as ConvertTo8BppGrayScale, under its own dispatch id.
        /// </summary>
        [DispId(0x60030118), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo8BppGrayScaleAdv();
        /// <summary>
        /// 216 is 6 × 6 × 6, which fits within the 256 entries an 8-bit palette holds.
        /// </summary>
        [DispId(0x60030119), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo8Bpp216();
        /// <summary>
        /// Parameterless 8-bit conversion; Quantize8Bpp takes an explicit color count instead.
        /// </summary>
        [DispId(0x6003011a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo8BppQ();
        /// <summary>
        /// Takes the color count as an int; an 8-bit palette holds at most 2^8 = 256 entries.
        /// </summary>
        [DispId(0x6003011b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus Quantize8Bpp([In, MarshalAs(UnmanagedType.I4)] int nColors);
        /// <summary>
        /// 5 + 5 + 5 = 15 bits carry color in each 16-bit pixel.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003011c)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo16BppRGB555();
        /// <summary>
        /// 5 + 6 + 5 = 16 bits, so all bits of each pixel carry color.
        /// </summary>
        [DispId(0x6003011d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo16BppRGB565();
        /// <summary>
        /// 24 bits means 3 bytes per pixel.
        /// </summary>
        [DispId(0x6003011e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo24BppRGB();
        /// <summary>
        /// 32 bits means 4 bytes per pixel, including alpha by name.
        /// </summary>
        [DispId(0x6003011f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo32BppARGB();
        /// <summary>
        /// Same 4 bytes per pixel as ConvertTo32BppARGB, under a separate dispatch id.
        /// </summary>
        [DispId(0x60030120), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo32BppRGB();
        /// <summary>
        /// 48 bits is 16 bits for each of 3 channels.
        /// </summary>
        [DispId(0x60030121), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo48BppRGB();
        /// <summary>
        /// 64 bits is 16 bits for each of 4 channels.
        /// </summary>
        [DispId(0x60030122), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ConvertTo64BppARGB();
        /// <summary>
        /// Top comes before left here, the reverse of Crop and PixelGetColor, which put left first;
        /// passing them in the other order compiles and reads the wrong area.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030123)]
        public virtual extern GdPicturePro5.GdPictureStatus GetPixelArray2D([Out, In] ref Array arPixels, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Uses the same top-before-left order as the 2D form; one element per pixel for a 4 by 3
        /// area would be 4 × 3 = 12 elements.
        /// </summary>
        [DispId(0x60030124), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GetPixelArray1D([In, Out] ref Array arPixels, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// With four bytes per pixel, a 4 by 3 area would take 4 × 3 × 4 = 48 bytes in the returned
        /// Array.
        /// </summary>
        [DispId(0x60030125), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GetPixelArrayBytesARGB([Out, In] ref Array arPixels, [MarshalAs(UnmanagedType.I4), In] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// With three bytes per pixel, the same 4 by 3 area would take 36 bytes.
        /// </summary>
        [DispId(0x60030126), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GetPixelArrayBytesRGB([In, Out] ref Array arPixels, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [MarshalAs(UnmanagedType.I4), In] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Same rectangle order as the other pixel-array getters; the Array comes back by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030127)]
        public virtual extern GdPicturePro5.GdPictureStatus GetPixelArrayARGB([Out, In] ref Array arPixels, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Write counterpart of GetPixelArrayARGB, with the same top-before-left order.
        /// </summary>
        [DispId(0x60030128), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetPixelArrayARGB([In, Out] ref Array arPixels, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Writes from an Array by ref using the same rectangle arguments as the getters.
        /// </summary>
        [DispId(0x60030129), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetPixelArray([Out, In] ref Array arPixels, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// Write side of GetPixelArrayBytesARGB; the Array must hold the byte count that format
        /// implies.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012a)]
        public virtual extern GdPicturePro5.GdPictureStatus SetPixelArrayBytesARGB([In, Out] ref Array arPixels, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// Write side of GetPixelArrayBytesRGB, with the same rectangle order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012b)]
        public virtual extern GdPicturePro5.GdPictureStatus SetPixelArrayBytesRGB([Out, In] ref Array arPixels, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Takes left before top, unlike the pixel-array methods; the result is a raw int that
        /// ColorGetARGBFromARGBValue can split.
        /// </summary>
        [DispId(0x6003012c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PixelGetColor([In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [MarshalAs(UnmanagedType.I4), In] int nSrcTop);
        /// <summary>
        /// Takes left and top, then a raw ARGB int such as argb returns.
        /// </summary>
        [DispId(0x6003012d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus PixelSetColor([In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nARGBColor);
        /// <summary>
        /// Returns the color mode as an int code; PrintSetColorMode sets it.
        /// </summary>
        [DispId(0x6003012e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetColorMode();
        /// <summary>
        /// Returns the name set by PrintSetDocumentName.
        /// </summary>
        [DispId(0x6003012f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string PrintGetDocumentName();
        /// <summary>
        /// Sets the document name that later print calls use.
        /// </summary>
        [DispId(0x60030130), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetDocumentName([In, MarshalAs(UnmanagedType.BStr)] string sDocumentName);
        /// <summary>
        /// Reports through a bool whether the bin was accepted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030131)]
        public virtual extern bool PrintSetPaperBin([MarshalAs(UnmanagedType.I4), In] int nPaperBin);
        /// <summary>
        /// Returns the bin number as an int.
        /// </summary>
        [DispId(0x60030132), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetPaperBin();
        /// <summary>
        /// Takes an int code; it returns void, so an unsupported code is not reported here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030133)]
        public virtual extern void PrintSetColorMode([In, MarshalAs(UnmanagedType.I4)] int nColorMode);
        /// <summary>
        /// Takes the first page, then the last page.
        /// </summary>
        [DispId(0x60030134), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetFromToPage([In, MarshalAs(UnmanagedType.I4)] int nFrom, [In, MarshalAs(UnmanagedType.I4)] int nTo);
        /// <summary>
        /// The PrintQuality enum crosses as an int.
        /// </summary>
        [DispId(0x60030135), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.PrintQuality PrintGetQuality();
        /// <summary>
        /// Returns PrinterStatus, a separate enum from the GdPictureStatus that GetStat returns.
        /// </summary>
        [DispId(0x60030136), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.PrinterStatus PrintGetStat();
        /// <summary>
        /// Takes the PrintQuality enum as I4.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030137)]
        public virtual extern void PrintSetQuality([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.PrintQuality nQuality);
        /// <summary>
        /// Takes the copy count as an int; PrintGetCopies reads it back.
        /// </summary>
        [DispId(0x60030138), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetCopies([MarshalAs(UnmanagedType.I4), In] int nCopies);
        /// <summary>
        /// Returns the count set by PrintSetCopies.
        /// </summary>
        [DispId(0x60030139), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetCopies();
        /// <summary>
        /// Takes the duplex mode as an int code.
        /// </summary>
        [DispId(0x6003013a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetDuplexMode([In, MarshalAs(UnmanagedType.I4)] int nDuplexMode);
        /// <summary>
        /// Returns the code set by PrintSetDuplexMode.
        /// </summary>
        [DispId(0x6003013b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetDuplexMode();
        /// <summary>
        /// The orientation is a 16-bit I2 short, unlike PdfSetPageOrientation, which takes an int.
        /// </summary>
        [DispId(0x6003013c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetOrientation([MarshalAs(UnmanagedType.I2), In] short nOrientation);
        /// <summary>
        /// Returns the printer name as a string.
        /// </summary>
        [DispId(0x6003013d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string PrintGetActivePrinter();
        /// <summary>
        /// Bounds the numbers passed to PrintGetPrinterName.
        /// </summary>
        [DispId(0x6003013e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetPrintersCount();
        /// <summary>
        /// Takes a printer number bounded by PrintGetPrintersCount.
        /// </summary>
        [DispId(0x6003013f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string PrintGetPrinterName([MarshalAs(UnmanagedType.I4), In] int nPrinterNo);
        /// <summary>
        /// Returns a bool, which is how a dialog outcome is reported here.
        /// </summary>
        [DispId(0x60030140), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PrintImageDialog();
        /// <summary>
        /// Dialog variant of PrintImageFit, also returning a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030141)]
        public virtual extern bool PrintImageDialogFit();
        /// <summary>
        /// Takes a float box for placement, as PrintImageBySize does.
        /// </summary>
        [DispId(0x60030142), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PrintImageDialogBySize([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [MarshalAs(UnmanagedType.R4), In] float nWidth, [MarshalAs(UnmanagedType.R4), In] float nHeight);
        /// <summary>
        /// Returns void, so nothing is reported back from this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030143)]
        public virtual extern void PrintImage();
        /// <summary>
        /// Non-dialog counterpart of PrintImageDialogFit, also returning void.
        /// </summary>
        [DispId(0x60030144), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintImageFit();
        /// <summary>
        /// Prints to a named printer and returns a bool.
        /// </summary>
        [DispId(0x60030145), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PrintImage2Printer([MarshalAs(UnmanagedType.BStr), In] string sPrinterName);
        /// <summary>
        /// A bool result reports whether the name was accepted.
        /// </summary>
        [DispId(0x60030146), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PrintSetActivePrinter([In, MarshalAs(UnmanagedType.BStr)] string sPrinterName);
        /// <summary>
        /// Places the image in a float box and returns void.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030147)]
        public virtual extern void PrintImageBySize([MarshalAs(UnmanagedType.R4), In] float nDstLeft, [In, MarshalAs(UnmanagedType.R4)] float nDstTop, [In, MarshalAs(UnmanagedType.R4)] float nWidth, [MarshalAs(UnmanagedType.R4), In] float nHeight);
        /// <summary>
        /// The printer name comes first, then the same float box as PrintImageBySize.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030148)]
        public virtual extern bool PrintImageBySize2Printer([MarshalAs(UnmanagedType.BStr), In] string sPrinterName, [In, MarshalAs(UnmanagedType.R4)] float nDstLeft, [MarshalAs(UnmanagedType.R4), In] float nDstTop, [In, MarshalAs(UnmanagedType.R4)] float nWidth, [In, MarshalAs(UnmanagedType.R4)] float nHeight);
        /// <summary>
        /// Takes a standard paper size code as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030149)]
        public virtual extern void PrintSetStdPaperSize([MarshalAs(UnmanagedType.I4), In] int nPaperSize);
        /// <summary>
        /// Takes width then height as floats.
        /// </summary>
        [DispId(0x6003014a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetUserPaperSize([MarshalAs(UnmanagedType.R4), In] float nPaperWidth, [MarshalAs(UnmanagedType.R4), In] float nPaperHeight);
        /// <summary>
        /// Returns a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014b)]
        public virtual extern float PrintGetPaperHeight();
        /// <summary>
        /// Returns a float, like PrintGetPaperHeight.
        /// </summary>
        [DispId(0x6003014c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float PrintGetPaperWidth();
        /// <summary>
        /// Returns the alignment as an int code.
        /// </summary>
        [DispId(0x6003014d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetImageAlignment();
        /// <summary>
        /// Takes an int alignment code that later prints use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014e)]
        public virtual extern void PrintSetImageAlignment([In, MarshalAs(UnmanagedType.I4)] int nImageAlignment);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void.
        /// </summary>
        [DispId(0x6003014f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintSetAutoRotation([In, MarshalAs(UnmanagedType.VariantBool)] bool bAutoRotation);
        /// <summary>
        /// Returns the paper size code as an int.
        /// </summary>
        [DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PrintGetPaperSize();
        /// <summary>
        /// Returns the left and top margins through ref floats, which the caller must initialize.
        /// </summary>
        [DispId(0x60030151), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrintGetMargins([Out, In, MarshalAs(UnmanagedType.R4)] ref float nLeftMargin, [MarshalAs(UnmanagedType.R4), Out, In] ref float nTopMargin);
        /// <summary>
        /// The RotateFlipType enum crosses as I4.
        /// </summary>
        [DispId(0x60030152), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus Rotate([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.RotateFlipType nRotation);
        /// <summary>
        /// Takes the angle as an R4 float; the four Preserve variants add a background color,
        /// centering, or both.
        /// </summary>
        [DispId(0x60030153), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentions([MarshalAs(UnmanagedType.R4), In] float nAngle);
        /// <summary>
        /// Adds a required Colors background after the angle.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030154)]
        public virtual extern GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentionsBackColor([MarshalAs(UnmanagedType.R4), In] float nAngle, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBackColor);
        /// <summary>
        /// Same single-float signature as RotateAnglePreserveDimentions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030155)]
        public virtual extern GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentionsCenter([In, MarshalAs(UnmanagedType.R4)] float nAngle);
        /// <summary>
        /// Combines the centered form with a required background color.
        /// </summary>
        [DispId(0x60030156), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentionsCenterBackColor([MarshalAs(UnmanagedType.R4), In] float nAngle, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBackColor);
        /// <summary>
        /// Takes a float angle; RotateAngleBackColor adds a background color.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030157)]
        public virtual extern GdPicturePro5.GdPictureStatus RotateAngle([MarshalAs(UnmanagedType.R4), In] float nAngle);
        /// <summary>
        /// Takes the angle first, then a required Colors value.
        /// </summary>
        [DispId(0x60030158), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus RotateAngleBackColor([In, MarshalAs(UnmanagedType.R4)] float nAngle, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBackColor);
        /// <summary>
        /// Takes the new width and height; interpolation defaults to bilinear.
        /// </summary>
        [DispId(0x60030159), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ResizeImage([In, MarshalAs(UnmanagedType.I4)] int nNewImageWidth, [MarshalAs(UnmanagedType.I4), In] int nNewImageHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes only the new height. By its name the width follows the aspect ratio, so 400 by 300
        /// resized to height 150 would be 200 wide.
        /// </summary>
        [DispId(0x6003015a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ResizeHeightRatio([MarshalAs(UnmanagedType.I4), In] int nNewImageHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes only the new width; by its name 400 by 300 resized to width 200 would be 150 high.
        /// </summary>
        [DispId(0x6003015b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ResizeWidthRatio([MarshalAs(UnmanagedType.I4), In] int nNewImageWidth, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes the percent as an R4 float; by its name, 50f on 400 by 300 would give 200 by 150.
        /// </summary>
        [DispId(0x6003015c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ScaleImage([MarshalAs(UnmanagedType.R4), In] float nScalePercent, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes one width for every edge, with the color defaulting to black; the single-edge
        /// methods below take one edge each.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015d)]
        public virtual extern GdPicturePro5.GdPictureStatus AddBorders([In, MarshalAs(UnmanagedType.I4)] int nBorderWidth, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBorderColor=GdPicturePro5.Colors.black);
        /// <summary>
        /// Takes a height for the top edge, with a black default.
        /// </summary>
        [DispId(0x6003015e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus AddBorderTop([MarshalAs(UnmanagedType.I4), In] int nBorderHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nBorderColor=GdPicturePro5.Colors.black);
        /// <summary>
        /// Same shape as AddBorderTop for the bottom edge.
        /// </summary>
        [DispId(0x6003015f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus AddBorderBottom([In, MarshalAs(UnmanagedType.I4)] int nBorderHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBorderColor=GdPicturePro5.Colors.black);
        /// <summary>
        /// Takes a width for the left edge, with a black default.
        /// </summary>
        [DispId(0x60030160), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus AddBorderLeft([MarshalAs(UnmanagedType.I4), In] int nBorderWidth, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBorderColor=GdPicturePro5.Colors.black);
        /// <summary>
        /// Same shape as AddBorderLeft for the right edge.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030161)]
        public virtual extern GdPicturePro5.GdPictureStatus AddBorderRight([MarshalAs(UnmanagedType.I4), In] int nBorderWidth, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Colors nBorderColor=GdPicturePro5.Colors.black);
        /// <summary>
        /// Returns the handle set by SetNativeImage.
        /// </summary>
        [DispId(0x60030162), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetNativeImage();
        /// <summary>
        /// Releases a handle returned by the create and clone methods; the status tells whether the
        /// id was known.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030163)]
        public virtual extern GdPicturePro5.GdPictureStatus CloseImage([MarshalAs(UnmanagedType.I4), In] int nImageID);
        /// <summary>
        /// Takes no argument, so it acts on the handle GetNativeImage reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030164)]
        public virtual extern GdPicturePro5.GdPictureStatus CloseNativeImage();
        /// <summary>
        /// Returns a stdole StdPicture COM object; DeletePictureObject takes it back by ref.
        /// </summary>
        [DispId(0x60030165), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern StdPicture GetPicture();
        /// <summary>
        /// Takes a handle instead of using the current image.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030166)]
        public virtual extern StdPicture GetPictureFromGdPictureImage([In, MarshalAs(UnmanagedType.I4)] int nImageID);
        /// <summary>
        /// The ref StdPicture parameter crosses as an interface pointer, so the callee can change
        /// the caller's variable.
        /// </summary>
        [DispId(0x60030167), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DeletePictureObject([MarshalAs(UnmanagedType.Interface), In, Out] ref StdPicture oPictureObject);
        /// <summary>
        /// Returns a bitmap handle as an int; DeleteHBitmap takes it back.
        /// </summary>
        [DispId(0x60030168), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetHBitmap();
        /// <summary>
        /// Returns an int of the kind CreateImageFromGdiPlusImage accepts.
        /// </summary>
        [DispId(0x60030169), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetGdiplusImage();
        /// <summary>
        /// Takes the int from GetHBitmap and returns void.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016a)]
        public virtual extern void DeleteHBitmap([In, MarshalAs(UnmanagedType.I4)] int nHbitmap);
        /// <summary>
        /// Returns an icon handle as an int, of the kind CreateImageFromHICON accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016b)]
        public virtual extern int GetHICON();
        /// <summary>
        /// Takes a path as a BSTR and returns a status.
        /// </summary>
        [DispId(0x6003016c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsBmp([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Same path-in, status-out shape as SaveAsBmp.
        /// </summary>
        [DispId(0x6003016d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsWBMP([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Same shape as the other single-path save methods.
        /// </summary>
        [DispId(0x6003016e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsXPM([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Same shape as the other single-path save methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016f)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsPNM([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Both the Array and nBytesRead are ref, so the byte count comes back separately from the
        /// array; the encoder parameter defaults to 0.
        /// </summary>
        [DispId(0x60030170), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsByteArray([Out, In] ref Array arBytes, [Out, In, MarshalAs(UnmanagedType.I4)] ref int nBytesRead, [In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [MarshalAs(UnmanagedType.I4), In] int nEncoderParameter=0);
        /// <summary>
        /// bTransparentColor defaults to false, and nTransparentColor defaults to -1, which is
        /// 0xFFFFFFFF with all 32 bits set.
        /// </summary>
        [DispId(0x60030171), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsICO([MarshalAs(UnmanagedType.BStr), In] string sFilePath, [MarshalAs(UnmanagedType.VariantBool), In] bool bTransparentColor=false, [MarshalAs(UnmanagedType.I4), In] int nTransparentColor=-1);
        /// <summary>
        /// Returns a bool, unlike the other SaveAs methods, and uses the same metadata defaults as
        /// PdfNewPdf.
        /// </summary>
        [DispId(0x60030172), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool SaveAsPDF([MarshalAs(UnmanagedType.BStr), In] string sFilePath, [MarshalAs(UnmanagedType.BStr), In] string sTitle="", [In, MarshalAs(UnmanagedType.BStr)] string sCreator="GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sAuthor="GdPicture ToolKit", [MarshalAs(UnmanagedType.BStr), In] string sProducer="");
        /// <summary>
        /// Path in, status out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030173)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsGIF([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Same signature as SaveAsGIF under its own dispatch id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030174)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsGIFi([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Path in, status out.
        /// </summary>
        [DispId(0x60030175), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsPNG([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// nQuality defaults to 0x4b, decimal 75.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030176)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsJPEG([MarshalAs(UnmanagedType.BStr), In] string sFilePath, [MarshalAs(UnmanagedType.I4), In] int nQuality=0x4b);
        /// <summary>
        /// Path in, status out.
        /// </summary>
        [DispId(0x60030177), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsTGA([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// nRate defaults to 0x10, decimal 16.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030178)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsJ2K([MarshalAs(UnmanagedType.BStr), In] string sFilePath, [MarshalAs(UnmanagedType.I4), In] int nRate=0x10);
        /// <summary>
        /// The format and encoder parameter come first, then host and path; the port defaults to
        /// 0x15, decimal 21.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030179)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveToFTP([In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In, MarshalAs(UnmanagedType.I4)] int nEncoderParameter, [MarshalAs(UnmanagedType.BStr), In] string sHost, [MarshalAs(UnmanagedType.BStr), In] string sPath, [MarshalAs(UnmanagedType.BStr), In] string sLogin="", [In, MarshalAs(UnmanagedType.BStr)] string sPassword="", [In, MarshalAs(UnmanagedType.I4)] int nFTPPort=0x15);
        /// <summary>
        /// oStream is a ref IUnknown, so the callee can hand back a different object than the one
        /// passed; the encoder parameter defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003017a)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsStream([MarshalAs(UnmanagedType.IUnknown), In, Out] ref object oStream, [MarshalAs(UnmanagedType.BStr), In] string sImageFormat, [MarshalAs(UnmanagedType.I4), In] int nEncoderParameter=0);
        /// <summary>
        /// Returns the encoded image as a string, the reverse of CreateImageFromString.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003017b)]
        public virtual extern string SaveAsString([In, MarshalAs(UnmanagedType.BStr)] string sImageFormat, [In, MarshalAs(UnmanagedType.I4)] int nEncoderParameter=0);
        /// <summary>
        /// Compression defaults to CompressionLZW, matching the TIFF multipage save methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003017c)]
        public virtual extern GdPicturePro5.GdPictureStatus SaveAsTIFF([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TifCompression nModeCompression=GdPicturePro5.TifCompression.CompressionLZW);
        /// <summary>
        /// Returns a new handle int sized by width and height; like every new handle, it needs
        /// CloseImage.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003017d)]
        public virtual extern int CreateThumbnail([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [MarshalAs(UnmanagedType.I4), In] int nHeight);
        /// <summary>
        /// Same signature as CreateThumbnail under its own dispatch id.
        /// </summary>
        [DispId(0x6003017e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateThumbnailHQ([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nWidth, [In, MarshalAs(UnmanagedType.I4)] int nHeight);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void; it is a setting the component keeps for
        /// later calls.
        /// </summary>
        [DispId(0x6003017f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void TagsSetPreserve([MarshalAs(UnmanagedType.VariantBool), In] bool bPreserve);
        /// <summary>
        /// Bounds the position numbers the ExifTagGet methods take.
        /// </summary>
        [DispId(0x60030180), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ExifTagCount();
        /// <summary>
        /// Bounds the position numbers the IPTCTagGet methods take.
        /// </summary>
        [DispId(0x60030181), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int IPTCTagCount();
        /// <summary>
        /// Takes a position number; deleting shifts ExifTagCount down by one.
        /// </summary>
        [DispId(0x60030182), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ExifTagDelete([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// Takes no arguments; ExifTagCount reads the result afterward.
        /// </summary>
        [DispId(0x60030183), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ExifTagDeleteAll();
        /// <summary>
        /// Position number in, tag id out; the setters take the id rather than a position.
        /// </summary>
        [DispId(0x60030184), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ExifTagGetID([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// IPTC counterpart of ExifTagGetID.
        /// </summary>
        [DispId(0x60030185), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int IPTCTagGetID([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// Returns the length of the tag at that position.
        /// </summary>
        [DispId(0x60030186), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int IPTCTagGetLength([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// EXIF counterpart of IPTCTagGetLength.
        /// </summary>
        [DispId(0x60030187), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ExifTagGetLength([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// Returns the tag name as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030188)]
        public virtual extern string ExifTagGetName([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// The TagTypes enum crosses as an int.
        /// </summary>
        [DispId(0x60030189), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.TagTypes ExifTagGetType([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// IPTC counterpart of ExifTagGetType.
        /// </summary>
        [DispId(0x6003018a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.TagTypes IPTCTagGetType([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// Returns the value converted to a string.
        /// </summary>
        [DispId(0x6003018b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string ExifTagGetValueString([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// IPTC counterpart of ExifTagGetValueString.
        /// </summary>
        [DispId(0x6003018c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string IPTCTagGetValueString([MarshalAs(UnmanagedType.I4), In] int nTagNo);
        /// <summary>
        /// Returns an int alongside the Array, which comes back by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003018d)]
        public virtual extern int ExifTagGetValueBytes([MarshalAs(UnmanagedType.I4), In] int nTagNo, [In, Out] ref Array arTagData);
        /// <summary>
        /// Returns a string alongside the Array by ref, unlike ExifTagGetValueBytes, which returns
        /// an int.
        /// </summary>
        [DispId(0x6003018e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string IPTCTagGetValueBytes([MarshalAs(UnmanagedType.I4), In] int nTagNo, [Out, In] ref Array arTagData);
        /// <summary>
        /// Setting takes a Tags enum id and a TagTypes value, not the position number the getters
        /// use.
        /// </summary>
        [DispId(0x6003018f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ExifTagSetValueBytes([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Tags nTagID, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TagTypes nTagType, [In, Out] ref Array arTagData);
        /// <summary>
        /// Same id and type arguments as ExifTagSetValueBytes, with the data as a BSTR.
        /// </summary>
        [DispId(0x60030190), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ExifTagSetValueString([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Tags nTagID, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TagTypes nTagType, [MarshalAs(UnmanagedType.BStr), In] string sTagData);
        /// <summary>
        /// hwnd defaults to 0 and the result is an image handle int.
        /// </summary>
        [DispId(0x60030191), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateImageFromTwain([MarshalAs(UnmanagedType.I4), In] int hwnd=0);
        /// <summary>
        /// TwainAddGdPictureImageToPdf adds to the PDF this starts and TwainPdfStop ends it; the
        /// metadata defaults match PdfNewPdf.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030192)]
        public virtual extern GdPicturePro5.GdPictureStatus TwainPdfStart([MarshalAs(UnmanagedType.BStr), In] string sFilePath, [MarshalAs(UnmanagedType.BStr), In] string sTitle="", [MarshalAs(UnmanagedType.BStr), In] string sCreator="GdPicture ToolKit", [MarshalAs(UnmanagedType.BStr), In] string sAuthor="GdPicture ToolKit", [In, MarshalAs(UnmanagedType.BStr)] string sProducer="");
        /// <summary>
        /// The image id is declared as object with UnmanagedType.Struct, so an int argument is
        /// boxed and sent as a VARIANT.
        /// </summary>
        [DispId(0x60030193), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TwainAddGdPictureImageToPdf([In, MarshalAs(UnmanagedType.Struct)] object nImageID);
        /// <summary>
        /// Takes no arguments, so it ends the PDF begun by TwainPdfStart.
        /// </summary>
        [DispId(0x60030194), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TwainPdfStop();
        /// <summary>
        /// Returns a DIB handle int of the kind CreateImageFromDIB takes; hwnd defaults to 0.
        /// </summary>
        [DispId(0x60030195), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainAcquireToDib([MarshalAs(UnmanagedType.I4), In] int hwnd=0);
        /// <summary>
        /// A bool result reports whether the source was closed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030196)]
        public virtual extern bool TwainCloseSource();
        /// <summary>
        /// hwnd defaults to 0, as in the other Twain window-handle parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030197)]
        public virtual extern bool TwainCloseSourceManager([MarshalAs(UnmanagedType.I4), In] int hwnd=0);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void; the setting persists in the component.
        /// </summary>
        [DispId(0x60030198), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void TwainDisableAutoSourceClose([MarshalAs(UnmanagedType.VariantBool), In] bool bDisableAutoSourceClose);
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030199)]
        public virtual extern bool TwainDisableSource();
        /// <summary>
        /// Takes a VARIANT_BOOL flag; TwainIsDuplexEnabled reads the state back.
        /// </summary>
        [DispId(0x6003019a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainEnableDuplex([In, MarshalAs(UnmanagedType.VariantBool)] bool bDuplex);
        /// <summary>
        /// Takes eight arguments, none optional: the major and minor numbers, the language and
        /// country enums, then four strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003019b)]
        public virtual extern void TwainSetApplicationInfo([In, MarshalAs(UnmanagedType.I4)] int nMajorNumVersion, [In, MarshalAs(UnmanagedType.I4)] int nMinorNumVersion, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainLanguage nLanguageID, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCountry nCountryID, [MarshalAs(UnmanagedType.BStr), In] string sVersionInfo, [MarshalAs(UnmanagedType.BStr), In] string sCompanyName, [MarshalAs(UnmanagedType.BStr), In] string sProductFamily, [In, MarshalAs(UnmanagedType.BStr)] string sProductName);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003019c)]
        public virtual extern bool TwainUserClosedSource();
        /// <summary>
        /// Reports on the most recent transfer.
        /// </summary>
        [DispId(0x6003019d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainLastXferFail();
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [DispId(0x6003019e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainEndAllXfers();
        /// <summary>
        /// Single-transfer counterpart of TwainEndAllXfers.
        /// </summary>
        [DispId(0x6003019f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainEndXfer();
        /// <summary>
        /// There are three ways to read the same list: the whole Array by ref with an int result, a
        /// Count, or one entry by number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a0)]
        public virtual extern int TwainGetAvailableBrightness([In, Out] ref Array arValues);
        /// <summary>
        /// Bounds the nNumber argument of TwainGetAvailableBrightnessNo.
        /// </summary>
        [DispId(0x600301a1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableBrightnessCount();
        /// <summary>
        /// Returns one entry as a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a2)]
        public virtual extern double TwainGetAvailableBrightnessNo([In, MarshalAs(UnmanagedType.I4)] int nNumber);
        /// <summary>
        /// Same three-way pattern as brightness: the Array by ref with an int result.
        /// </summary>
        [DispId(0x600301a3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableContrast([Out, In] ref Array arValues);
        /// <summary>
        /// Bounds TwainGetAvailableContrastNo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a4)]
        public virtual extern int TwainGetAvailableContrastCount();
        /// <summary>
        /// Returns one entry as a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a5)]
        public virtual extern double TwainGetAvailableContrastNo([In, MarshalAs(UnmanagedType.I4)] int nNumber);
        /// <summary>
        /// Array form of the bit-depth list.
        /// </summary>
        [DispId(0x600301a6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableBitDepths([Out, In] ref Array arValues);
        /// <summary>
        /// Bounds TwainGetAvailableBitDepthNo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a7)]
        public virtual extern int TwainGetAvailableBitDepthsCount();
        /// <summary>
        /// Returns an int here, unlike the double of the brightness and contrast entries.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a8)]
        public virtual extern int TwainGetAvailableBitDepthNo([In, MarshalAs(UnmanagedType.I4)] int nNumber);
        /// <summary>
        /// Array form of the pixel-type list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301a9)]
        public virtual extern int TwainGetAvailablePixelTypes([In, Out] ref Array arValues);
        /// <summary>
        /// Bounds TwainGetAvailablePixelTypeNo.
        /// </summary>
        [DispId(0x600301aa), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailablePixelTypesCount();
        /// <summary>
        /// Returns one entry as an int.
        /// </summary>
        [DispId(0x600301ab), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailablePixelTypeNo([MarshalAs(UnmanagedType.I4), In] int nNumber);
        /// <summary>
        /// Array form of the horizontal resolution list.
        /// </summary>
        [DispId(0x600301ac), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableXResolutions([Out, In] ref Array arValues);
        /// <summary>
        /// Bounds TwainGetAvailableXResolutionNo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301ad)]
        public virtual extern int TwainGetAvailableXResolutionsCount();
        /// <summary>
        /// Returns an int entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301ae)]
        public virtual extern int TwainGetAvailableXResolutionNo([In, MarshalAs(UnmanagedType.I4)] int nNumber);
        /// <summary>
        /// Array form of the vertical resolution list.
        /// </summary>
        [DispId(0x600301af), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableYResolutions([In, Out] ref Array arValues);
        /// <summary>
        /// Bounds TwainGetAvailableYResolutionNo.
        /// </summary>
        [DispId(0x600301b0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableYResolutionsCount();
        /// <summary>
        /// Returns an int entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301b1)]
        public virtual extern int TwainGetAvailableYResolutionNo([In, MarshalAs(UnmanagedType.I4)] int nNumber);
        /// <summary>
        /// The generic form of the per-feature counts, keyed by a TwainCapabilities value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301b2)]
        public virtual extern int TwainGetAvailableCapValuesCount([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap);
        /// <summary>
        /// Fills an Array by ref with numeric values for the chosen capability.
        /// </summary>
        [DispId(0x600301b3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableCapValuesNumeric([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap, [In, Out] ref Array arValues);
        /// <summary>
        /// String counterpart of TwainGetAvailableCapValuesNumeric.
        /// </summary>
        [DispId(0x600301b4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailableCapValuesString([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainCapabilities nCap, [Out, In] ref Array arValues);
        /// <summary>
        /// Returns one entry as a double; TwainGetAvailableCapValuesCount bounds nNumber.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301b5)]
        public virtual extern double TwainGetAvailableCapValueNoNumeric([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap, [MarshalAs(UnmanagedType.I4), In] int nNumber);
        /// <summary>
        /// Returns one entry as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301b6)]
        public virtual extern string TwainGetAvailableCapValueNoString([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainCapabilities nCap, [MarshalAs(UnmanagedType.I4), In] int nNumber);
        /// <summary>
        /// Returns a bool and writes the value through a ref R8 double, which must be initialized.
        /// </summary>
        [DispId(0x600301b7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainGetCapCurrentNumeric([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainCapabilities nCap, [In, Out, MarshalAs(UnmanagedType.R8)] ref double nCurrentValue);
        /// <summary>
        /// Writes min, max and step through ref doubles; by their names, min 75, max 600 and step
        /// 75 would give (600 − 75) / 75 + 1 = 8 values.
        /// </summary>
        [DispId(0x600301b8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainGetCapRangeNumeric([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap, [MarshalAs(UnmanagedType.R8), Out, In] ref double nMinValue, [MarshalAs(UnmanagedType.R8), In, Out] ref double nMaxValue, [MarshalAs(UnmanagedType.R8), Out, In] ref double nStepValue);
        /// <summary>
        /// The value comes back through a ref BSTR, so the caller's string variable is replaced.
        /// </summary>
        [DispId(0x600301b9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainGetCapCurrentString([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap, [MarshalAs(UnmanagedType.BStr), Out, In] ref string sCurrentValue);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x600301ba), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainHasFeeder();
        /// <summary>
        /// Reports the feeder state; TwainSelectFeeder changes it.
        /// </summary>
        [DispId(0x600301bb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainIsFeederSelected();
        /// <summary>
        /// Takes a VARIANT_BOOL flag and reports through a bool.
        /// </summary>
        [DispId(0x600301bc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSelectFeeder([MarshalAs(UnmanagedType.VariantBool), In] bool bSelectFeeder);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301bd)]
        public virtual extern bool TwainIsAutoFeedOn();
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x600301be), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainIsFeederLoaded();
        /// <summary>
        /// nNewValue is an int even though TwainGetCapCurrentNumeric reads the value as a double;
        /// the item type goes alongside it.
        /// </summary>
        [DispId(0x600301bf), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetCapCurrentNumeric([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainItemTypes nItemType, [MarshalAs(UnmanagedType.I4), In] int nNewValue);
        /// <summary>
        /// The string counterpart of TwainSetCapCurrentNumeric.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301c0)]
        public virtual extern bool TwainSetCapCurrentString([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainCapabilities nCap, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainItemTypes nItemType, [MarshalAs(UnmanagedType.BStr), In] string sNewValue);
        /// <summary>
        /// Takes a capability and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301c1)]
        public virtual extern bool TwainResetCap([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap);
        /// <summary>
        /// Tells which TwainItemTypes value to pass to the SetCapCurrent methods.
        /// </summary>
        [DispId(0x600301c2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.TwainItemTypes TwainGetCapItemType([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainCapabilities nCap);
        /// <summary>
        /// Returns an int.
        /// </summary>
        [DispId(0x600301c3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetCurrentBitDepth();
        /// <summary>
        /// Returns an int; TwainSetCurrentThreshold changes it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301c4)]
        public virtual extern int TwainGetCurrentThreshold();
        /// <summary>
        /// Takes an int and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301c5)]
        public virtual extern bool TwainSetCurrentThreshold([MarshalAs(UnmanagedType.I4), In] int nThreshold);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301c6)]
        public virtual extern bool TwainHasCameraPreviewUI();
        /// <summary>
        /// Returns an int code.
        /// </summary>
        [DispId(0x600301c7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetCurrentPlanarChunky();
        /// <summary>
        /// Takes an int code and returns a bool.
        /// </summary>
        [DispId(0x600301c8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetCurrentPlanarChunky([MarshalAs(UnmanagedType.I4), In] int nPlanarChunky);
        /// <summary>
        /// Returns an int code.
        /// </summary>
        [DispId(0x600301c9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetCurrentPixelFlavor();
        /// <summary>
        /// Takes an int code and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301ca)]
        public virtual extern bool TwainSetCurrentPixelFlavor([In, MarshalAs(UnmanagedType.I4)] int nPixelFlavor);
        /// <summary>
        /// Returns an int, while the available-brightness entries come back as doubles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301cb)]
        public virtual extern int TwainGetCurrentBrightness();
        /// <summary>
        /// Returns an int, while the contrast entries come back as doubles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301cc)]
        public virtual extern int TwainGetCurrentContrast();
        /// <summary>
        /// Returns the TwainPixelType enum.
        /// </summary>
        [DispId(0x600301cd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.TwainPixelType TwainGetCurrentPixelType();
        /// <summary>
        /// Returns an int.
        /// </summary>
        [DispId(0x600301ce), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetCurrentResolution();
        /// <summary>
        /// Returns the name as a string.
        /// </summary>
        [DispId(0x600301cf), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string TwainGetCurrentSourceName();
        /// <summary>
        /// Returns the default source name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301d0)]
        public virtual extern string TwainGetDefaultSourceName();
        /// <summary>
        /// Returns an int code.
        /// </summary>
        [DispId(0x600301d1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetDuplexMode();
        /// <summary>
        /// Returns the flag set by TwainSetHideUI.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301d2)]
        public virtual extern bool TwainGetHideUI();
        /// <summary>
        /// Returns the TwainConditionCode enum from the most recent call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301d3)]
        public virtual extern GdPicturePro5.TwainConditionCode TwainGetLastConditionCode();
        /// <summary>
        /// Returns the TwainResultCode enum from the most recent call.
        /// </summary>
        [DispId(0x600301d4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.TwainResultCode TwainGetLastResultCode();
        /// <summary>
        /// Returns the TwainPaperSize enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301d5)]
        public virtual extern GdPicturePro5.TwainPaperSize TwainGetPaperSize();
        /// <summary>
        /// Array form of the available paper sizes.
        /// </summary>
        [DispId(0x600301d6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailablePaperSize([Out, In] ref Array arValues);
        /// <summary>
        /// Bounds TwainGetAvailablePaperSizeNo.
        /// </summary>
        [DispId(0x600301d7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailablePaperSizeCount();
        /// <summary>
        /// Returns an int entry.
        /// </summary>
        [DispId(0x600301d8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetAvailablePaperSizeNo([In, MarshalAs(UnmanagedType.I4)] int nNumber);
        /// <summary>
        /// Returns a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301d9)]
        public virtual extern double TwainGetPhysicalHeight();
        /// <summary>
        /// Returns a double.
        /// </summary>
        [DispId(0x600301da), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern double TwainGetPhysicalWidth();
        /// <summary>
        /// Bounds the numbers TwainGetSourceName accepts.
        /// </summary>
        [DispId(0x600301db), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int TwainGetSourceCount();
        /// <summary>
        /// Takes a source number bounded by TwainGetSourceCount.
        /// </summary>
        [DispId(0x600301dc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string TwainGetSourceName([MarshalAs(UnmanagedType.I4), In] int nSourceNo);
        /// <summary>
        /// Returns the TwainStatus enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301dd)]
        public virtual extern GdPicturePro5.TwainStatus TwainGetState();
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301de)]
        public virtual extern bool TwainIsAvailable();
        /// <summary>
        /// Reports the state set by TwainEnableDuplex.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301df)]
        public virtual extern bool TwainIsDuplexEnabled();
        /// <summary>
        /// Takes a TwainPixelType value and returns a bool.
        /// </summary>
        [DispId(0x600301e0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainIsPixelTypeAvailable([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainPixelType nPixelType);
        /// <summary>
        /// TwainOpenSource takes a name, which can come from TwainGetSourceName.
        /// </summary>
        [DispId(0x600301e1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainOpenDefaultSource();
        /// <summary>
        /// Takes a source name as a BSTR and returns a bool.
        /// </summary>
        [DispId(0x600301e2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainOpenSource([In, MarshalAs(UnmanagedType.BStr)] string sSourceName);
        /// <summary>
        /// Undoes TwainSetImageLayout.
        /// </summary>
        [DispId(0x600301e3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainResetImageLayout();
        /// <summary>
        /// hwnd defaults to 0.
        /// </summary>
        [DispId(0x600301e4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSelectSource([In, MarshalAs(UnmanagedType.I4)] int hwnd=0);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns a bool.
        /// </summary>
        [DispId(0x600301e5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetAutoBrightness([In, MarshalAs(UnmanagedType.VariantBool)] bool bAutoBrightness);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and reports through a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301e6)]
        public virtual extern bool TwainSetAutoFeed([In, MarshalAs(UnmanagedType.VariantBool)] bool bAutoFeed);
        /// <summary>
        /// TwainIsAutomaticBorderDetectionAvailable can be checked first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301e7)]
        public virtual extern bool TwainSetAutomaticBorderDetection([MarshalAs(UnmanagedType.VariantBool), In] bool bAutoBorderDetect);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x600301e8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainIsAutomaticBorderDetectionAvailable();
        /// <summary>
        /// TwainIsAutomaticDeskewAvailable can be checked first.
        /// </summary>
        [DispId(0x600301e9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetAutomaticDeskew([In, MarshalAs(UnmanagedType.VariantBool)] bool bAutoDeskew);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301ea)]
        public virtual extern bool TwainIsAutomaticDeskewAvailable();
        /// <summary>
        /// TwainIsAutomaticRotationAvailable can be checked first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301eb)]
        public virtual extern bool TwainSetAutomaticRotation([In, MarshalAs(UnmanagedType.VariantBool)] bool bAutoRotate);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x600301ec), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainIsAutomaticRotationAvailable();
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns a bool.
        /// </summary>
        [DispId(0x600301ed), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetAutoScan([MarshalAs(UnmanagedType.VariantBool), In] bool bAutoScan);
        /// <summary>
        /// Takes an int and returns a bool.
        /// </summary>
        [DispId(0x600301ee), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetCurrentBitDepth([MarshalAs(UnmanagedType.I4), In] int nBitDepth);
        /// <summary>
        /// Takes an int value rather than the double the available list uses.
        /// </summary>
        [DispId(0x600301ef), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetCurrentBrightness([In, MarshalAs(UnmanagedType.I4)] int nBrightnessValue);
        /// <summary>
        /// Takes an int value, as TwainSetCurrentBrightness does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301f0)]
        public virtual extern bool TwainSetCurrentContrast([In, MarshalAs(UnmanagedType.I4)] int nContrastValue);
        /// <summary>
        /// Takes a TwainPixelType value; TwainIsPixelTypeAvailable can be checked first.
        /// </summary>
        [DispId(0x600301f1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetCurrentPixelType([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.TwainPixelType nPixelType);
        /// <summary>
        /// Takes an int; the available X and Y lists bound the values.
        /// </summary>
        [DispId(0x600301f2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetCurrentResolution([In, MarshalAs(UnmanagedType.I4)] int nResolution);
        /// <summary>
        /// Returns void.
        /// </summary>
        [DispId(0x600301f3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void TwainSetDebugMode([MarshalAs(UnmanagedType.VariantBool), In] bool bDebugMode);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301f4)]
        public virtual extern void TwainSetErrorMessage([In, MarshalAs(UnmanagedType.VariantBool)] bool bShowErrors);
        /// <summary>
        /// Unlike the width and height rectangles elsewhere, this takes right and bottom edges as
        /// doubles, so a 1 by 2 area at the origin is (0, 0, 1, 2).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301f5)]
        public virtual extern bool TwainSetImageLayout([In, MarshalAs(UnmanagedType.R8)] double nLeft, [MarshalAs(UnmanagedType.R8), In] double nTop, [In, MarshalAs(UnmanagedType.R8)] double nRight, [MarshalAs(UnmanagedType.R8), In] double nBottom);
        /// <summary>
        /// TwainGetHideUI reads the flag back.
        /// </summary>
        [DispId(0x600301f6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void TwainSetHideUI([MarshalAs(UnmanagedType.VariantBool), In] bool bHide);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns a bool.
        /// </summary>
        [DispId(0x600301f7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetIndicators([MarshalAs(UnmanagedType.VariantBool), In] bool bShowIndicator);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void.
        /// </summary>
        [DispId(0x600301f8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void TwainSetMultiTransfer([MarshalAs(UnmanagedType.VariantBool), In] bool bMultiTransfer);
        /// <summary>
        /// Takes a TwainPaperSize value and returns a bool.
        /// </summary>
        [DispId(0x600301f9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainSetPaperSize([In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TwainPaperSize nSize);
        /// <summary>
        /// Takes an int count and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301fa)]
        public virtual extern bool TwainSetXferCount([In, MarshalAs(UnmanagedType.I4)] int nXfers);
        /// <summary>
        /// hwnd defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301fb)]
        public virtual extern bool TwainShowSetupDialogSource([MarshalAs(UnmanagedType.I4), In] int hwnd=0);
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [DispId(0x600301fc), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool TwainUnloadSourceManager();
        /// <summary>
        /// Returns a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301fd)]
        public virtual extern double GetVersion();
        /// <summary>
        /// oInputPicture is a ref interface pointer; sFileDest defaults to an empty string and the
        /// color to -1, all bits set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600301fe)]
        public virtual extern int GetIcon([In, Out, MarshalAs(UnmanagedType.Interface)] ref StdPicture oInputPicture, [MarshalAs(UnmanagedType.BStr), In] string sFileDest="", [In, MarshalAs(UnmanagedType.I4)] int nRGBTransparentColor=-1);
        /// <summary>
        /// The local path comes first, then host and path; the port defaults to 0x15, decimal 21.
        /// </summary>
        [DispId(0x600301ff), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus UploadFileToFTP([In, MarshalAs(UnmanagedType.BStr)] string sFilePath, [MarshalAs(UnmanagedType.BStr), In] string sHost, [MarshalAs(UnmanagedType.BStr), In] string sPath, [In, MarshalAs(UnmanagedType.BStr)] string sLogin="", [MarshalAs(UnmanagedType.BStr), In] string sPassword="", [In, MarshalAs(UnmanagedType.I4)] int nFTPPort=0x15);
        /// <summary>
        /// Takes an int and returns void; the name is used as it is written.
        /// </summary>
        [DispId(0x60030200), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetHttpTransfertBufferSize([In, MarshalAs(UnmanagedType.I4)] int nBuffersize);
        /// <summary>
        /// The color is required.
        /// </summary>
        [DispId(0x60030201), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ClearImage([MarshalAs(UnmanagedType.I4), In] GdPicturePro5.Colors nColorARGB);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void; the FTP methods take no mode argument of
        /// their own.
        /// </summary>
        [DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFtpPassiveMode([MarshalAs(UnmanagedType.VariantBool), In] bool bPassiveMode);
        /// <summary>
        /// Takes an image handle and returns a status.
        /// </summary>
        [DispId(0x60030203), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ForceImageValidation([MarshalAs(UnmanagedType.I4), In] int nImageID);
        /// <summary>
        /// Returns a string.
        /// </summary>
        [DispId(0x60030204), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetGdiplusVersion();
        /// <summary>
        /// Takes no arguments and returns a GdPictureStatus; it is the shown way to query status
        /// after calls that return handles.
        /// </summary>
        [DispId(0x60030205), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GetStat();
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x60030206), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsGrayscale();
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x60030207), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsBitonal();
        /// <summary>
        /// nConfidence defaults to 0x62, decimal 98.
        /// </summary>
        [DispId(0x60030208), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsBlank([In, MarshalAs(UnmanagedType.I4)] int nConfidence=0x62);
        /// <summary>
        /// Returns an int of the kind the hwnd parameters take.
        /// </summary>
        [DispId(0x60030209), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetDesktopHwnd();
        /// <summary>
        /// Takes a BSTR and returns a bool.
        /// </summary>
        [DispId(0x6003020a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool SetLicenseNumber([MarshalAs(UnmanagedType.BStr), In] string sKey);
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [DispId(0x6003020b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool LockStat();
        /// <summary>
        /// Returns an int.
        /// </summary>
        [DispId(0x6003020c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetLicenseMode();
        /// <summary>
        /// Takes an entry number that ColorPaletteGetColorsCount bounds.
        /// </summary>
        [DispId(0x6003020d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int ColorPaletteGetEntrie([In, MarshalAs(UnmanagedType.I4)] int nEntrie);
        /// <summary>
        /// Takes two entry numbers, both bounded by ColorPaletteGetColorsCount.
        /// </summary>
        [DispId(0x6003020e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ColorPaletteSwapEntries([MarshalAs(UnmanagedType.I4), In] int nEntrie1, [MarshalAs(UnmanagedType.I4), In] int nEntrie2);
        /// <summary>
        /// The Operators value comes before interpolation, which defaults to bilinear.
        /// </summary>
        [DispId(0x60030210), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageOP([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nDstLeft, [In, MarshalAs(UnmanagedType.I4)] int nDstTop, [MarshalAs(UnmanagedType.I4), In] int nDstWidth, [In, MarshalAs(UnmanagedType.I4)] int nDstHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Operators nOperator, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Destination box, then source box, then the operator.
        /// </summary>
        [DispId(0x60030211), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus DrawImageOPRect([MarshalAs(UnmanagedType.I4), In] int nImageID, [MarshalAs(UnmanagedType.I4), In] int nDstLeft, [MarshalAs(UnmanagedType.I4), In] int nDstTop, [In, MarshalAs(UnmanagedType.I4)] int nDstWidth, [In, MarshalAs(UnmanagedType.I4)] int nDstHeight, [In, MarshalAs(UnmanagedType.I4)] int nSrcLeft, [In, MarshalAs(UnmanagedType.I4)] int nSrcTop, [In, MarshalAs(UnmanagedType.I4)] int nSrcWidth, [MarshalAs(UnmanagedType.I4), In] int nSrcHeight, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.Operators nOperator, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Returns the ImageColorSpaces enum.
        /// </summary>
        [DispId(0x60030212), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.ImageColorSpaces GetImageColorSpace();
        /// <summary>
        /// Takes a path as a BSTR and returns a bool.
        /// </summary>
        [DispId(0x60030213), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsCMYKFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// Takes the list as one string, where TiffMergeFiles takes an Array.
        /// </summary>
        [DispId(0x60030214), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus TiffMergeFileList([MarshalAs(UnmanagedType.BStr), In] string sFilesList, [In, MarshalAs(UnmanagedType.BStr)] string sFileDest, [In, MarshalAs(UnmanagedType.I4)] GdPicturePro5.TifCompression nModeCompression=GdPicturePro5.TifCompression.CompressionLZW);
        /// <summary>
        /// Returns a GdPictureStatus, not a new handle.
        /// </summary>
        [DispId(0x60030218), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus GetResizedImage([MarshalAs(UnmanagedType.I4), In] int nImageID, [In, MarshalAs(UnmanagedType.I4)] int nNewImageWidth, [MarshalAs(UnmanagedType.I4), In] int nNewImageHeight, [MarshalAs(UnmanagedType.I4), In] GdPicturePro5.InterpolationMode nInterpolationMode=GdPicturePro5.InterpolationMode.InterpolationModeBilinear);
        /// <summary>
        /// Takes a path as a BSTR and returns a status.
        /// </summary>
        [DispId(0x60030219), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ICCExportToFile([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        /// <summary>
        /// Takes no arguments; ICCImageHasProfile can confirm the result.
        /// </summary>
        [DispId(0x6003021a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ICCRemove();
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [DispId(0x6003021b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ICCAddFromFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// A bool query with no arguments.
        /// </summary>
        [DispId(0x6003021c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ICCImageHasProfile();
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [DispId(0x6003021d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ICCRemoveProfileToFile([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        /// <summary>
        /// The image path comes first, then the profile path.
        /// </summary>
        [DispId(0x6003021e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus ICCAddProfileToFile([In, MarshalAs(UnmanagedType.BStr)] string sImagePath, [MarshalAs(UnmanagedType.BStr), In] string sProfilePath);
        /// <summary>
        /// Passes the remap table as an Array by ref.
        /// </summary>
        [DispId(0x6003021f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus SetColorRemap([In, Out] ref Array arRemapTable);
        /// <summary>
        /// An 8-bit channel has 2^8 = 256 possible values, so a per-value histogram would have 256
        /// bins.
        /// </summary>
        [DispId(0x60030220), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus HistogramGetRed([In, Out] ref Array arHistoR);
        /// <summary>
        /// Green counterpart of HistogramGetRed.
        /// </summary>
        [DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus HistogramGetGreen([Out, In] ref Array arHistoG);
        /// <summary>
        /// Blue counterpart of HistogramGetRed.
        /// </summary>
        [DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus HistogramGetBlue([In, Out] ref Array arHistoB);
        /// <summary>
        /// Alpha counterpart of HistogramGetRed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030223)]
        public virtual extern GdPicturePro5.GdPictureStatus HistogramGetAlpha([Out, In] ref Array arHistoA);
        /// <summary>
        /// Takes four Arrays by ref in A, R, G, B order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030224)]
        public virtual extern GdPicturePro5.GdPictureStatus HistogramGetARGB([In, Out] ref Array arHistoA, [Out, In] ref Array arHistoR, [In, Out] ref Array arHistoG, [Out, In] ref Array arHistoB);
        /// <summary>
        /// The Array by ref is named for palette entries.
        /// </summary>
        [DispId(0x60030225), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern GdPicturePro5.GdPictureStatus HistogramGet8Bpp([Out, In] ref Array ArHistoPal);
        /// <summary>
        /// Takes a VARIANT_BOOL flag and returns void; the name is used as it is written.
        /// </summary>
        [DispId(0x60030226), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DisableGdimgplugCodecs([In, MarshalAs(UnmanagedType.VariantBool)] bool bDisable);
    }
}
