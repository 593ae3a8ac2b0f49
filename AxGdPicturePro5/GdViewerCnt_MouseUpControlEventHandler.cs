/*
 * Handler signature taking a sender and a __GdViewerCnt_MouseUpControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_MouseUpControlEventHandler(object sender, __GdViewerCnt_MouseUpControlEvent e);
}
