/*
 * Read-only carrier for a multi-file drop notification: the constructor stores two integers that
 * the Handles and Count getters return unchanged.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_FilesDropEvent
    {
        public int Handles
        {
            get
            {
                return m_Handles;
            }
        }
        public int Count
        {
            get
            {
                return m_Count;
            }
        }
        private int m_Handles;
        private int m_Count;
        /// <summary>
        /// Neither argument is checked, so a zero or negative Count is stored as given.
        /// </summary>
        public __GdViewer_FilesDropEvent(int p_Handles, int pCount)
        {
            m_Handles = p_Handles;
            m_Count = pCount;
        }
    }
}
