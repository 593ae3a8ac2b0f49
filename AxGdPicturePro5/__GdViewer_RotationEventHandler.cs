/*
 * Handler signature taking a sender and a __GdViewer_RotationEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_RotationEventHandler(object sender, __GdViewer_RotationEvent e);
}
