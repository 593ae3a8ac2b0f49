/*
 * Handler signature taking a sender and a __GdViewer_FileDropEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_FileDropEventHandler(object sender, __GdViewer_FileDropEvent e);
}
