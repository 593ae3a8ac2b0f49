// Stand-in for the GdPicture image table: the images both stand-in controls share, by image ID.
namespace GdPictureStubs
{
    using System.Collections.Generic;
    using System.Drawing;

    internal static class ImageStore
    {
        private static readonly Dictionary<int, Bitmap> images = new Dictionary<int, Bitmap>();
        private static int lastID;

        public static int Add(Bitmap image)
        {
            lock (images)
            {
                lastID++;
                images[lastID] = image;
                return lastID;
            }
        }

        /// <summary>
        /// The image under an ID, or Nothing for an ID that is not open.
        /// </summary>
        public static Bitmap Get(int imageID)
        {
            lock (images)
            {
                Bitmap image;
                return images.TryGetValue(imageID, out image) ? image : null;
            }
        }

        /// <summary>
        /// Puts a changed image under its ID, disposing the one it replaces.
        /// </summary>
        public static void Replace(int imageID, Bitmap image)
        {
            lock (images)
            {
                Bitmap old = images[imageID];
                images[imageID] = image;
                if (old != image)
                {
                    old.Dispose();
                }
            }
        }

        public static bool Remove(int imageID)
        {
            lock (images)
            {
                Bitmap image;
                if (!images.TryGetValue(imageID, out image))
                {
                    return false;
                }
                images.Remove(imageID);
                image.Dispose();
                return true;
            }
        }
    }
}
