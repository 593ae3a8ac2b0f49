/*
 * Handler signature taking a sender and a __GdViewerCnt_FileDropEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_FileDropEventHandler(object sender, __GdViewerCnt_FileDropEvent e);
}
