namespace GdPicturePro5
{
    using System.Runtime.InteropServices;

    // The enumerations of the GdPicture type library that the interfaces, the wrappers and the
    // program use. Only the members something names are listed; any other value still passes
    // through the interfaces as its number.

    public enum GdPictureStatus
    {
        OK = 0,
        GenericError = 1,
        InvalidParameter = 2
    }

    /// <summary>
    /// An ARGB colour packed into one Integer, alpha in the high byte. The program casts its own
    /// packed colours to this type.
    /// </summary>
    public enum Colors
    {
        Black = unchecked((int)0xFF000000),
        ColorBlack = Black,
        black = Black,
        White = unchecked((int)0xFFFFFFFF)
    }

    public enum FontStyle
    {
        FontStyleRegular = 0
    }

    public enum InterpolationMode
    {
        InterpolationModeBilinear = 3
    }

    public enum RotateFlipType
    {
        Rotate90FlipNone = 1,
        Rotate180FlipNone = 2
    }

    public enum TifCompression
    {
        CompressionLZW = 2,
        TifCompressionLZW = CompressionLZW,
        TiffCompressionLZW = CompressionLZW
    }

    public enum ViewerZoomMode
    {
        ZoomModeFitToViewer = 1
    }

    public enum ColorPaletteType { }
    public enum MousePointers { }
    public enum Operators { }
    public enum PixelFormats { }
    public enum PrintQuality { }
    public enum PrinterStatus { }
    public enum TagTypes { }
    public enum Tags { }
    public enum TwainCapabilities { }
    public enum TwainConditionCode { }
    public enum TwainCountry { }
    public enum TwainItemTypes { }
    public enum TwainLanguage { }
    public enum TwainPaperSize { }
    public enum TwainPixelType { }
    public enum TwainResultCode { }
    public enum TwainStatus { }
    public enum UnitMode { }
    public enum ViewerAppearance { }
    public enum ViewerBackStyleMode { }
    public enum ViewerBorderStyle { }
    public enum ViewerImageAlignment { }
    public enum ViewerImagePosition { }
    public enum ViewerMouseMode { }
    public enum ViewerMouseWheelMode { }
    public enum ViewerPdfRenderingMode { }
    public enum ViewerQuality { }
    public enum ViewerRectBorderStyle { }
    public enum ViewerRectDrawMode { }
}
