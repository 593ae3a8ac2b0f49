/*
 * Read-only carrier for a key-press notification holding one short value set by the constructor.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_KeyPressControlEvent
    {
        public short KeyAscii
        {
            get
            {
                return p_KeyAscii;
            }
        }
        private short p_KeyAscii;
        /// <summary>
        /// The ref value is copied once, and no change is ever written back to the caller.
        /// </summary>
        public __GdViewer_KeyPressControlEvent(ref short pKeyAscii)
        {
            p_KeyAscii = pKeyAscii;
        }
    }
}
