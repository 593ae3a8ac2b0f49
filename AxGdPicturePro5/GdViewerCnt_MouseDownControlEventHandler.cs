/*
 * Handler signature taking a sender and a __GdViewerCnt_MouseDownControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_MouseDownControlEventHandler(object sender, __GdViewerCnt_MouseDownControlEvent e);
}
