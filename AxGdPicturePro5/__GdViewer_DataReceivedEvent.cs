/*
 * Read-only carrier for a data-received notification: the constructor stores an object payload and
 * a Guid, and two getter properties hand them back unchanged.
 */
namespace AxGdPicturePro5
{
    public class __GdViewer_DataReceivedEvent
    {
        private object arBytesManaged;
        public object arBytes
        {
            get
            {
                return arBytesManaged;
            }
        }
        public System.Guid uid
        {
            get
            {
                return puid;
            }
        }
        private System.Guid puid;
        /// <summary>
        /// The ref argument is read once, so reassigning the caller's variable later leaves arBytes
        /// untouched, and nothing is written back through it.
        /// </summary>
        public __GdViewer_DataReceivedEvent(ref object pArBytes, System.Guid puid)
        {
            this.arBytesManaged = pArBytes;
            this.puid = puid;
        }
    }
}
