// Stand-in for the GdPicture GdViewer ActiveX control (CLSID 96663db2-110c-45a2-8b0e-9616ecb11697).
// It holds only the members the program calls and shows the image it is given on its host, the
// AxGdViewer control, fitted to it for ZoomModeFitToViewer and at full size otherwise.
namespace GdPictureStubs
{
    using System;
    using System.Drawing;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using GdPicturePro5;

    [Guid("96663db2-110c-45a2-8b0e-9616ecb11697")]
    public class GdViewer
    {
        private readonly Control host;
        private Bitmap displayed;
        private ViewerZoomMode zoomMode;

        public GdViewer(Control host)
        {
            this.host = host;
            host.Paint += Paint;
            host.Resize += (sender, e) => host.Invalidate();
        }

        /// <summary>
        /// The key is only kept: this stand-in has nothing to unlock.
        /// </summary>
        public string LicenseKEY { get; set; }

        public ViewerZoomMode ZoomMode
        {
            get { return zoomMode; }
            set
            {
                zoomMode = value;
                host.Invalidate();
            }
        }

        /// <summary>
        /// Shows a copy of the image, so closing the image later leaves the view as it is.
        /// </summary>
        public GdPictureStatus DisplayFromGdPictureImage(int nImageID)
        {
            Bitmap image = ImageStore.Get(nImageID);
            if (image == null)
            {
                return GdPictureStatus.InvalidParameter;
            }
            if (displayed != null)
            {
                displayed.Dispose();
            }
            displayed = new Bitmap(image);
            host.Invalidate();
            host.Update();
            return GdPictureStatus.OK;
        }

        private void Paint(object sender, PaintEventArgs e)
        {
            e.Graphics.Clear(host.BackColor);
            if (displayed == null)
            {
                return;
            }
            Rectangle area = new Rectangle(0, 0, displayed.Width, displayed.Height);
            if (zoomMode == ViewerZoomMode.ZoomModeFitToViewer)
            {
                float scale = Math.Min((float)host.ClientSize.Width / displayed.Width, (float)host.ClientSize.Height / displayed.Height);
                area.Width = (int)(displayed.Width * scale);
                area.Height = (int)(displayed.Height * scale);
                area.X = (host.ClientSize.Width - area.Width) / 2;
                area.Y = (host.ClientSize.Height - area.Height) / 2;
            }
            e.Graphics.DrawImage(displayed, area);
        }
    }
}
