// Part of the stand-in Imaging control: writes one image as a baseline TIFF with LZW compression,
// which System.Drawing under Mono can't (it ignores the compression asked for and fails on indexed
// images). Indexed images keep their palette and bit depth; any other is written as 24-bit RGB.
namespace GdPictureStubs
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Drawing.Imaging;
    using System.IO;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Writes one bitmap as a little-endian TIFF with a single strip: the header, one directory of
    /// 12 or 13 entries, then the values too long for an entry (bits per sample for RGB, the two
    /// resolutions, the colour map for indexed images) and finally the pixel strip, so the offsets
    /// computed first must keep the order in which these are written. Pixels flattens rows without
    /// stride padding, reading non-indexed images as 32-bit ARGB and reordering each pixel's blue,
    /// green and red bytes to red, green and blue. Compress, used only when lzw is set, turns those
    /// bytes into the strip.
    /// </summary>
    internal static class TiffWriter
    {
        private const int ClearCode = 256;
        private const int EndCode = 257;

        public static void Write(Stream stream, Bitmap image, bool lzw)
        {
            bool indexed = (image.PixelFormat & PixelFormat.Indexed) != 0;
            int bits = indexed ? Image.GetPixelFormatSize(image.PixelFormat) : 8;
            int samples = indexed ? 1 : 3;
            byte[] pixels = Pixels(image, indexed, bits);
            byte[] strip = lzw ? Compress(pixels) : pixels;

            BinaryWriter writer = new BinaryWriter(stream);
            int tagCount = indexed ? 13 : 12;
            // Values too long for an entry follow the directory: bits per sample, resolutions,
            // colour map, then the pixel strip.
            int bitsOffset = 8 + 2 + tagCount * 12 + 4;
            int resolutionOffset = bitsOffset + (indexed ? 0 : 6);
            int colorMapOffset = resolutionOffset + 16;
            int colorMapLength = indexed ? 3 * (1 << bits) * 2 : 0;
            int stripOffset = colorMapOffset + colorMapLength;

            writer.Write((byte)'I');
            writer.Write((byte)'I');
            writer.Write((short)42);
            writer.Write(8);
            writer.Write((short)tagCount);
            Entry(writer, 256, 4, 1, image.Width);
            Entry(writer, 257, 4, 1, image.Height);
            Entry(writer, 258, 3, samples, indexed ? bits : bitsOffset);
            Entry(writer, 259, 3, 1, lzw ? 5 : 1);
            Entry(writer, 262, 3, 1, indexed ? 3 : 2);
            Entry(writer, 273, 4, 1, stripOffset);
            Entry(writer, 277, 3, 1, samples);
            Entry(writer, 278, 4, 1, image.Height);
            Entry(writer, 279, 4, 1, strip.Length);
            Entry(writer, 282, 5, 1, resolutionOffset);
            Entry(writer, 283, 5, 1, resolutionOffset + 8);
            Entry(writer, 296, 3, 1, 2);
            if (indexed)
            {
                Entry(writer, 320, 3, 3 * (1 << bits), colorMapOffset);
            }
            writer.Write(0);
            if (!indexed)
            {
                writer.Write((short)8);
                writer.Write((short)8);
                writer.Write((short)8);
            }
            writer.Write((int)Math.Round(Imaging.Dpi(image.HorizontalResolution) * 100));
            writer.Write(100);
            writer.Write((int)Math.Round(Imaging.Dpi(image.VerticalResolution) * 100));
            writer.Write(100);
            if (indexed)
            {
                Color[] palette = image.Palette.Entries;
                for (int channel = 0; channel < 3; channel++)
                {
                    for (int i = 0; i < 1 << bits; i++)
                    {
                        Color color = i < palette.Length ? palette[i] : Color.Black;
                        int value = channel == 0 ? color.R : channel == 1 ? color.G : color.B;
                        writer.Write((ushort)(value * 257));
                    }
                }
            }
            writer.Write(strip);
            writer.Flush();
        }

        /// <summary>
        /// A directory entry; a short value sits in the first half of the value field.
        /// </summary>
        private static void Entry(BinaryWriter writer, int tag, int type, int count, int value)
        {
            writer.Write((short)tag);
            writer.Write((short)type);
            writer.Write(count);
            if (type == 3 && count == 1)
            {
                writer.Write((short)value);
                writer.Write((short)0);
            }
            else
            {
                writer.Write(value);
            }
        }

        /// <summary>
        /// The rows without padding: packed indexes, or red, green and blue bytes.
        /// </summary>
        private static byte[] Pixels(Bitmap image, bool indexed, int bits)
        {
            PixelFormat format = indexed ? image.PixelFormat : PixelFormat.Format32bppArgb;
            int rowLength = indexed ? (image.Width * bits + 7) / 8 : image.Width * 3;
            byte[] pixels = new byte[rowLength * image.Height];
            BitmapData data = image.LockBits(new Rectangle(0, 0, image.Width, image.Height), ImageLockMode.ReadOnly, format);
            byte[] row = new byte[Math.Abs(data.Stride)];
            for (int y = 0; y < image.Height; y++)
            {
                Marshal.Copy(data.Scan0 + y * data.Stride, row, 0, row.Length);
                if (indexed)
                {
                    Array.Copy(row, 0, pixels, y * rowLength, rowLength);
                }
                else
                {
                    for (int x = 0; x < image.Width; x++)
                    {
                        pixels[y * rowLength + x * 3] = row[x * 4 + 2];
                        pixels[y * rowLength + x * 3 + 1] = row[x * 4 + 1];
                        pixels[y * rowLength + x * 3 + 2] = row[x * 4];
                    }
                }
            }
            image.UnlockBits(data);
            return pixels;
        }

        /// <summary>
        /// TIFF's LZW: codes of 9 to 12 bits, most significant bit first, widened one code early
        /// as TIFF readers expect, the table cleared before it overflows.
        /// </summary>
        private static byte[] Compress(byte[] data)
        {
            MemoryStream output = new MemoryStream();
            Dictionary<int, int> table = new Dictionary<int, int>();
            int width = 9;
            int next = 258;
            long buffer = 0;
            int buffered = 0;
            Action<int> put = code =>
            {
                buffer = (buffer << width) | (uint)code;
                buffered += width;
                while (buffered >= 8)
                {
                    output.WriteByte((byte)(buffer >> (buffered - 8)));
                    buffered -= 8;
                }
            };
            Action added = () =>
            {
                next++;
                if (next == 4094)
                {
                    put(ClearCode);
                    table.Clear();
                    next = 258;
                    width = 9;
                }
                else if (next > (1 << width) - 1)
                {
                    width++;
                }
            };
            put(ClearCode);
            int prefix = -1;
            foreach (byte value in data)
            {
                if (prefix < 0)
                {
                    prefix = value;
                    continue;
                }
                int key = (prefix << 8) | value;
                int code;
                if (table.TryGetValue(key, out code))
                {
                    prefix = code;
                    continue;
                }
                put(prefix);
                table[key] = next;
                added();
                prefix = value;
            }
            if (prefix >= 0)
            {
                put(prefix);
                added();
            }
            put(EndCode);
            if (buffered > 0)
            {
                output.WriteByte((byte)(buffer << (8 - buffered)));
            }
            return output.ToArray();
        }
    }
}
