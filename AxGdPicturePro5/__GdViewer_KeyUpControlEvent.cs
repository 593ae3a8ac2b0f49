/*
 * Read-only carrier for a key-up notification, holding a short key code and an int shift value
 * passed to the constructor and returned by getters.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_KeyUpControlEvent
    {
        public short KeyCode
        {
            get
            {
                return p_KeyCode;
            }
        }
        public int Shift
        {
            get
            {
                return m_Shift;
            }
        }
        private short p_KeyCode;
        private int m_Shift;
        /// <summary>
        /// pKeyCode is copied into the field once, so later changes to the caller's variable do not
        /// affect KeyCode.
        /// </summary>
        public __GdViewer_KeyUpControlEvent(ref short pKeyCode, int pShift)
        {
            p_KeyCode = pKeyCode;
            m_Shift = pShift;
        }
    }
}
