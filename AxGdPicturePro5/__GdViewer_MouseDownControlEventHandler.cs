/*
 * Handler signature taking a sender and a __GdViewer_MouseDownControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_MouseDownControlEventHandler(object sender, __GdViewer_MouseDownControlEvent e);
}
