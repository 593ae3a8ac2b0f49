/*
 * Handler signature taking a sender and a __GdViewer_MouseUpControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_MouseUpControlEventHandler(object sender, __GdViewer_MouseUpControlEvent e);
}
