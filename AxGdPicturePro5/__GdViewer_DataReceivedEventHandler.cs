/*
 * Handler signature taking a sender and a __GdViewer_DataReceivedEvent argument.
 */
namespace AxGdPicturePro5
{
    public delegate void __GdViewer_DataReceivedEventHandler(object sender, __GdViewer_DataReceivedEvent e);
}
