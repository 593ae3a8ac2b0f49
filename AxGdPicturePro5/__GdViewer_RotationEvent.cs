/*
 * Read-only carrier for a rotation notification, storing a short degree and a short direction that
 * getters return unchanged.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_RotationEvent
    {
        public short Degree
        {
            get
            {
                return m_Degree;
            }
        }
        public short Direction
        {
            get
            {
                return m_Direction;
            }
        }
        private short m_Degree;
        private short m_Direction;
        /// <summary>
        /// Neither value is range-checked, so a degree such as 450 or a negative direction is
        /// stored as given.
        /// </summary>
        public __GdViewer_RotationEvent(short pDegree, short pDirection)
        {
            m_Degree = pDegree;
            m_Direction = pDirection;
        }
    }
}
