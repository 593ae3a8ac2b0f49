/*
 * Handler signature taking a sender and a __GdViewerCnt_KeyPressControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_KeyPressControlEventHandler(object sender, __GdViewerCnt_KeyPressControlEvent e);
}
