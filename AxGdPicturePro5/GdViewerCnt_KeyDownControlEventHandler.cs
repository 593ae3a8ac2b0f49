/*
 * Handler signature taking a sender and a __GdViewerCnt_KeyDownControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_KeyDownControlEventHandler(object sender, __GdViewerCnt_KeyDownControlEvent e);
}
