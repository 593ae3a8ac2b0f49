/*
 * Read-only carrier for a mouse-up notification: the constructor stores button, shift and x, y
 * integers, and four getters return them unchanged.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_MouseUpControlEvent
    {
        public int Button
        {
            get
            {
                return m_Button;
            }
        }
        public int Shift
        {
            get
            {
                return m_Shift;
            }
        }
        /// <summary>
        /// x and y are returned exactly as passed, with no scaling or coordinate conversion
        /// applied.
        /// </summary>
        public int x
        {
            get
            {
                return m_X;
            }
        }
        public int y
        {
            get
            {
                return m_Y;
            }
        }
        private int m_Button;
        private int m_Shift;
        private int m_X;
        private int m_Y;
        /// <summary>
        /// The argument order is button, shift, x, y, and swapping the last two would silently
        /// exchange the coordinates.
        /// </summary>
        public __GdViewer_MouseUpControlEvent(int p_Button, int pShift, int px, int py)
        {
            m_Button = p_Button;
            m_Shift = pShift;
            m_X = px;
            m_Y = py;
        }
    }
}
