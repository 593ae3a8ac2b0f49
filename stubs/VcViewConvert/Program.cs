// Stand-in for the external converter VcViewConvert, which can't be had here. It is called as
//   VcViewConvert /c <FORMAT> "<source>" "<target>"
// and converts a raster image that System.Drawing reads into the raster format asked for (TIFF,
// JPEG, BMP, PNG or GIF) at the target path. Plot and vector input and any other format are
// refused with a message and a non-zero exit code. The export settings VcAutoConvert writes
// before each call are not read: the image keeps its size and colour depth.
using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;

internal static class Program
{
    private static int Main(string[] args)
    {
        if (args.Length != 4 || !args[0].Equals("/c", StringComparison.OrdinalIgnoreCase))
        {
            Console.Error.WriteLine("Usage: VcViewConvert /c <FORMAT> \"<source>\" \"<target>\"");
            return 1;
        }
        ImageFormat format;
        switch (args[1].ToUpperInvariant())
        {
            case "TIFF": format = ImageFormat.Tiff; break;
            case "JPEG": format = ImageFormat.Jpeg; break;
            case "BMP": format = ImageFormat.Bmp; break;
            case "PNG": format = ImageFormat.Png; break;
            case "GIF": format = ImageFormat.Gif; break;
            default:
                Console.Error.WriteLine("Format not supported: " + args[1]);
                return 2;
        }
        try
        {
            // Managed streams, so MONO_IOMAP reaches paths with backslashes.
            // The page is copied to 32-bit ARGB first: System.Drawing here writes no indexed TIFF.
            using (FileStream source = File.OpenRead(args[2]))
            using (Image image = Image.FromStream(source))
            using (Bitmap page = new Bitmap(image))
            using (FileStream target = File.Create(args[3]))
            {
                page.Save(target, format);
            }
            return 0;
        }
        catch (Exception e)
        {
            Console.Error.WriteLine("Cannot convert " + args[2] + ": " + e.Message);
            return 3;
        }
    }
}
