/*
 * Receives viewer events through the __GdViewer interface and passes each one to a managed
 * delegate held in a public field. Each public event method is paired with exactly one delegate
 * field. The method tests that field for null and, if it is set, invokes it with the same
 * arguments. By-reference parameters stay by reference, so a handler's changes reach the caller.
 * Code outside this class fills the fields after construction, and until then each event is
 * dropped without error. ClassInterfaceType.None gives the class no class interface of its own, so
 * callers reach these methods through __GdViewer.
 */
using System.Runtime.InteropServices;

namespace GdPicturePro5
{
    
    // 
    // Helper class to manage the event sink interfaces.
    // 
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __GdViewer_SinkHelper : __GdViewer
    {
        
        /// <summary>
        /// Public, and no method in this class reads it. The constructor sets it to 0, so any other
        /// value must be written by outside code.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Handler slot for PaintControl. As with every m_...Delegate field below, null makes the
        /// matching method return without doing anything. A plain assignment replaces any earlier
        /// handler, while += combines handlers into one multicast delegate that runs them in order.
        /// </summary>
        public __GdViewer_PaintControlEventHandler m_PaintControlDelegate;
        
        public __GdViewer_ResizeControlEventHandler m_ResizeControlDelegate;
        
        public __GdViewer_MouseUpControlEventHandler m_MouseUpControlDelegate;
        
        public __GdViewer_MouseDownControlEventHandler m_MouseDownControlDelegate;
        
        public __GdViewer_DblClickControlEventHandler m_DblClickControlDelegate;
        
        public __GdViewer_ClickControlEventHandler m_ClickControlDelegate;
        
        public __GdViewer_MouseMoveControlEventHandler m_MouseMoveControlDelegate;
        
        public __GdViewer_KeyDownControlEventHandler m_KeyDownControlDelegate;
        
        public __GdViewer_KeyUpControlEventHandler m_KeyUpControlDelegate;
        
        public __GdViewer_KeyPressControlEventHandler m_KeyPressControlDelegate;
        
        public __GdViewer_DisplayEventHandler m_DisplayDelegate;
        
        public __GdViewer_PictureChangedEventHandler m_PictureChangedDelegate;
        
        public __GdViewer_PictureChangeEventHandler m_PictureChangeDelegate;
        
        public __GdViewer_FilesDropEventHandler m_FilesDropDelegate;
        
        public __GdViewer_FileDropEventHandler m_FileDropDelegate;
        
        public __GdViewer_PageChangeEventHandler m_PageChangeDelegate;
        
        public __GdViewer_RotationEventHandler m_RotationDelegate;
        
        public __GdViewer_ScrollControlEventHandler m_ScrollControlDelegate;
        
        public __GdViewer_ZoomChangeEventHandler m_ZoomChangeDelegate;
        
        public __GdViewer_DataReceivedEventHandler m_DataReceivedDelegate;
        
        // 
        // Each of the 'raiser' methods below forwards the event to the 
        // registered delegate, if any.
        // 
        public void PaintControl()
        {
            if ((this.m_PaintControlDelegate != null))
            {
                // The call takes no arguments and returns nothing, so the handler cannot send
                // anything back.
                this.m_PaintControlDelegate();
            }
        }
        
        public void ResizeControl()
        {
            if ((this.m_ResizeControlDelegate != null))
            {
                this.m_ResizeControlDelegate();
            }
        }
        
        /// <summary>
        /// All four arguments are passed by reference. If a handler sets X = 10, the caller reads
        /// 10 after this returns. With no handler set, all four come back unchanged.
        /// </summary>
        public void MouseUpControl(ref System.Int16 button, ref System.Int16 shift, ref System.Single X, ref System.Single Y)
        {
            if ((this.m_MouseUpControlDelegate != null))
            {
                this.m_MouseUpControlDelegate(ref button, ref shift, ref X, ref Y);
            }
        }
        
        /// <summary>
        /// Uses its own field, so a handler set only in m_MouseUpControlDelegate is not run for a
        /// mouse-down.
        /// </summary>
        public void MouseDownControl(ref System.Int16 button, ref System.Int16 shift, ref System.Single X, ref System.Single Y)
        {
            if ((this.m_MouseDownControlDelegate != null))
            {
                this.m_MouseDownControlDelegate(ref button, ref shift, ref X, ref Y);
            }
        }
        
        public void DblClickControl()
        {
            if ((this.m_DblClickControlDelegate != null))
            {
                this.m_DblClickControlDelegate();
            }
        }
        
        public void ClickControl()
        {
            if ((this.m_ClickControlDelegate != null))
            {
                this.m_ClickControlDelegate();
            }
        }
        
        /// <summary>
        /// Same by-reference rule as the other mouse methods.
        /// </summary>
        public void MouseMoveControl(ref System.Int16 button, ref System.Int16 shift, ref System.Single X, ref System.Single Y)
        {
            if ((this.m_MouseMoveControlDelegate != null))
            {
                this.m_MouseMoveControlDelegate(ref button, ref shift, ref X, ref Y);
            }
        }
        
        /// <summary>
        /// KeyCode and shift travel by reference, so a handler may rewrite them before the caller
        /// reads them back. For example, setting KeyCode to 0 hands 0 back.
        /// </summary>
        public void KeyDownControl(ref System.Int16 KeyCode, ref System.Int16 shift)
        {
            if ((this.m_KeyDownControlDelegate != null))
            {
                this.m_KeyDownControlDelegate(ref KeyCode, ref shift);
            }
        }
        
        /// <summary>
        /// Paired with its own field; a KeyDown handler is not run for a key-up.
        /// </summary>
        public void KeyUpControl(ref System.Int16 KeyCode, ref System.Int16 shift)
        {
            if ((this.m_KeyUpControlDelegate != null))
            {
                this.m_KeyUpControlDelegate(ref KeyCode, ref shift);
            }
        }
        
        /// <summary>
        /// KeyAscii is by reference, so a handler's new value, for example 0, is what the caller
        /// sees afterwards.
        /// </summary>
        public void KeyPressControl(ref System.Int16 KeyAscii)
        {
            if ((this.m_KeyPressControlDelegate != null))
            {
                this.m_KeyPressControlDelegate(ref KeyAscii);
            }
        }
        
        public void Display()
        {
            if ((this.m_DisplayDelegate != null))
            {
                this.m_DisplayDelegate();
            }
        }
        
        /// <summary>
        /// PictureChanged and PictureChange use separate fields, so a handler attached to one is
        /// not run by the other.
        /// </summary>
        public void PictureChanged()
        {
            if ((this.m_PictureChangedDelegate != null))
            {
                this.m_PictureChangedDelegate();
            }
        }
        
        public void PictureChange()
        {
            if ((this.m_PictureChangeDelegate != null))
            {
                this.m_PictureChangeDelegate();
            }
        }
        
        public void FilesDrop(ref System.Array Filenames, System.Int32 nFilesCount)
        {
            if ((this.m_FilesDropDelegate != null))
            {
                // Filenames goes by reference, so a handler may hand back a different array;
                // nFilesCount is passed by value and changes to it are not seen by the control.
                this.m_FilesDropDelegate(ref Filenames, nFilesCount);
            }
        }
        
        /// <summary>
        /// Unlike FilesDrop, the single name goes by value, so a handler cannot replace it for the
        /// caller.
        /// </summary>
        public void FileDrop(string filename)
        {
            if ((this.m_FileDropDelegate != null))
            {
                this.m_FileDropDelegate(filename);
            }
        }
        
        public void PageChange()
        {
            if ((this.m_PageChangeDelegate != null))
            {
                this.m_PageChangeDelegate();
            }
        }
        
        /// <summary>
        /// Only the rotation is passed on; the control gets nothing back from the handler.
        /// </summary>
        public void Rotation(GdPicturePro5.RotateFlipType nRotation)
        {
            if ((this.m_RotationDelegate != null))
            {
                this.m_RotationDelegate(nRotation);
            }
        }
        
        /// <summary>
        /// Passes no position or amount; the handler receives only the notification.
        /// </summary>
        public void ScrollControl()
        {
            if ((this.m_ScrollControlDelegate != null))
            {
                this.m_ScrollControlDelegate();
            }
        }
        
        public void ZoomChange()
        {
            if ((this.m_ZoomChangeDelegate != null))
            {
                this.m_ZoomChangeDelegate();
            }
        }
        
        /// <summary>
        /// The three counts are passed on by value just as they arrive; they are not checked here.
        /// </summary>
        public void DataReceived(System.Int32 nPercentProgress, System.Int32 nLeftToTransfer, System.Int32 nTotalLength)
        {
            if ((this.m_DataReceivedDelegate != null))
            {
                this.m_DataReceivedDelegate(nPercentProgress, nLeftToTransfer, nTotalLength);
            }
        }
        
        /// <summary>
        /// Internal, so only code in this assembly can create the sink. Every assignment restates
        /// the default that C# already gives these fields. Right after construction every event
        /// method is therefore a no-op until a delegate is assigned.
        /// </summary>
        internal __GdViewer_SinkHelper()
        {
            m_dwCookie = 0;
            m_PaintControlDelegate = null;
            m_ResizeControlDelegate = null;
            m_MouseUpControlDelegate = null;
            m_MouseDownControlDelegate = null;
            m_DblClickControlDelegate = null;
            m_ClickControlDelegate = null;
            m_MouseMoveControlDelegate = null;
            m_KeyDownControlDelegate = null;
            m_KeyUpControlDelegate = null;
            m_KeyPressControlDelegate = null;
            m_DisplayDelegate = null;
            m_PictureChangedDelegate = null;
            m_PictureChangeDelegate = null;
            m_FilesDropDelegate = null;
            m_FileDropDelegate = null;
            m_PageChangeDelegate = null;
            m_RotationDelegate = null;
            m_ScrollControlDelegate = null;
            m_ZoomChangeDelegate = null;
            m_DataReceivedDelegate = null;
        }
    }
}
