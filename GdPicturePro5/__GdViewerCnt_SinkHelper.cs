/*
 * Receives the viewer control's events through the __GdViewerCnt interface and passes each one to
 * the delegate field of the same name. Every event method checks its own delegate and, if one is
 * set, calls it with the same arguments; if none is set, the event is dropped and nothing else
 * happens. Parameters declared ref are handed on by reference, so any change a handler makes to
 * them is seen by whoever raised the event. The delegates and m_dwCookie are public fields set
 * from outside after construction, and the constructor starts all of them empty.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.InteropServices;
    /// <summary>
    /// No class interface is generated, and COM sees only the event interface.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class __GdViewerCnt_SinkHelper : __GdViewerCnt
    {
        /// <summary>
        /// One delegate field per event method; null means no handler, and that event is then
        /// ignored. Replacing a field changes which handler later events reach.
        /// </summary>
        public __GdViewerCnt_PaintControlEventHandler m_PaintControlDelegate;
        public __GdViewerCnt_ResizeControlEventHandler m_ResizeControlDelegate;
        public __GdViewerCnt_MouseUpControlEventHandler m_MouseUpControlDelegate;
        public __GdViewerCnt_MouseDownControlEventHandler m_MouseDownControlDelegate;
        public __GdViewerCnt_DblClickControlEventHandler m_DblClickControlDelegate;
        public __GdViewerCnt_ClickControlEventHandler m_ClickControlDelegate;
        public __GdViewerCnt_MouseMoveControlEventHandler m_MouseMoveControlDelegate;
        public __GdViewerCnt_KeyDownControlEventHandler m_KeyDownControlDelegate;
        public __GdViewerCnt_KeyUpControlEventHandler m_KeyUpControlDelegate;
        public __GdViewerCnt_KeyPressControlEventHandler m_KeyPressControlDelegate;
        public __GdViewerCnt_DisplayEventHandler m_DisplayDelegate;
        public __GdViewerCnt_PictureChangedEventHandler m_PictureChangedDelegate;
        public __GdViewerCnt_PictureChangeEventHandler m_PictureChangeDelegate;
        public __GdViewerCnt_FilesDropEventHandler m_FilesDropDelegate;
        public __GdViewerCnt_FileDropEventHandler m_FileDropDelegate;
        public __GdViewerCnt_PageChangeEventHandler m_PageChangeDelegate;
        public __GdViewerCnt_RotationEventHandler m_RotationDelegate;
        public __GdViewerCnt_ScrollControlEventHandler m_ScrollControlDelegate;
        public __GdViewerCnt_ZoomChangeEventHandler m_ZoomChangeDelegate;
        public __GdViewerCnt_DataReceivedEventHandler m_DataReceivedDelegate;
        /// <summary>
        /// Cookie field; the constructor starts it at 0, and nothing in this class reads or changes
        /// it afterwards.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Events with no arguments follow one pattern: call the delegate only when it is non-null,
        /// then return. The explicit return has no effect, because the method ends there anyway.
        /// </summary>
        public void PaintControl()
        {
            if (m_PaintControlDelegate != null)
            {
                m_PaintControlDelegate();
                return;
            }
        }
        public void ResizeControl()
        {
            if (m_ResizeControlDelegate != null)
            {
                m_ResizeControlDelegate();
                return;
            }
        }
        /// <summary>
        /// Button, ShiftState, x and y stay ref all the way to the handler. For example, if a
        /// handler sets x to 10.5f, the caller sees 10.5f once the call returns. The same holds for
        /// MouseDownControl and MouseMoveControl.
        /// </summary>
        public void MouseUpControl(ref System.Int16 Button, ref System.Int16 ShiftState, ref System.Single x, ref System.Single y)
        {
            if (m_MouseUpControlDelegate != null)
            {
                m_MouseUpControlDelegate(ref Button, ref ShiftState, ref x, ref y);
                return;
            }
        }
        public void MouseDownControl(ref System.Int16 Button, ref System.Int16 ShiftState, ref System.Single x, ref System.Single y)
        {
            if (m_MouseDownControlDelegate != null)
            {
                m_MouseDownControlDelegate(ref Button, ref ShiftState, ref x, ref y);
                return;
            }
        }
        public void DblClickControl()
        {
            if (m_DblClickControlDelegate != null)
            {
                m_DblClickControlDelegate();
                return;
            }
        }
        public void ClickControl()
        {
            if (m_ClickControlDelegate != null)
            {
                m_ClickControlDelegate();
                return;
            }
        }
        public void MouseMoveControl(ref System.Int16 Button, ref System.Int16 ShiftState, ref System.Single x, ref System.Single y)
        {
            if (m_MouseMoveControlDelegate != null)
            {
                m_MouseMoveControlDelegate(ref Button, ref ShiftState, ref x, ref y);
                return;
            }
        }
        /// <summary>
        /// KeyCode and ShiftState are passed by reference, so a handler can rewrite the key values
        /// the caller holds afterwards. KeyUpControl works the same way.
        /// </summary>
        public void KeyDownControl(ref System.Int16 KeyCode, ref System.Int16 ShiftState)
        {
            if (m_KeyDownControlDelegate != null)
            {
                m_KeyDownControlDelegate(ref KeyCode, ref ShiftState);
                return;
            }
        }
        public void KeyUpControl(ref System.Int16 KeyCode, ref System.Int16 ShiftState)
        {
            if (m_KeyUpControlDelegate != null)
            {
                m_KeyUpControlDelegate(ref KeyCode, ref ShiftState);
                return;
            }
        }
        /// <summary>
        /// KeyAscii is the only argument, and it is ref, so a value the handler assigns replaces
        /// the caller's value.
        /// </summary>
        public void KeyPressControl(ref System.Int16 KeyAscii)
        {
            if (m_KeyPressControlDelegate != null)
            {
                m_KeyPressControlDelegate(ref KeyAscii);
                return;
            }
        }
        public void Display()
        {
            if (m_DisplayDelegate != null)
            {
                m_DisplayDelegate();
                return;
            }
        }
        public void PictureChanged()
        {
            if (m_PictureChangedDelegate != null)
            {
                m_PictureChangedDelegate();
                return;
            }
        }
        public void PictureChange()
        {
            if (m_PictureChangeDelegate != null)
            {
                m_PictureChangeDelegate();
                return;
            }
        }
        /// <summary>
        /// Filenames is by ref, so the delegate may replace the array; nFilesCount is passed by value.
        /// </summary>
        public void FilesDrop(ref System.Array Filenames, int nFilesCount)
        {
            if (m_FilesDropDelegate != null)
            {
                m_FilesDropDelegate(ref Filenames, nFilesCount);
                return;
            }
        }
        /// <summary>
        /// Filename is passed by value, unlike FilesDrop's array, so a handler cannot give the
        /// caller a different string.
        /// </summary>
        public void FileDrop(string Filename)
        {
            if (m_FileDropDelegate != null)
            {
                m_FileDropDelegate(Filename);
                return;
            }
        }
        public void PageChange()
        {
            if (m_PageChangeDelegate != null)
            {
                m_PageChangeDelegate();
                return;
            }
        }
        /// <summary>
        /// The RotateFlipType value is passed by value, so the handler only reads it.
        /// </summary>
        public void Rotation(GdPicturePro5.RotateFlipType Rotation)
        {
            if (m_RotationDelegate != null)
            {
                m_RotationDelegate(Rotation);
                return;
            }
        }
        public void ScrollControl()
        {
            if (m_ScrollControlDelegate != null)
            {
                m_ScrollControlDelegate();
                return;
            }
        }
        public void ZoomChange()
        {
            if (m_ZoomChangeDelegate != null)
            {
                m_ZoomChangeDelegate();
                return;
            }
        }
        /// <summary>
        /// All three integers are passed by value and go to the handler unchanged and in the same
        /// order, so a handler's changes do not reach the caller.
        /// </summary>
        public void DataReceived(int nPercentProgress, int nLeftToTransfer, int nTotalLength)
        {
            if (m_DataReceivedDelegate != null)
            {
                m_DataReceivedDelegate(nPercentProgress, nLeftToTransfer, nTotalLength);
                return;
            }
        }
        /// <summary>
        /// Internal constructor, so only code in this assembly can create a sink.
        /// </summary>
        internal __GdViewerCnt_SinkHelper()
        {
            // The cookie starts at 0 and every delegate starts null, so every event is a no-op
            // until a delegate is assigned.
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
