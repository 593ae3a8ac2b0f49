/*
 * Handler signature taking a sender and a __GdViewerCnt_RotationEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_RotationEventHandler(object sender, __GdViewerCnt_RotationEvent e);
}
