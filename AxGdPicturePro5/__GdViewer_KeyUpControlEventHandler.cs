/*
 * Handler signature taking a sender and a __GdViewer_KeyUpControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_KeyUpControlEventHandler(object sender, __GdViewer_KeyUpControlEvent e);
}
