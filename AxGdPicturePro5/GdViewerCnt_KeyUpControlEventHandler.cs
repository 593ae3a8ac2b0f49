/*
 * Handler signature taking a sender and a __GdViewerCnt_KeyUpControlEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewerCnt_KeyUpControlEventHandler(object sender, __GdViewerCnt_KeyUpControlEvent e);
}
