/*
 * Handler signature taking a sender and a __GdViewerCnt_MouseMoveControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_MouseMoveControlEventHandler(object sender, __GdViewerCnt_MouseMoveControlEvent e);
}
