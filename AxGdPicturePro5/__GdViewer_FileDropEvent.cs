/*
 * Read-only carrier for a file-drop notification: the constructor stores two integers that the
 * FileName and Count getters return unchanged.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_FileDropEvent
    {
        /// <summary>
        /// FileName is an int rather than text, copied as passed with no lookup or conversion.
        /// </summary>
        public int FileName
        {
            get
            {
                return m_FileName;
            }
        }
        public int Count
        {
            get
            {
                return m_Count;
            }
        }
        private int m_FileName;
        private int m_Count;
        public __GdViewer_FileDropEvent(int p_FileName, int pCount)
        {
            m_FileName = p_FileName;
            m_Count = pCount;
        }
    }
}
