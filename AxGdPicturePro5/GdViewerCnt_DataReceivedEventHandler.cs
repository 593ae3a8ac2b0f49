/*
 * Handler signature taking a sender and a __GdViewerCnt_DataReceivedEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_DataReceivedEventHandler(object sender, __GdViewerCnt_DataReceivedEvent e);
}
