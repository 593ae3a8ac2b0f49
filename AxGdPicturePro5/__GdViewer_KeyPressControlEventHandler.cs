/*
 * Handler signature taking a sender and a __GdViewer_KeyPressControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_KeyPressControlEventHandler(object sender, __GdViewer_KeyPressControlEvent e);
}
