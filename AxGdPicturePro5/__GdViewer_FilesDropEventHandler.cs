/*
 * Handler signature taking a sender and a __GdViewer_FilesDropEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_FilesDropEventHandler(object sender, __GdViewer_FilesDropEvent e);
}
