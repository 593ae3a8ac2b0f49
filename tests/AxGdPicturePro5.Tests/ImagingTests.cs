/*
 * Runs AxImaging and AxGdViewer against PNG files drawn into a temporary folder, then checks the
 * results by reading them back with System.Drawing. Each test builds its controls with the
 * BeginInit/EndInit pair and loads a picture with CreateImageFromFile. It then checks saved sizes,
 * pixel colours or TIFF header bytes, not the controls' own state. Read and TiffCompression only
 * look at files on disk.
 */
using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;
using AxGdPicturePro5;
using GdPicturePro5;
using Xunit;

/// <summary>
/// AxImaging and AxGdViewer as frm_Main uses them: created, initialised with EndInit, then
/// working on image files.
/// </summary>
public class ImagingTests : IDisposable
{
    /// <summary>
    /// The folder gets a GUID name for each instance, and xUnit builds a new instance for each
    /// test, so tests never share files.
    /// </summary>
    private readonly string folder = Path.Combine(Path.GetTempPath(), "imaging-tests-" + Guid.NewGuid().ToString("N"));

    public ImagingTests()
    {
        Directory.CreateDirectory(folder);
    }

    public void Dispose()
    {
        // The delete is recursive, so it also removes every file a test saved; a file still held
        // open would make it fail.
        Directory.Delete(folder, true);
    }

    internal static AxImaging NewImaging()
    {
        AxImaging imaging = new AxImaging();
        // Construction alone is not enough: WrapperTests shows that members throw until EndInit
        // has run.
        imaging.BeginInit();
        imaging.EndInit();
        return imaging;
    }

    /// <summary>
    /// A picture with a red left half and a blue right half.
    /// </summary>
    private string MakeImage(string name, int width, int height)
    {
        string path = Path.Combine(folder, name);
        using (Bitmap image = new Bitmap(width, height))
        using (Graphics g = Graphics.FromImage(image))
        {
            g.Clear(Color.Red);
            // width - width / 2 covers odd widths: for 41 the blue part starts at x = 20 and is 21
            // wide; for 40, red is x 0 to 19 and blue is x 20 to 39.
            g.FillRectangle(Brushes.Blue, width / 2, 0, width - width / 2, height);
            image.Save(path, ImageFormat.Png);
        }
        return path;
    }

    private static Bitmap Read(string path)
    {
        using (Image image = Image.FromFile(path))
        {
            // Copying into a new Bitmap lets the Image from FromFile be disposed, which releases
            // its lock on the file so the folder can be deleted.
            return new Bitmap(image);
        }
    }

    /// <summary>
    /// The value of the Compression tag in a little-endian TIFF's first directory.
    /// </summary>
    private static int TiffCompression(string path)
    {
        byte[] file = File.ReadAllBytes(path);
        // The first directory's offset sits at byte 4; BitConverter reads in the host's byte
        // order.
        int directory = BitConverter.ToInt32(file, 4);
        for (int i = 0; i < BitConverter.ToInt16(file, directory); i++)
        {
            // Each directory entry is 12 bytes after the 2-byte count: tag, type, count, then the
            // value at offset 8, read here as 16 bits.
            int entry = directory + 2 + i * 12;
            if (BitConverter.ToInt16(file, entry) == 259)
            {
                return BitConverter.ToInt16(file, entry + 8);
            }
        }
        // With no Compression entry, 1 is the value TIFF assumes by default.
        return 1;
    }

    [Fact]
    public void LoadsChangesAndSavesAnImage()
    {
        using (AxImaging imaging = NewImaging())
        {
            int imageID = imaging.CreateImageFromFile(MakeImage("page.png", 40, 30));
            Assert.NotEqual(0, imageID);
            Assert.Equal(imageID, imaging.GetNativeImage());
            imaging.Rotate(GdPicturePro5.RotateFlipType.Rotate90FlipNone);
            // After the clockwise turn the 40 x 30 page is 30 x 40; resizing to 60 x 80 doubles
            // it, so red fills y 0 to 39 and blue y 40 to 79.
            imaging.ResizeImage(60, 80);
            string output = Path.Combine(folder, "out.bmp");
            Assert.Equal(GdPictureStatus.OK, imaging.SaveAsBmp(output));
            Assert.Equal(GdPictureStatus.OK, imaging.CloseImage(imageID));
            using (Bitmap saved = Read(output))
            {
                Assert.Equal(new Size(60, 80), saved.Size);
                // Turned clockwise, the red left half is now on top.
                Assert.Equal(Color.Red.ToArgb(), saved.GetPixel(30, 10).ToArgb());
                Assert.Equal(Color.Blue.ToArgb(), saved.GetPixel(30, 70).ToArgb());
            }
            // A file that cannot be opened gives id 0 instead of throwing.
            Assert.Equal(0, imaging.CreateImageFromFile(Path.Combine(folder, "missing.tif")));
        }
    }

    [Fact]
    public void ViewerShowsAnImageOfTheImagingControl()
    {
        using (Form form = new Form())
        using (AxImaging imaging = NewImaging())
        using (AxGdViewer viewer = new AxGdViewer())
        {
            viewer.BeginInit();
            viewer.Size = new Size(100, 100);
            // Size and parent are set before EndInit, so the control is already sized and placed
            // when it is initialised.
            form.Controls.Add(viewer);
            viewer.EndInit();
            imaging.CreateImageFromFile(MakeImage("page.png", 40, 20));
            // This is set only after EndInit, because WrapperTests shows that setting it earlier
            // throws.
            viewer.LicenseKEY = "key";
            Assert.Equal(GdPictureStatus.OK, viewer.DisplayFromGdPictureImage(imaging.GetNativeImage()));
            viewer.ZoomMode = ViewerZoomMode.ZoomModeFitToViewer;
            using (Bitmap shown = new Bitmap(100, 100))
            {
                viewer.DrawToBitmap(shown, new Rectangle(0, 0, 100, 100));
                // Fitted to the width and centred: 100 x 50 from y = 25.
                Assert.Equal(Color.Red.ToArgb(), shown.GetPixel(10, 50).ToArgb());
                Assert.Equal(Color.Blue.ToArgb(), shown.GetPixel(90, 50).ToArgb());
                // (10, 10) lies above the image's top edge at y = 25, so it must show background,
                // not red.
                Assert.NotEqual(Color.Red.ToArgb(), shown.GetPixel(10, 10).ToArgb());
            }
        }
    }

    [Fact]
    public void ShortOverloadsPassTheirDefaultsOn()
    {
        using (AxImaging imaging = NewImaging())
        {
            imaging.CreateImageFromFile(MakeImage("page.png", 200, 60));
            // Black text, as DrawRotatedText's short form says.
            imaging.DrawRotatedText(0, "Testversion", 2, 2, 40);
            string output = Path.Combine(folder, "out.tif");
            imaging.SaveAsTIFF(output);
            using (Bitmap saved = Read(output))
            {
                // The one-argument SaveAsTIFF must pass on a default that yields compression value
                // 5.
                Assert.Equal(5, TiffCompression(output));
                bool black = false;
                for (int x = 0; x < 200; x++)
                {
                    for (int y = 0; y < 60; y++)
                    {
                        // The colours must match exactly, so only fully black pixels count, and at
                        // least one is needed.
                        black |= saved.GetPixel(x, y).ToArgb() == Color.Black.ToArgb();
                    }
                }
                Assert.True(black);
            }
        }
    }
}
