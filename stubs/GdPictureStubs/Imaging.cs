// Stand-in for the GdPicture Imaging ActiveX control (CLSID 98dd86c5-41ab-4f46-97da-f758ad460584).
// It holds only the members the program calls, in the signatures the AxImaging wrapper passes on
// to _Imaging, and does their work with System.Drawing on the images of ImageStore. The call that
// changes or saves an image acts on the current image, which CreateImageFromFile and
// SetNativeImage choose.
namespace GdPictureStubs
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Drawing.Drawing2D;
    using System.Drawing.Imaging;
    using System.IO;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using GdPicturePro5;
    using PdfSharp.Drawing;
    using PdfSharp.Pdf;

    [Guid("98dd86c5-41ab-4f46-97da-f758ad460584")]
    public class Imaging
    {
        private int currentID;
        private string licenseNumber;

        public Imaging(Control host)
        {
        }

        public int argb(int nAlpha, int nRed, int nGreen, int nBlue)
        {
            return (nAlpha << 24) | ((nRed & 0xFF) << 16) | ((nGreen & 0xFF) << 8) | (nBlue & 0xFF);
        }

        public void ColorGetARGBFromARGBValue(int nARGBValue, ref byte nAlpha, ref byte nRed, ref byte nGreen, ref byte nBlue)
        {
            nAlpha = (byte)(nARGBValue >> 24);
            nRed = (byte)(nARGBValue >> 16);
            nGreen = (byte)(nARGBValue >> 8);
            nBlue = (byte)nARGBValue;
        }

        /// <summary>
        /// The key is only kept: this stand-in has nothing to unlock, and it validates no key.
        /// </summary>
        public bool SetLicenseNumber(string sKey)
        {
            licenseNumber = sKey;
            return false;
        }

        /// <summary>
        /// Loads a file through a managed stream, so MONO_IOMAP reaches paths with backslashes.
        /// Returns the new image's ID, which becomes the current image, or 0 if it can't be read.
        /// </summary>
        public int CreateImageFromFile(string sFilePath)
        {
            try
            {
                using (FileStream stream = File.OpenRead(sFilePath))
                using (Image image = Image.FromStream(stream))
                {
                    currentID = ImageStore.Add(ToArgb(image));
                    return currentID;
                }
            }
            catch (Exception)
            {
                return 0;
            }
        }

        public int GetNativeImage()
        {
            return currentID;
        }

        public void SetNativeImage(int nImageID)
        {
            currentID = nImageID;
        }

        public int GetWidth()
        {
            return Current.Width;
        }

        public int GetHeight()
        {
            return Current.Height;
        }

        public GdPictureStatus Rotate(GdPicturePro5.RotateFlipType nRotation)
        {
            // The library's rotation values follow System.Drawing's.
            Current.RotateFlip((System.Drawing.RotateFlipType)nRotation);
            return GdPictureStatus.OK;
        }

        /// <summary>
        /// The interpolation mode argument is ignored in this stub, which always scales with
        /// high-quality bilinear filtering, unlike the library, which resamples with the mode it is
        /// given.
        /// </summary>
        public GdPictureStatus ResizeImage(int nNewImageWidth, int nNewImageHeight, GdPicturePro5.InterpolationMode nInterpolationMode)
        {
            Bitmap image = Current;
            Bitmap resized = NewLike(image, nNewImageWidth, nNewImageHeight, PixelFormat.Format32bppArgb);
            using (Graphics g = Graphics.FromImage(resized))
            {
                g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBilinear;
                g.PixelOffsetMode = PixelOffsetMode.Half;
                g.DrawImage(image, new Rectangle(0, 0, nNewImageWidth, nNewImageHeight));
            }
            ImageStore.Replace(currentID, resized);
            return GdPictureStatus.OK;
        }

        public GdPictureStatus SetHorizontalResolution(float nHorizontalresolution)
        {
            Current.SetResolution(nHorizontalresolution, Dpi(Current.VerticalResolution));
            return GdPictureStatus.OK;
        }

        public GdPictureStatus SetVerticalResolution(float nVerticalresolution)
        {
            Current.SetResolution(Dpi(Current.HorizontalResolution), nVerticalresolution);
            return GdPictureStatus.OK;
        }

        /// <summary>
        /// Writes the text from (nDstLeft, nDstTop), turned clockwise by nAngle degrees, in
        /// a font nFontSize pixels high.
        /// </summary>
        public GdPictureStatus DrawRotatedText(float nAngle, string sText, int nDstLeft, int nDstTop, int nFontSize, GdPicturePro5.FontStyle nFontStyle, Colors nColorARGB, string sFontName, bool bAntiAlias)
        {
            Bitmap image = Editable();
            using (Graphics g = Graphics.FromImage(image))
            using (Font font = new Font(sFontName, nFontSize, (System.Drawing.FontStyle)nFontStyle, GraphicsUnit.Pixel))
            using (SolidBrush brush = new SolidBrush(Color.FromArgb((int)nColorARGB)))
            {
                g.TextRenderingHint = bAntiAlias ? System.Drawing.Text.TextRenderingHint.AntiAlias : System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit;
                g.TranslateTransform(nDstLeft, nDstTop);
                g.RotateTransform(nAngle);
                g.DrawString(sText, font, brush, 0, 0);
            }
            return GdPictureStatus.OK;
        }

        /// <summary>
        /// Draws image nImageID, scaled to the destination rectangle, onto the current image and
        /// leaves out its pixels whose red, green and blue equal the transparent colour.
        /// </summary>
        public GdPictureStatus DrawImageTransparencyColor(int nImageID, Colors nTransparentColor, int nDstLeft, int nDstTop, int nDstWidth, int nDstHeight, GdPicturePro5.InterpolationMode nInterpolationMode)
        {
            Bitmap source = ImageStore.Get(nImageID);
            if (source == null)
            {
                return GdPictureStatus.InvalidParameter;
            }
            Bitmap target = Editable();
            // The interpolation mode argument is ignored in this stub: ToArgb always scales the
            // source by nearest neighbour, unlike the library, which uses the mode it is given.
            Bitmap scaled = ToArgb(source, nDstWidth, nDstHeight);
            int[] from = GetPixels(scaled);
            int[] to = GetPixels(target);
            int key = (int)nTransparentColor & 0xFFFFFF;
            for (int y = 0; y < nDstHeight; y++)
            {
                int ty = nDstTop + y;
                if (ty < 0 || ty >= target.Height)
                {
                    continue;
                }
                for (int x = 0; x < nDstWidth; x++)
                {
                    int tx = nDstLeft + x;
                    int pixel = from[y * nDstWidth + x];
                    if (tx >= 0 && tx < target.Width && (pixel & 0xFFFFFF) != key)
                    {
                        to[ty * target.Width + tx] = pixel;
                    }
                }
            }
            SetPixels(target, to);
            scaled.Dispose();
            return GdPictureStatus.OK;
        }

        public GdPictureStatus ConvertTo8BppGrayScaleAdv()
        {
            Color[] palette = new Color[256];
            for (int i = 0; i < 256; i++)
            {
                palette[i] = Color.FromArgb(i, i, i);
            }
            return ToIndexed(PixelFormat.Format8bppIndexed, palette, ArgbPixels(Current), rgb => (byte)Brightness(rgb));
        }

        public GdPictureStatus ConvertTo1Bpp()
        {
            return ToIndexed(PixelFormat.Format1bppIndexed, new Color[] { Color.Black, Color.White }, ArgbPixels(Current), rgb => (byte)(Brightness(rgb) < 128 ? 0 : 1));
        }

        public GdPictureStatus ConvertTo4BppQ()
        {
            int[] pixels = ArgbPixels(Current);
            Color[] palette = Quantize(pixels, 16);
            return ToIndexed(PixelFormat.Format4bppIndexed, palette, pixels, rgb => Nearest(palette, rgb));
        }

        public GdPictureStatus ConvertTo8BppQ()
        {
            int[] pixels = ArgbPixels(Current);
            Color[] palette = Quantize(pixels, 256);
            return ToIndexed(PixelFormat.Format8bppIndexed, palette, pixels, rgb => Nearest(palette, rgb));
        }

        public GdPictureStatus ConvertTo24BppRGB()
        {
            Bitmap image = Current;
            Bitmap converted = NewLike(image, image.Width, image.Height, PixelFormat.Format24bppRgb);
            using (Graphics g = Graphics.FromImage(converted))
            {
                g.Clear(Color.White);
                g.DrawImage(image, new Rectangle(0, 0, image.Width, image.Height));
            }
            ImageStore.Replace(currentID, converted);
            return GdPictureStatus.OK;
        }

        public GdPictureStatus SaveAsTIFF(string sFilePath, TifCompression nModeCompression)
        {
            // Only LZW is accepted in this stub, and any other compression mode returns
            // InvalidParameter with no file written, whereas the library writes TIFF files with
            // the other compression modes it defines.
            if (nModeCompression != TifCompression.CompressionLZW)
            {
                return GdPictureStatus.InvalidParameter;
            }
            using (FileStream stream = File.Create(sFilePath))
            {
                TiffWriter.Write(stream, Current, true);
            }
            return GdPictureStatus.OK;
        }

        /// <summary>
        /// Writes a one-page PDF whose page has the current image's size at its resolution.
        /// </summary>
        public bool SaveAsPDF(string sFilePath, string sTitle, string sCreator, string sAuthor, string sProducer)
        {
            Bitmap image = Current;
            using (PdfDocument document = new PdfDocument())
            using (MemoryStream png = new MemoryStream())
            {
                // The producer argument is ignored in this stub, so the PDF does not carry the
                // caller's producer, unlike the library, which records it with the other document
                // details.
                document.Info.Title = sTitle;
                document.Info.Creator = sCreator;
                document.Info.Author = sAuthor;
                PdfPage page = document.AddPage();
                page.Width = XUnit.FromInch(image.Width / Dpi(image.HorizontalResolution));
                page.Height = XUnit.FromInch(image.Height / Dpi(image.VerticalResolution));
                // The PDF writer reads no indexed PNG, so the page goes in as 32-bit ARGB.
                using (Bitmap argb = ToArgb(image))
                {
                    argb.Save(png, ImageFormat.Png);
                }
                png.Position = 0;
                using (XGraphics graphics = XGraphics.FromPdfPage(page))
                using (XImage picture = XImage.FromStream(png))
                {
                    graphics.DrawImage(picture, 0, 0, page.Width, page.Height);
                }
                using (FileStream stream = File.Create(sFilePath))
                {
                    document.Save(stream);
                }
            }
            return true;
        }

        public GdPictureStatus SaveAsJPEG(string sFilePath, int nQuality)
        {
            EncoderParameters parameters = new EncoderParameters(1);
            parameters.Param[0] = new EncoderParameter(System.Drawing.Imaging.Encoder.Quality, (long)nQuality);
            return Save(sFilePath, ImageFormat.Jpeg, parameters);
        }

        public GdPictureStatus SaveAsBmp(string sFilePath)
        {
            return Save(sFilePath, ImageFormat.Bmp, null);
        }

        public GdPictureStatus SaveAsPNG(string sFilePath)
        {
            return Save(sFilePath, ImageFormat.Png, null);
        }

        public GdPictureStatus SaveAsGIF(string sFilePath)
        {
            return Save(sFilePath, ImageFormat.Gif, null);
        }

        public GdPictureStatus CloseImage(int nImageID)
        {
            return ImageStore.Remove(nImageID) ? GdPictureStatus.OK : GdPictureStatus.InvalidParameter;
        }

        private Bitmap Current
        {
            get
            {
                Bitmap image = ImageStore.Get(currentID);
                if (image == null)
                {
                    throw new InvalidOperationException("No image is open under ID " + currentID + ".");
                }
                return image;
            }
        }

        /// <summary>
        /// The current image in a format Graphics can draw on: an indexed image is first turned
        /// into 32-bit ARGB.
        /// </summary>
        private Bitmap Editable()
        {
            Bitmap image = Current;
            if ((image.PixelFormat & PixelFormat.Indexed) != 0)
            {
                image = ToArgb(image);
                ImageStore.Replace(currentID, image);
            }
            return image;
        }

        private GdPictureStatus Save(string path, ImageFormat format, EncoderParameters parameters)
        {
            ImageCodecInfo codec = null;
            foreach (ImageCodecInfo encoder in ImageCodecInfo.GetImageEncoders())
            {
                if (encoder.FormatID == format.Guid)
                {
                    codec = encoder;
                }
            }
            using (FileStream stream = File.Create(path))
            {
                Current.Save(stream, codec, parameters);
            }
            return GdPictureStatus.OK;
        }

        /// <summary>
        /// Makes the current image an indexed one of the given format and palette, each pixel's
        /// index chosen from its colour in the current image's ARGB pixels.
        /// </summary>
        private GdPictureStatus ToIndexed(PixelFormat format, Color[] palette, int[] pixels, Func<int, byte> indexOf)
        {
            Bitmap image = Current;
            Dictionary<int, byte> indexes = new Dictionary<int, byte>();
            Bitmap indexed = NewLike(image, image.Width, image.Height, format);
            ColorPalette entries = indexed.Palette;
            for (int i = 0; i < entries.Entries.Length; i++)
            {
                entries.Entries[i] = i < palette.Length ? palette[i] : Color.Black;
            }
            indexed.Palette = entries;
            int bits = Image.GetPixelFormatSize(format);
            BitmapData data = indexed.LockBits(new Rectangle(0, 0, image.Width, image.Height), ImageLockMode.WriteOnly, format);
            byte[] rows = new byte[data.Stride * image.Height];
            for (int y = 0; y < image.Height; y++)
            {
                for (int x = 0; x < image.Width; x++)
                {
                    int rgb = pixels[y * image.Width + x] & 0xFFFFFF;
                    byte index;
                    if (!indexes.TryGetValue(rgb, out index))
                    {
                        index = indexOf(rgb);
                        indexes[rgb] = index;
                    }
                    int bit = x * bits;
                    rows[y * data.Stride + bit / 8] |= (byte)(index << (8 - bits - bit % 8));
                }
            }
            Marshal.Copy(rows, 0, data.Scan0, rows.Length);
            indexed.UnlockBits(data);
            ImageStore.Replace(currentID, indexed);
            return GdPictureStatus.OK;
        }

        private static int Brightness(int rgb)
        {
            return (((rgb >> 16) & 0xFF) * 299 + ((rgb >> 8) & 0xFF) * 587 + (rgb & 0xFF) * 114 + 500) / 1000;
        }

        private static byte Nearest(Color[] palette, int rgb)
        {
            int r = (rgb >> 16) & 0xFF, g = (rgb >> 8) & 0xFF, b = rgb & 0xFF;
            int best = 0, bestDistance = int.MaxValue;
            for (int i = 0; i < palette.Length; i++)
            {
                int dr = palette[i].R - r, dg = palette[i].G - g, db = palette[i].B - b;
                int distance = dr * dr * 3 + dg * dg * 4 + db * db * 2;
                if (distance < bestDistance)
                {
                    best = i;
                    bestDistance = distance;
                }
            }
            return (byte)best;
        }

        /// <summary>
        /// The most frequent colours of the image, counted on 5 bits per channel, as a palette of
        /// at most the given size.
        /// </summary>
        private static Color[] Quantize(int[] pixels, int size)
        {
            Dictionary<int, int> counts = new Dictionary<int, int>();
            foreach (int pixel in pixels)
            {
                int bin = ((pixel >> 9) & 0x7C00) | ((pixel >> 6) & 0x3E0) | ((pixel >> 3) & 0x1F);
                int count;
                counts.TryGetValue(bin, out count);
                counts[bin] = count + 1;
            }
            List<KeyValuePair<int, int>> bins = new List<KeyValuePair<int, int>>(counts);
            bins.Sort((a, b) => b.Value.CompareTo(a.Value));
            Color[] palette = new Color[Math.Min(size, bins.Count)];
            for (int i = 0; i < palette.Length; i++)
            {
                int bin = bins[i].Key;
                palette[i] = Color.FromArgb(((bin >> 10) & 0x1F) * 255 / 31, ((bin >> 5) & 0x1F) * 255 / 31, (bin & 0x1F) * 255 / 31);
            }
            return palette;
        }

        /// <summary>
        /// An image that names no resolution has 0 dpi here; it counts as 96.
        /// </summary>
        internal static float Dpi(float resolution)
        {
            return resolution > 0 ? resolution : 96;
        }

        private static Bitmap NewLike(Image image, int width, int height, PixelFormat format)
        {
            Bitmap bitmap = new Bitmap(width, height, format);
            bitmap.SetResolution(Dpi(image.HorizontalResolution), Dpi(image.VerticalResolution));
            return bitmap;
        }

        private static Bitmap ToArgb(Image image)
        {
            return ToArgb(image, image.Width, image.Height);
        }

        private static Bitmap ToArgb(Image image, int width, int height)
        {
            Bitmap copy = NewLike(image, width, height, PixelFormat.Format32bppArgb);
            using (Graphics g = Graphics.FromImage(copy))
            {
                g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor;
                g.PixelOffsetMode = PixelOffsetMode.Half;
                g.DrawImage(image, new Rectangle(0, 0, width, height));
            }
            return copy;
        }

        private static int[] ArgbPixels(Image image)
        {
            using (Bitmap copy = ToArgb(image))
            {
                return GetPixels(copy);
            }
        }

        private static int[] GetPixels(Bitmap image)
        {
            BitmapData data = image.LockBits(new Rectangle(0, 0, image.Width, image.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb);
            int[] pixels = new int[image.Width * image.Height];
            for (int y = 0; y < image.Height; y++)
            {
                Marshal.Copy(data.Scan0 + y * data.Stride, pixels, y * image.Width, image.Width);
            }
            image.UnlockBits(data);
            return pixels;
        }

        private static void SetPixels(Bitmap image, int[] pixels)
        {
            BitmapData data = image.LockBits(new Rectangle(0, 0, image.Width, image.Height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb);
            for (int y = 0; y < image.Height; y++)
            {
                Marshal.Copy(pixels, y * image.Width, data.Scan0 + y * data.Stride, image.Width);
            }
            image.UnlockBits(data);
        }
    }
}
