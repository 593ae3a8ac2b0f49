/*
 * Handler signature taking a sender and a __GdViewerCnt_FilesDropEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_FilesDropEventHandler(object sender, __GdViewerCnt_FilesDropEvent e);
}
