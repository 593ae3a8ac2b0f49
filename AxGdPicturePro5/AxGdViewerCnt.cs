/*
 * Hosts a COM control in Windows Forms and republishes its notifications as .NET events. AxHost
 * calls AttachInterfaces to cast the control into ocx, and CreateSink then connects a multicaster
 * to the control's source interface through a connection point, keeping the cookie so DetachSink
 * can disconnect it later. CreateSink needs ocx to be set first, so the order of those calls
 * matters. The multicaster calls the internal RaiseOn methods, and each of them forwards the
 * sender and arguments to one event. All three lifecycle overrides swallow exceptions, so a failed
 * setup shows up only as null fields and missing events.
 */
using System;
using System.ComponentModel;
using GdPicturePro5;
namespace AxGdPicturePro5
{
    /// <summary>
    /// Wraps the GdViewerCnt control for Windows Forms. Its events are raised by
    /// AxGdViewerCntEventMulticaster when the control calls the __GdViewerCnt source interface.
    /// </summary>
    [DesignTimeVisible(true)]
    [AxHost.ClsidAttribute("{586f435f-8e3e-41b0-8b6c-88c8759b435a}")]
    public class AxGdViewerCnt : AxHost
    {
        /// <summary>
        /// Set only by AttachInterfaces; it stays null if GetOcx fails or returns something that is
        /// not _GdViewerCnt, and CreateSink passes it on as the event source.
        /// </summary>
        private _GdViewerCnt ocx;
        /// <summary>
        /// Holds the sink object, built with this instance so it can call back into the RaiseOn
        /// methods.
        /// </summary>
        private AxGdViewerCntEventMulticaster eventMulticaster;
        /// <summary>
        /// Needed by DetachSink to undo the connection; it stays null when CreateSink fails.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;
        /// <summary>
        /// The string passed to the base constructor must stay equal to the Clsid attribute on the
        /// class, because AxHost creates the COM control from it.
        /// </summary>
        public AxGdViewerCnt()
            : base("586f435f-8e3e-41b0-8b6c-88c8759b435a")
        {
        }
        /// <summary>
        /// Each event below fires only through its matching RaiseOn method; these are separate from
        /// the Paint, Resize, Click, mouse and key events inherited from Control.
        /// </summary>
        public event System.EventHandler PaintControl;
        public event System.EventHandler ResizeControl;
        public event __GdViewerCnt_MouseUpControlEventHandler MouseUpControl;
        public event __GdViewerCnt_MouseDownControlEventHandler MouseDownControl;
        public event System.EventHandler DblClickControl;
        public event System.EventHandler ClickControl;
        public event __GdViewerCnt_MouseMoveControlEventHandler MouseMoveControl;
        public event __GdViewerCnt_KeyDownControlEventHandler KeyDownControl;
        public event __GdViewerCnt_KeyUpControlEventHandler KeyUpControl;
        public event __GdViewerCnt_KeyPressControlEventHandler KeyPressControl;
        public event System.EventHandler Display;
        public event System.EventHandler PictureChanged;
        /// <summary>
        /// PictureChange and PictureChanged are two separate events, each with its own raise
        /// method, so a handler on one is not called for the other.
        /// </summary>
        public event System.EventHandler PictureChange;
        public event __GdViewerCnt_FilesDropEventHandler FilesDrop;
        public event __GdViewerCnt_FileDropEventHandler FileDrop;
        public event System.EventHandler PageChange;
        public event __GdViewerCnt_RotationEventHandler Rotation;
        public event System.EventHandler ScrollControl;
        public event System.EventHandler ZoomChange;
        public event __GdViewerCnt_DataReceivedEventHandler DataReceived;
        /// <summary>
        /// If ocx is still null here, creating the cookie throws, the catch hides it, and no
        /// control events ever reach the handlers.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                // The multicaster is created first because the connection point cookie is given
                // this instance to call.
                eventMulticaster = new AxGdViewerCntEventMulticaster(this);
                // The interface type picks which connection point on the control is used; it must
                // be the source interface the multicaster implements.
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(GdPicturePro5.__GdViewerCnt));
            }
            catch (Exception)
            {
            }
        }
        protected override void DetachSink()
        {
            try
            {
                // When CreateSink failed, cookie is null and this throws NullReferenceException,
                // which the catch absorbs.
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }
        protected override void AttachInterfaces()
        {
            try
            {
                // A failed cast or call leaves ocx null rather than propagating, so later code
                // that uses ocx must allow for null.
                ocx = (_GdViewerCnt)GetOcx();
            }
            catch (Exception)
            {
            }
        }
        /// <summary>
        /// Each RaiseOn method follows the same pattern: invoke the event only if a handler is
        /// subscribed, otherwise do nothing, passing sender and arguments through unchanged.
        /// </summary>
        internal void RaiseOnPaintControl(object sender, System.EventArgs e)
        {
            if (PaintControl != null)
            {
                PaintControl(sender, e);
            }
        }
        internal void RaiseOnResizeControl(object sender, System.EventArgs e)
        {
            if (ResizeControl != null)
            {
                ResizeControl(sender, e);
            }
        }
        /// <summary>
        /// The typed argument object built by the multicaster reaches subscribers as-is; nothing
        /// here reads or copies its fields.
        /// </summary>
        internal void RaiseOnMouseUpControl(object sender, __GdViewerCnt_MouseUpControlEvent e)
        {
            if (MouseUpControl != null)
            {
                MouseUpControl(sender, e);
            }
        }
        internal void RaiseOnMouseDownControl(object sender, __GdViewerCnt_MouseDownControlEvent e)
        {
            if (MouseDownControl != null)
            {
                MouseDownControl(sender, e);
            }
        }
        internal void RaiseOnDblClickControl(object sender, System.EventArgs e)
        {
            if (DblClickControl != null)
            {
                DblClickControl(sender, e);
            }
        }
        internal void RaiseOnClickControl(object sender, System.EventArgs e)
        {
            if (ClickControl != null)
            {
                ClickControl(sender, e);
            }
        }
        internal void RaiseOnMouseMoveControl(object sender, __GdViewerCnt_MouseMoveControlEvent e)
        {
            if (MouseMoveControl != null)
            {
                MouseMoveControl(sender, e);
            }
        }
        internal void RaiseOnKeyDownControl(object sender, __GdViewerCnt_KeyDownControlEvent e)
        {
            if (KeyDownControl != null)
            {
                KeyDownControl(sender, e);
            }
        }
        internal void RaiseOnKeyUpControl(object sender, __GdViewerCnt_KeyUpControlEvent e)
        {
            if (KeyUpControl != null)
            {
                KeyUpControl(sender, e);
            }
        }
        internal void RaiseOnKeyPressControl(object sender, __GdViewerCnt_KeyPressControlEvent e)
        {
            if (KeyPressControl != null)
            {
                KeyPressControl(sender, e);
            }
        }
        internal void RaiseOnDisplay(object sender, System.EventArgs e)
        {
            if (Display != null)
            {
                Display(sender, e);
            }
        }
        internal void RaiseOnPictureChanged(object sender, System.EventArgs e)
        {
            if (PictureChanged != null)
            {
                PictureChanged(sender, e);
            }
        }
        internal void RaiseOnPictureChange(object sender, System.EventArgs e)
        {
            if (PictureChange != null)
            {
                PictureChange(sender, e);
            }
        }
        internal void RaiseOnFilesDrop(object sender, __GdViewerCnt_FilesDropEvent e)
        {
            if (FilesDrop != null)
            {
                FilesDrop(sender, e);
            }
        }
        internal void RaiseOnFileDrop(object sender, __GdViewerCnt_FileDropEvent e)
        {
            if (FileDrop != null)
            {
                FileDrop(sender, e);
            }
        }
        internal void RaiseOnPageChange(object sender, System.EventArgs e)
        {
            if (PageChange != null)
            {
                PageChange(sender, e);
            }
        }
        internal void RaiseOnRotation(object sender, __GdViewerCnt_RotationEvent e)
        {
            if (Rotation != null)
            {
                Rotation(sender, e);
            }
        }
        internal void RaiseOnScrollControl(object sender, System.EventArgs e)
        {
            if (ScrollControl != null)
            {
                ScrollControl(sender, e);
            }
        }
        internal void RaiseOnZoomChange(object sender, System.EventArgs e)
        {
            if (ZoomChange != null)
            {
                ZoomChange(sender, e);
            }
        }
        /// <summary>
        /// As with the other raise methods, a call made while DataReceived has no subscribers does
        /// nothing.
        /// </summary>
        internal void RaiseOnDataReceived(object sender, __GdViewerCnt_DataReceivedEvent e)
        {
            if (DataReceived != null)
            {
                DataReceived(sender, e);
            }
        }
    }
}
