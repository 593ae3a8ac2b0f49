/*
 * Handler signature taking a sender and a __GdViewer_MouseMoveControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_MouseMoveControlEventHandler(object sender, __GdViewer_MouseMoveControlEvent e);
}
