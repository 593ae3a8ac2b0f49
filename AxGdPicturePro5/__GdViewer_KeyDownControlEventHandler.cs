/*
 * Handler signature taking a sender and a __GdViewer_KeyDownControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_KeyDownControlEventHandler(object sender, __GdViewer_KeyDownControlEvent e);
}
