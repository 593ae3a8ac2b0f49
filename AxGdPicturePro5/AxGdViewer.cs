/*
 * Hosts an ActiveX control inside Windows Forms by deriving from AxHost and exposing the control's
 * properties, methods and events as managed members. AxHost creates the COM object from the class
 * id given to the base constructor. AttachInterfaces then stores the typed interface in ocx, and
 * CreateSink connects an AxGdViewerEventMulticaster through a connection-point cookie; because
 * CreateSink hands ocx to that cookie, it relies on AttachInterfaces having run first. Every
 * property and method checks ocx and forwards to it. COM events come back through the multicaster
 * into the internal Raise methods, and DetachSink disconnects the cookie.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using AxHost = System.Windows.Forms.AxHost;
using GdPicturePro5;
using System.Runtime.CompilerServices;
namespace AxGdPicturePro5
{
    [DefaultEvent("DataReceived")]
    [DesignTimeVisible(true)]
    [AxHost.ClsidAttribute("{96663db2-110c-45a2-8b0e-9616ecb11697}")]
    public partial class AxGdViewer : AxHost
    {
        /// <summary>
        /// Set only by AttachInterfaces; it stays null until the COM control is created and
        /// attached, and every member below throws InvalidActiveXStateException while it is null.
        /// </summary>
        private GdViewer___v0 ocx;
        /// <summary>
        /// Receives the COM event calls and hands them back to this control's Raise methods; it is
        /// created in CreateSink.
        /// </summary>
        private AxGdViewerEventMulticaster eventMulticaster;
        /// <summary>
        /// Holds the event connection made in CreateSink so that DetachSink can disconnect it.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;
        /// <summary>
        /// The string passed to the base constructor must stay equal to the Clsid attribute on the
        /// class, because AxHost creates the COM control from it.
        /// </summary>
        public AxGdViewer()
            : base("96663db2-110c-45a2-8b0e-9616ecb11697")
        {
        }
        /// <summary>
        /// Each property forwards straight to the COM control, with its DispId matching the member
        /// on the COM interface. A get or set before the control exists throws, so callers must
        /// wait until the handle has been created.
        /// </summary>
        [DispId(1745027120)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual MousePointers MousePointer
        {
            // The getter converts nothing. The MousePointers value the COM control reports is
            // returned as it is, and because a C# enum can hold any value of its underlying type,
            // an unnamed value comes through as well.
            get
            {
                // This check throws rather than returning a default. Reading the property before
                // AttachInterfaces has set ocx, for example from a form's constructor, therefore
                // fails at once, and the exception carries "MousePointer" and PropertyGet.
                if (ocx == null)
                    throw new InvalidActiveXStateException("MousePointer", ActiveXInvokeKind.PropertyGet);
                return ocx.MousePointer;
            }
            set
            {
                // Nothing is cached while ocx is null. A value assigned before the COM control
                // exists is not applied later; the write is lost along with the exception.
                if (ocx == null)
                    throw new InvalidActiveXStateException("MousePointer", ActiveXInvokeKind.PropertySet);
                // The wrapper adds no range check, so only the COM control decides whether the
                // value is accepted.
                ocx.MousePointer = value;
            }
        }
        /// <summary>
        /// From MousePointer down to DisableAutoFocus, each DispId is one lower than the one before
        /// it, and every id must stay equal to the id of the same member on the COM interface.
        /// Because every property carries DesignerSerializationVisibility.Hidden, the designer
        /// writes none of them into generated initialisation code, so any value they need has to be
        /// set in code once the control exists.
        /// </summary>
        [DispId(1745027119)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerBorderStyle BorderStyle
        {
            // Each get asks the COM control again instead of reading a stored copy, so successive
            // reads show any change the control made in between.
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("BorderStyle", ActiveXInvokeKind.PropertyGet);
                return ocx.BorderStyle;
            }
            set
            {
                // The quoted name is kept by hand. If the property is renamed without changing
                // this string, the exception reports the old name.
                if (ocx == null)
                    throw new InvalidActiveXStateException("BorderStyle", ActiveXInvokeKind.PropertySet);
                ocx.BorderStyle = value;
            }
        }
        /// <summary>
        /// The COM side stores this as an OLE color held in a UInt32, and AxHost converts it to and
        /// from System.Drawing.Color in both directions.
        /// </summary>
        [DispId(1745027118)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.UInt32")]
        public virtual System.Drawing.Color CtlBackColor
        {
            get
            {
                // The exception names the wrapper property "CtlBackColor", while the value is read
                // from the COM member BackColor.
                if (ocx == null)
                    throw new InvalidActiveXStateException("CtlBackColor", ActiveXInvokeKind.PropertyGet);
                // GetColorFromOleColor maps the OLE value to a managed Color, and a system-color
                // value maps to its system color.
                return AxHost.GetColorFromOleColor(ocx.BackColor);
            }
            // OLE colors have no alpha channel. For example, Color.FromArgb(128, 10, 20, 30) is
            // stored as red 10, green 20, blue 30 and reads back with alpha 255, so compare colors
            // with ToArgb() rather than expecting the exact Color that was set.
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("CtlBackColor", ActiveXInvokeKind.PropertySet);
                // The setter converts the value back to OLE form, so a round trip through this
                // property goes through the OLE color mapping.
                ocx.BackColor = AxHost.GetOleColorFromColor(value);
            }
        }
        /// <summary>
        /// This is read-only, and the handle belongs to the COM control.
        /// </summary>
        [DispId(1745027117)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int hdc
        {
            // hdc comes back as a 32-bit int, exactly as the interface declares it. Code that
            // needs an IntPtr has to widen the value itself.
            get
            {
                // Only the PropertyGet form of the exception can occur here, because there is no
                // setter that could throw the PropertySet form.
                if (ocx == null)
                    throw new InvalidActiveXStateException("hdc", ActiveXInvokeKind.PropertyGet);
                return ocx.hdc;
            }
        }
        /// <summary>
        /// ScrollBars is a bool on the COM control, not the Windows Forms ScrollBars enum that
        /// other controls use. ForceScrollBars further down is a separate property backed by its
        /// own COM member.
        /// </summary>
        [DispId(1745027116)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ScrollBars
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollBars", ActiveXInvokeKind.PropertyGet);
                return ocx.ScrollBars;
            }
            set
            {
                // An early write fails with the PropertySet kind, so the exception shows whether
                // the read or the write came before the control existed.
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollBars", ActiveXInvokeKind.PropertySet);
                ocx.ScrollBars = value;
            }
        }
        /// <summary>
        /// EnableMenu is one flag for the whole menu. SetItemMenuEnabled and SetItemMenuCaption
        /// further down take an int index and pass it on without any check.
        /// </summary>
        [DispId(1745027115)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool EnableMenu
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("EnableMenu", ActiveXInvokeKind.PropertyGet);
                return ocx.EnableMenu;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("EnableMenu", ActiveXInvokeKind.PropertySet);
                ocx.EnableMenu = value;
            }
        }
        /// <summary>
        /// Zoom is a double, while SetZoom further down takes a float. A value sent through SetZoom
        /// is therefore narrowed to float precision before it reaches the COM control, whereas this
        /// setter passes the full double.
        /// </summary>
        [DispId(1745027114)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual double Zoom
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("Zoom", ActiveXInvokeKind.PropertyGet);
                return ocx.Zoom;
            }
            // Nothing is clamped here. A zero, negative or very large zoom goes to the COM control
            // unchanged, and the wrapper does not consult GetMaxZoom first.
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("Zoom", ActiveXInvokeKind.PropertySet);
                ocx.Zoom = value;
            }
        }
        /// <summary>
        /// ImageWidth and ImageHeight are ints with setters. They are separate from GetWidthMM and
        /// GetHeightMM further down, which return floats from their own COM calls.
        /// </summary>
        [DispId(1745027113)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ImageWidth
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageWidth", ActiveXInvokeKind.PropertyGet);
                return ocx.ImageWidth;
            }
            // A zero or negative width is passed on like any other int, and validation is left to
            // the COM control.
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageWidth", ActiveXInvokeKind.PropertySet);
                ocx.ImageWidth = value;
            }
        }
        [DispId(1745027112)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ImageHeight
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageHeight", ActiveXInvokeKind.PropertyGet);
                return ocx.ImageHeight;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageHeight", ActiveXInvokeKind.PropertySet);
                ocx.ImageHeight = value;
            }
        }
        /// <summary>
        /// MouseMode uses the ViewerMouseMode enum from the interop assembly, and its values cross
        /// in both directions with no mapping.
        /// </summary>
        [DispId(1745027111)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerMouseMode MouseMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("MouseMode", ActiveXInvokeKind.PropertyGet);
                return ocx.MouseMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("MouseMode", ActiveXInvokeKind.PropertySet);
                ocx.MouseMode = value;
            }
        }
        /// <summary>
        /// Uses the same OLE color conversion as CtlBackColor.
        /// </summary>
        [DispId(1745027110)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.UInt32")]
        public virtual System.Drawing.Color RectBorderColor
        {
            // The getter and setter go through the same OLE conversion as CtlBackColor. A
            // translucent color set here therefore reads back opaque.
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectBorderColor", ActiveXInvokeKind.PropertyGet);
                return AxHost.GetColorFromOleColor(ocx.RectBorderColor);
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectBorderColor", ActiveXInvokeKind.PropertySet);
                ocx.RectBorderColor = AxHost.GetOleColorFromColor(value);
            }
        }
        /// <summary>
        /// ZoomStep is an int, so this property cannot express a fractional step even though Zoom
        /// itself is a double.
        /// </summary>
        [DispId(1745027109)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int ZoomStep
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ZoomStep", ActiveXInvokeKind.PropertyGet);
                return ocx.ZoomStep;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ZoomStep", ActiveXInvokeKind.PropertySet);
                ocx.ZoomStep = value;
            }
        }
        /// <summary>
        /// RectBorderSize is a short, so an int argument needs an explicit cast. In an unchecked
        /// context, (short)40000 wraps to -25536 (40000 - 65536), and that wrapped value is what
        /// gets forwarded.
        /// </summary>
        [DispId(1745027108)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short RectBorderSize
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectBorderSize", ActiveXInvokeKind.PropertyGet);
                return ocx.RectBorderSize;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectBorderSize", ActiveXInvokeKind.PropertySet);
                ocx.RectBorderSize = value;
            }
        }
        /// <summary>
        /// ClipControls forwards only to the COM control's property of that name. No Windows Forms
        /// style on the host is changed by it.
        /// </summary>
        [DispId(1745027107)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ClipControls
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ClipControls", ActiveXInvokeKind.PropertyGet);
                return ocx.ClipControls;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ClipControls", ActiveXInvokeKind.PropertySet);
                ocx.ClipControls = value;
            }
        }
        /// <summary>
        /// ScrollSmallChange and ScrollLargeChange are both shorts. The same -32768 to 32767 range
        /// and the same explicit cast from int apply as for RectBorderSize.
        /// </summary>
        [DispId(1745027106)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short ScrollSmallChange
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollSmallChange", ActiveXInvokeKind.PropertyGet);
                return ocx.ScrollSmallChange;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollSmallChange", ActiveXInvokeKind.PropertySet);
                ocx.ScrollSmallChange = value;
            }
        }
        [DispId(1745027105)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short ScrollLargeChange
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollLargeChange", ActiveXInvokeKind.PropertyGet);
                return ocx.ScrollLargeChange;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollLargeChange", ActiveXInvokeKind.PropertySet);
                ocx.ScrollLargeChange = value;
            }
        }
        /// <summary>
        /// VerticalResolution and HorizontalResolution are floats, and each is forwarded on its
        /// own. Setting one never changes the other on this side.
        /// </summary>
        [DispId(1745027104)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float VerticalResolution
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("VerticalResolution", ActiveXInvokeKind.PropertyGet);
                return ocx.VerticalResolution;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("VerticalResolution", ActiveXInvokeKind.PropertySet);
                ocx.VerticalResolution = value;
            }
        }
        [DispId(1745027103)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float HorizontalResolution
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("HorizontalResolution", ActiveXInvokeKind.PropertyGet);
                return ocx.HorizontalResolution;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("HorizontalResolution", ActiveXInvokeKind.PropertySet);
                ocx.HorizontalResolution = value;
            }
        }
        /// <summary>
        /// PageCount has a setter as well as a getter, and the wrapper writes whatever int it is
        /// given, including zero or a negative value.
        /// </summary>
        [DispId(1745027102)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int PageCount
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PageCount", ActiveXInvokeKind.PropertyGet);
                return ocx.PageCount;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PageCount", ActiveXInvokeKind.PropertySet);
                ocx.PageCount = value;
            }
        }
        /// <summary>
        /// CurrentPage is forwarded without comparing it to PageCount. A page number outside the
        /// count is left for the COM control to accept or refuse.
        /// </summary>
        [DispId(1745027101)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int CurrentPage
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("CurrentPage", ActiveXInvokeKind.PropertyGet);
                return ocx.CurrentPage;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("CurrentPage", ActiveXInvokeKind.PropertySet);
                ocx.CurrentPage = value;
            }
        }
        /// <summary>
        /// Nothing in this wrapper reads SilentMode, so any effect it has is inside the COM
        /// control.
        /// </summary>
        [DispId(1745027100)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool SilentMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("SilentMode", ActiveXInvokeKind.PropertyGet);
                return ocx.SilentMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("SilentMode", ActiveXInvokeKind.PropertySet);
                ocx.SilentMode = value;
            }
        }
        /// <summary>
        /// PdfDpiRendering is an int held only by the COM control. The wrapper keeps no copy, so
        /// the value is not reapplied if the control is created again.
        /// </summary>
        [DispId(1745027099)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int PdfDpiRendering
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PdfDpiRendering", ActiveXInvokeKind.PropertyGet);
                return ocx.PdfDpiRendering;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PdfDpiRendering", ActiveXInvokeKind.PropertySet);
                ocx.PdfDpiRendering = value;
            }
        }
        /// <summary>
        /// The lower-case p matches the COM member used in the getter and setter.
        /// ImageForceTemporaryMode below is a separate property with its own COM member.
        /// </summary>
        [DispId(1745027098)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool pdfForceTemporaryMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("pdfForceTemporaryMode", ActiveXInvokeKind.PropertyGet);
                return ocx.pdfForceTemporaryMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("pdfForceTemporaryMode", ActiveXInvokeKind.PropertySet);
                ocx.pdfForceTemporaryMode = value;
            }
        }
        [DispId(1745027097)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ImageForceTemporaryMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageForceTemporaryMode", ActiveXInvokeKind.PropertyGet);
                return ocx.ImageForceTemporaryMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageForceTemporaryMode", ActiveXInvokeKind.PropertySet);
                ocx.ImageForceTemporaryMode = value;
            }
        }
        /// <summary>
        /// SkipImageResolution is a bool passed across unchanged in both directions.
        /// </summary>
        [DispId(1745027096)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool SkipImageResolution
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("SkipImageResolution", ActiveXInvokeKind.PropertyGet);
                return ocx.SkipImageResolution;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("SkipImageResolution", ActiveXInvokeKind.PropertySet);
                ocx.SkipImageResolution = value;
            }
        }
        /// <summary>
        /// Hidden from the property grid because it is a runtime window handle. It is marshalled as
        /// a 32-bit int.
        /// </summary>
        [DispId(1745027095)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.Int32")]
        [Browsable(false)]
        public virtual int hwnd
        {
            get
            {
                // Like hdc, hwnd is read-only and arrives as a 32-bit int. It is the COM control's
                // value and is read separately from the host's own Handle property.
                if (ocx == null)
                    throw new InvalidActiveXStateException("hwnd", ActiveXInvokeKind.PropertyGet);
                return ocx.hwnd;
            }
        }
        /// <summary>
        /// LockControl is forwarded like any other bool. No other member of this class checks it
        /// before forwarding, so whatever locking it causes happens inside the COM control.
        /// </summary>
        [DispId(1745027094)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LockControl
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("LockControl", ActiveXInvokeKind.PropertyGet);
                return ocx.LockControl;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("LockControl", ActiveXInvokeKind.PropertySet);
                ocx.LockControl = value;
            }
        }
        /// <summary>
        /// ZoomMode is set through its own COM member, separately from the SetZoomFitControl,
        /// SetZoomWidthControl and SetZoomHeightControl method calls further down.
        /// </summary>
        [DispId(1745027093)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerZoomMode ZoomMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ZoomMode", ActiveXInvokeKind.PropertyGet);
                return ocx.ZoomMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ZoomMode", ActiveXInvokeKind.PropertySet);
                ocx.ZoomMode = value;
            }
        }
        /// <summary>
        /// PdfRenderingMode, RectBorderStyle and RectDrawMode each use their own enum from the
        /// interop assembly, and each value crosses unmapped.
        /// </summary>
        [DispId(1745027092)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerPdfRenderingMode PdfRenderingMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PdfRenderingMode", ActiveXInvokeKind.PropertyGet);
                return ocx.PdfRenderingMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PdfRenderingMode", ActiveXInvokeKind.PropertySet);
                ocx.PdfRenderingMode = value;
            }
        }
        [DispId(1745027091)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerRectBorderStyle RectBorderStyle
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectBorderStyle", ActiveXInvokeKind.PropertyGet);
                return ocx.RectBorderStyle;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectBorderStyle", ActiveXInvokeKind.PropertySet);
                ocx.RectBorderStyle = value;
            }
        }
        [DispId(1745027090)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerRectDrawMode RectDrawMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectDrawMode", ActiveXInvokeKind.PropertyGet);
                return ocx.RectDrawMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("RectDrawMode", ActiveXInvokeKind.PropertySet);
                ocx.RectDrawMode = value;
            }
        }
        /// <summary>
        /// This has the Ctl prefix so it does not clash with Control.Enabled on AxHost; it forwards
        /// to the COM control's own Enabled flag.
        /// </summary>
        [DispId(1745027089)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool CtlEnabled
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("CtlEnabled", ActiveXInvokeKind.PropertyGet);
                // This returns only the COM control's flag. Control.Enabled on the host is read
                // and set separately, so the two can hold different values.
                return ocx.Enabled;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("CtlEnabled", ActiveXInvokeKind.PropertySet);
                ocx.Enabled = value;
            }
        }
        /// <summary>
        /// EnableMouseWheel and MouseWheelMode below are separate COM properties. Setting one does
        /// not touch the other on this side.
        /// </summary>
        [DispId(1745027088)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool EnableMouseWheel
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("EnableMouseWheel", ActiveXInvokeKind.PropertyGet);
                return ocx.EnableMouseWheel;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("EnableMouseWheel", ActiveXInvokeKind.PropertySet);
                ocx.EnableMouseWheel = value;
            }
        }
        /// <summary>
        /// ImageAlignment and ImagePosition use separate enums and separate COM members.
        /// PrintSetImageAlignment further down takes a plain int instead and is not tied to this
        /// property here.
        /// </summary>
        [DispId(1745027087)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerImageAlignment ImageAlignment
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageAlignment", ActiveXInvokeKind.PropertyGet);
                return ocx.ImageAlignment;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImageAlignment", ActiveXInvokeKind.PropertySet);
                ocx.ImageAlignment = value;
            }
        }
        [DispId(1745027086)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerImagePosition ImagePosition
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImagePosition", ActiveXInvokeKind.PropertyGet);
                return ocx.ImagePosition;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ImagePosition", ActiveXInvokeKind.PropertySet);
                ocx.ImagePosition = value;
            }
        }
        /// <summary>
        /// AnimateGIF is a property, while PlayGif and StopGif further down are method calls. The
        /// wrapper keeps no state that links them.
        /// </summary>
        [DispId(1745027085)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool AnimateGIF
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("AnimateGIF", ActiveXInvokeKind.PropertyGet);
                return ocx.AnimateGIF;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("AnimateGIF", ActiveXInvokeKind.PropertySet);
                ocx.AnimateGIF = value;
            }
        }
        /// <summary>
        /// Appearance and BackStyle forward their interop enum values directly, with no conversion
        /// to or from Windows Forms types.
        /// </summary>
        [DispId(1745027084)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerAppearance Appearance
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("Appearance", ActiveXInvokeKind.PropertyGet);
                return ocx.Appearance;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("Appearance", ActiveXInvokeKind.PropertySet);
                ocx.Appearance = value;
            }
        }
        [DispId(1745027083)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerBackStyleMode BackStyle
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("BackStyle", ActiveXInvokeKind.PropertyGet);
                return ocx.BackStyle;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("BackStyle", ActiveXInvokeKind.PropertySet);
                ocx.BackStyle = value;
            }
        }
        [DispId(1745027082)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ScrollOptimization
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollOptimization", ActiveXInvokeKind.PropertyGet);
                return ocx.ScrollOptimization;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ScrollOptimization", ActiveXInvokeKind.PropertySet);
                ocx.ScrollOptimization = value;
            }
        }
        /// <summary>
        /// The property has the same name as its enum type, which C# allows. Both the getter and
        /// the setter work with the interop enum ViewerQuality.
        /// </summary>
        [DispId(1745027081)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerQuality ViewerQuality
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ViewerQuality", ActiveXInvokeKind.PropertyGet);
                return ocx.ViewerQuality;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ViewerQuality", ActiveXInvokeKind.PropertySet);
                ocx.ViewerQuality = value;
            }
        }
        /// <summary>
        /// ViewerQualityAuto is a separate bool. Setting it does not change ViewerQuality on this
        /// side.
        /// </summary>
        [DispId(1745027080)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ViewerQualityAuto
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ViewerQualityAuto", ActiveXInvokeKind.PropertyGet);
                return ocx.ViewerQualityAuto;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ViewerQualityAuto", ActiveXInvokeKind.PropertySet);
                ocx.ViewerQualityAuto = value;
            }
        }
        /// <summary>
        /// The string is passed across unchanged, with no trimming and no empty check.
        /// SetLicenseNumber further down is a separate method that returns a bool.
        /// </summary>
        [DispId(1745027079)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LicenseKEY
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("LicenseKEY", ActiveXInvokeKind.PropertyGet);
                return ocx.LicenseKEY;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("LicenseKEY", ActiveXInvokeKind.PropertySet);
                ocx.LicenseKEY = value;
            }
        }
        /// <summary>
        /// PdfDisplayFormField is a plain bool forwarded in both directions.
        /// </summary>
        [DispId(1745027078)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool PdfDisplayFormField
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PdfDisplayFormField", ActiveXInvokeKind.PropertyGet);
                return ocx.PdfDisplayFormField;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("PdfDisplayFormField", ActiveXInvokeKind.PropertySet);
                ocx.PdfDisplayFormField = value;
            }
        }
        /// <summary>
        /// ForcePictureMode is forwarded with no effect on any other member of this wrapper.
        /// </summary>
        [DispId(1745027077)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ForcePictureMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ForcePictureMode", ActiveXInvokeKind.PropertyGet);
                return ocx.ForcePictureMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ForcePictureMode", ActiveXInvokeKind.PropertySet);
                ocx.ForcePictureMode = value;
            }
        }
        /// <summary>
        /// KeepImagePosition is forwarded as given; the wrapper itself never reads or saves image
        /// positions.
        /// </summary>
        [DispId(1745027076)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool KeepImagePosition
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("KeepImagePosition", ActiveXInvokeKind.PropertyGet);
                return ocx.KeepImagePosition;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("KeepImagePosition", ActiveXInvokeKind.PropertySet);
                ocx.KeepImagePosition = value;
            }
        }
        [DispId(1745027075)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual ViewerMouseWheelMode MouseWheelMode
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("MouseWheelMode", ActiveXInvokeKind.PropertyGet);
                return ocx.MouseWheelMode;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("MouseWheelMode", ActiveXInvokeKind.PropertySet);
                ocx.MouseWheelMode = value;
            }
        }
        /// <summary>
        /// ViewerDrop lives only on the COM control, and this wrapper never reads it when it raises
        /// FileDrop or FilesDrop.
        /// </summary>
        [DispId(1745027074)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ViewerDrop
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ViewerDrop", ActiveXInvokeKind.PropertyGet);
                return ocx.ViewerDrop;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ViewerDrop", ActiveXInvokeKind.PropertySet);
                ocx.ViewerDrop = value;
            }
        }
        /// <summary>
        /// DisableAutoFocus is forwarded to the COM control only. The host's own focus handling in
        /// Windows Forms is not changed here.
        /// </summary>
        [DispId(1745027073)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool DisableAutoFocus
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("DisableAutoFocus", ActiveXInvokeKind.PropertyGet);
                return ocx.DisableAutoFocus;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("DisableAutoFocus", ActiveXInvokeKind.PropertySet);
                ocx.DisableAutoFocus = value;
            }
        }
        /// <summary>
        /// Its DispId is outside the consecutive run used by the other properties, and it must
        /// match the COM interface exactly.
        /// </summary>
        [DispId(1745027259)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ForceScrollBars
        {
            get
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ForceScrollBars", ActiveXInvokeKind.PropertyGet);
                // Reading ForceScrollBars does not consult ScrollBars; each property goes to its
                // own COM member.
                return ocx.ForceScrollBars;
            }
            set
            {
                if (ocx == null)
                    throw new InvalidActiveXStateException("ForceScrollBars", ActiveXInvokeKind.PropertySet);
                ocx.ForceScrollBars = value;
            }
        }
        /// <summary>
        /// These events are raised only when AxGdViewerEventMulticaster receives the matching COM
        /// call. If CreateSink failed silently, none of them ever fire.
        /// </summary>
        public event System.EventHandler PaintControl;

        /// <summary>
        /// ResizeControl is a COM-side event and is separate from Control.Resize on the host. A
        /// handler on one is not called for the other.
        /// </summary>
        public event System.EventHandler ResizeControl;

        /// <summary>
        /// MouseUpControl uses its own handler type, whose argument is the interop class
        /// __GdViewer_MouseUpControlEvent rather than MouseEventArgs.
        /// </summary>
        public event __GdViewer_MouseUpControlEventHandler MouseUpControl;

        public event __GdViewer_MouseDownControlEventHandler MouseDownControl;

        /// <summary>
        /// DblClickControl, like ClickControl, carries only EventArgs, so no position or button
        /// arrives with it.
        /// </summary>
        public event System.EventHandler DblClickControl;

        public event System.EventHandler ClickControl;

        public event __GdViewer_MouseMoveControlEventHandler MouseMoveControl;

        /// <summary>
        /// KeyDownControl, KeyUpControl and KeyPressControl each have their own handler and
        /// argument type. They are separate from the host's KeyDown, KeyUp and KeyPress events.
        /// </summary>
        public event __GdViewer_KeyDownControlEventHandler KeyDownControl;

        public event __GdViewer_KeyUpControlEventHandler KeyUpControl;

        public event __GdViewer_KeyPressControlEventHandler KeyPressControl;

        /// <summary>
        /// Display carries only EventArgs and is raised through RaiseOnDisplay.
        /// </summary>
        public event System.EventHandler Display;

        /// <summary>
        /// PictureChanged and PictureChange below are two distinct events with distinct Raise
        /// methods. A handler attached to one never receives the other.
        /// </summary>
        public event System.EventHandler PictureChanged;

        public event System.EventHandler PictureChange;

        /// <summary>
        /// FilesDrop and FileDrop are likewise separate events, each with its own handler and
        /// argument class.
        /// </summary>
        public event __GdViewer_FilesDropEventHandler FilesDrop;

        public event __GdViewer_FileDropEventHandler FileDrop;

        public event System.EventHandler PageChange;

        /// <summary>
        /// Rotation is the only event here whose argument class has a rotation-specific name,
        /// __GdViewer_RotationEvent.
        /// </summary>
        public event __GdViewer_RotationEventHandler Rotation;

        public event System.EventHandler ScrollControl;

        /// <summary>
        /// ZoomChange carries only EventArgs. A handler that needs the new value has to read Zoom,
        /// which calls the COM control again.
        /// </summary>
        public event System.EventHandler ZoomChange;

        /// <summary>
        /// DataReceived is named in DefaultEvent on the class, so it is the event the Windows Forms
        /// designer wires when the control is double-clicked.
        /// </summary>
        public event __GdViewer_DataReceivedEventHandler DataReceived;

        /// <summary>
        /// From here down, each method checks for the COM control and then forwards its arguments
        /// unchanged, so argument rules and status values come from the COM control.
        /// </summary>
        public virtual void SetMouseIcon(string sIconPath)
        {
            // The path is passed on unchanged, and the wrapper does not check that the file
            // exists.
            if (ocx == null)
                throw new InvalidActiveXStateException("SetMouseIcon", ActiveXInvokeKind.MethodInvoke);
            ocx.SetMouseIcon(sIconPath);
        }
        /// <summary>
        /// GetStat returns the GdPictureStatus that the COM control reports. Nothing on this side
        /// stores or resets a status.
        /// </summary>
        public virtual GdPictureStatus GetStat()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetStat", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetStat();
        }
        /// <summary>
        /// The handle is passed as a 32-bit int, so this pairs with the int returned by GetHBitmap.
        /// </summary>
        public virtual void DeleteHBitmap(int nHbitmap)
        {
            // The wrapper does not record which handles came from GetHBitmap; the int is forwarded
            // as given.
            if (ocx == null)
                throw new InvalidActiveXStateException("DeleteHBitmap", ActiveXInvokeKind.MethodInvoke);
            ocx.DeleteHBitmap(nHbitmap);
        }
        /// <summary>
        /// Nothing in this class frees the returned handle automatically. Releasing it is left to
        /// the caller, through DeleteHBitmap.
        /// </summary>
        public virtual int GetHBitmap()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetHBitmap", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetHBitmap();
        }
        /// <summary>
        /// GetWidthMM and GetHeightMM return floats from their own COM calls, independent of the
        /// int ImageWidth and ImageHeight properties.
        /// </summary>
        public virtual float GetWidthMM()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetWidthMM", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetWidthMM();
        }
        public virtual float GetHeightMM()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetHeightMM", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetHeightMM();
        }
        /// <summary>
        /// The index is passed unchecked, so an index out of range is handled, or not, by the COM
        /// control.
        /// </summary>
        public virtual void SetItemMenuEnabled(int nIdxMenu, bool bEnabled)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetItemMenuEnabled", ActiveXInvokeKind.MethodInvoke);
            ocx.SetItemMenuEnabled(nIdxMenu, bEnabled);
        }
        /// <summary>
        /// The caption string is handed over as given, with the same unchecked index as
        /// SetItemMenuEnabled.
        /// </summary>
        public virtual void SetItemMenuCaption(int nIdxMenu, string sNewMenuCaption)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetItemMenuCaption", ActiveXInvokeKind.MethodInvoke);
            ocx.SetItemMenuCaption(nIdxMenu, sNewMenuCaption);
        }
        /// <summary>
        /// The Ctl prefix keeps this from hiding Control.Refresh. This version refreshes the COM
        /// control only.
        /// </summary>
        public virtual void CtlRefresh()
        {
            // The exception reports "CtlRefresh" even though the COM member being called is
            // Refresh.
            if (ocx == null)
                throw new InvalidActiveXStateException("CtlRefresh", ActiveXInvokeKind.MethodInvoke);
            ocx.Refresh();
        }
        /// <summary>
        /// The out values are written through ref, so the caller's variables must be initialised
        /// first, as C# requires for ref arguments.
        /// </summary>
        public virtual void CoordImageToObject(int nImageX, int nImageY, ref int nObjectX, ref int nObjectY)
        {
            // nImageX and nImageY go in by value, and only the two ref arguments receive results.
            // The values the caller put in them are replaced by whatever the COM control writes.
            if (ocx == null)
                throw new InvalidActiveXStateException("CoordImageToObject", ActiveXInvokeKind.MethodInvoke);
            ocx.CoordImageToObject(nImageX, nImageY, ref nObjectX, ref nObjectY);
        }
        /// <summary>
        /// This has the mirror layout of CoordImageToObject: object coordinates go in by value, and
        /// image coordinates come back through ref.
        /// </summary>
        public virtual void CoordObjectToImage(int nObjectX, int nObjectY, ref int nImageX, ref int nImageY)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("CoordObjectToImage", ActiveXInvokeKind.MethodInvoke);
            ocx.CoordObjectToImage(nObjectX, nObjectY, ref nImageX, ref nImageY);
        }
        /// <summary>
        /// nTagNo is passed unchecked. IPTCTagCount below reports how many tags there are, but this
        /// wrapper never compares the index against it.
        /// </summary>
        public virtual string IPTCTagGetValueString(int nTagNo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("IPTCTagGetValueString", ActiveXInvokeKind.MethodInvoke);
            return ocx.IPTCTagGetValueString(nTagNo);
        }
        /// <summary>
        /// IPTCTagGetID takes the same unchecked tag index as IPTCTagGetValueString.
        /// </summary>
        public virtual int IPTCTagGetID(int nTagNo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("IPTCTagGetID", ActiveXInvokeKind.MethodInvoke);
            return ocx.IPTCTagGetID(nTagNo);
        }
        /// <summary>
        /// The Exif tag methods follow the same pattern as the IPTC ones: ExifTagCount gives the
        /// count, and each getter takes an index that is forwarded without a range check.
        /// </summary>
        public virtual int ExifTagGetID(int nTagNo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ExifTagGetID", ActiveXInvokeKind.MethodInvoke);
            return ocx.ExifTagGetID(nTagNo);
        }
        public virtual string ExifTagGetValue(int nTagNo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ExifTagGetValue", ActiveXInvokeKind.MethodInvoke);
            return ocx.ExifTagGetValue(nTagNo);
        }
        public virtual string ExifTagGetName(int nTagNo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ExifTagGetName", ActiveXInvokeKind.MethodInvoke);
            return ocx.ExifTagGetName(nTagNo);
        }
        /// <summary>
        /// Each count call goes to the COM control again. A value from an earlier call can be stale
        /// if a different image has been displayed since.
        /// </summary>
        public virtual int IPTCTagCount()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("IPTCTagCount", ActiveXInvokeKind.MethodInvoke);
            return ocx.IPTCTagCount();
        }
        public virtual int ExifTagCount()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ExifTagCount", ActiveXInvokeKind.MethodInvoke);
            return ocx.ExifTagCount();
        }
        /// <summary>
        /// Clear does not touch ocx, the sink or the cookie, so the wrapper stays attached and
        /// usable afterwards.
        /// </summary>
        public virtual void Clear()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("Clear", ActiveXInvokeKind.MethodInvoke);
            ocx.Clear();
        }
        /// <summary>
        /// GetVersion returns a double exactly as the COM control reports it, and this class does
        /// not compare or check it.
        /// </summary>
        public virtual double GetVersion()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetVersion", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetVersion();
        }
        /// <summary>
        /// GetLicenseMode returns a raw int, with no enum mapping on this side.
        /// </summary>
        public virtual int GetLicenseMode()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetLicenseMode", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetLicenseMode();
        }
        /// <summary>
        /// GetMaxZoom is only a query. Neither the Zoom setter nor SetZoom calls it before
        /// forwarding.
        /// </summary>
        public virtual double GetMaxZoom()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetMaxZoom", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetMaxZoom();
        }
        /// <summary>
        /// GetImageLeft and GetImageTop return ints from separate COM calls, so the two values are
        /// not read atomically.
        /// </summary>
        public virtual int GetImageLeft()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetImageLeft", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetImageLeft();
        }
        public virtual int GetImageTop()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetImageTop", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetImageTop();
        }
        /// <summary>
        /// GetMouseY and GetMouseX are two separate COM calls, so the pair can come from different
        /// moments if the pointer moves in between.
        /// </summary>
        public virtual int GetMouseY()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetMouseY", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetMouseY();
        }
        public virtual int GetMouseX()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetMouseX", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetMouseX();
        }
        /// <summary>
        /// CenterOnRect returns nothing, so this wrapper gives no sign of whether it did anything.
        /// </summary>
        public virtual void CenterOnRect()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("CenterOnRect", ActiveXInvokeKind.MethodInvoke);
            ocx.CenterOnRect();
        }
        /// <summary>
        /// The printer is named for this call, and the four floats are passed in the order X, Y,
        /// width, height. The bool result is the COM control's own report.
        /// </summary>
        public virtual bool PrintImageBySize2Printer(string sPrinterName, float nDstX, float nDstY, float nWidth, float nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImageBySize2Printer", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintImageBySize2Printer(sPrinterName, nDstX, nDstY, nWidth, nHeight);
        }
        /// <summary>
        /// PrintImage2Printer returns a bool, while PrintImage below returns nothing. Only this
        /// overload lets the caller see a result directly.
        /// </summary>
        public virtual bool PrintImage2Printer(string sPrinterName)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImage2Printer", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintImage2Printer(sPrinterName);
        }
        /// <summary>
        /// PrintImageBySize has the same four floats as PrintImageBySize2Printer but no printer
        /// name and no return value.
        /// </summary>
        public virtual void PrintImageBySize(float nDstX, float nDstY, float nWidth, float nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImageBySize", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintImageBySize(nDstX, nDstY, nWidth, nHeight);
        }
        public virtual void PrintImageFit()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImageFit", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintImageFit();
        }
        public virtual void PrintImage()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImage", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintImage();
        }
        /// <summary>
        /// The three dialog print methods return bools from the COM control, and the wrapper adds
        /// no interpretation.
        /// </summary>
        public virtual bool PrintImageDialogBySize(float nDstX, float nDstY, float nWidth, float nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImageDialogBySize", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintImageDialogBySize(nDstX, nDstY, nWidth, nHeight);
        }
        public virtual bool PrintImageDialogFit()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImageDialogFit", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintImageDialogFit();
        }
        public virtual bool PrintImageDialog()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintImageDialog", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintImageDialog();
        }
        /// <summary>
        /// PrintGetPaperSize returns a raw int. PrintSetStdPaperSize below takes the same int form,
        /// and PrintSetUserPaperSize takes two floats.
        /// </summary>
        public virtual int PrintGetPaperSize()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetPaperSize", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetPaperSize();
        }
        public virtual void PrintSetStdPaperSize(int nPaperSize)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetStdPaperSize", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetStdPaperSize(nPaperSize);
        }
        /// <summary>
        /// nPrinterNo is passed unchecked. PrintGetPrintersCount below reports the count, which the
        /// wrapper never compares against.
        /// </summary>
        public virtual string PrintGetPrinterName(int nPrinterNo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetPrinterName", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetPrinterName(nPrinterNo);
        }
        public virtual int PrintGetPrintersCount()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetPrintersCount", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetPrintersCount();
        }
        /// <summary>
        /// Both margins come back through ref floats, so the caller must pass initialised float
        /// variables.
        /// </summary>
        public virtual void PrintGetMargins(ref float nLeftMargin, ref float nTopMargin)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetMargins", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintGetMargins(ref nLeftMargin, ref nTopMargin);
        }
        public virtual string PrintGetActivePrinter()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetActivePrinter", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetActivePrinter();
        }
        /// <summary>
        /// nFrom and nTo are passed in that order, with no check that nFrom does not exceed nTo.
        /// </summary>
        public virtual void PrintSetFromToPage(int nFrom, int nTo)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetFromToPage", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetFromToPage(nFrom, nTo);
        }
        /// <summary>
        /// The bool result reports whether the COM control accepted the printer name.
        /// PrintGetActivePrinter above reads the current name back.
        /// </summary>
        public virtual bool PrintSetActivePrinter(string sPrinterName)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetActivePrinter", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintSetActivePrinter(sPrinterName);
        }
        /// <summary>
        /// Duplex mode is a raw int in both the getter and the setter, with no enum on this side.
        /// </summary>
        public virtual int PrintGetDuplexMode()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetDuplexMode", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetDuplexMode();
        }
        public virtual void PrintSetDuplexMode(int nDuplexMode)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetDuplexMode", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetDuplexMode(nDuplexMode);
        }
        /// <summary>
        /// PrintGetStat returns PrinterStatus, a different enum from the GdPictureStatus that
        /// GetStat returns.
        /// </summary>
        public virtual PrinterStatus PrintGetStat()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetStat", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetStat();
        }
        public virtual int PrintGetCopies()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetCopies", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetCopies();
        }
        /// <summary>
        /// The copy count is forwarded unchecked, so zero or a negative value reaches the COM
        /// control unchanged.
        /// </summary>
        public virtual void PrintSetCopies(int nCopies)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetCopies", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetCopies(nCopies);
        }
        /// <summary>
        /// Color mode is a plain int, whereas PrintSetQuality below takes the PrintQuality enum.
        /// PrintGetQuality returns that enum back.
        /// </summary>
        public virtual void PrintSetColorMode(int nColorMode)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetColorMode", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetColorMode(nColorMode);
        }
        public virtual int PrintGetColorMode()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetColorMode", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetColorMode();
        }
        public virtual void PrintSetQuality(PrintQuality nQuality)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetQuality", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetQuality(nQuality);
        }
        /// <summary>
        /// PrintSetDocumentName and PrintGetDocumentName pass the string unchanged in each
        /// direction.
        /// </summary>
        public virtual void PrintSetDocumentName(string sDocumentName)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetDocumentName", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetDocumentName(sDocumentName);
        }
        public virtual string PrintGetDocumentName()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetDocumentName", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetDocumentName();
        }
        public virtual PrintQuality PrintGetQuality()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetQuality", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetQuality();
        }
        /// <summary>
        /// The orientation is a short, so an int argument needs an explicit cast. This wrapper has
        /// no matching getter.
        /// </summary>
        public virtual void PrintSetOrientation(short nOrientation)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetOrientation", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetOrientation(nOrientation);
        }
        /// <summary>
        /// Print image alignment is a plain int, unlike the enum used by the ImageAlignment
        /// property above.
        /// </summary>
        public virtual void PrintSetImageAlignment(int nImageAlignment)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetImageAlignment", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetImageAlignment(nImageAlignment);
        }
        public virtual int PrintGetImageAlignment()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetImageAlignment", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetImageAlignment();
        }
        /// <summary>
        /// PrintGetPaperWidth and PrintGetPaperHeight return floats from separate COM calls.
        /// </summary>
        public virtual float PrintGetPaperWidth()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetPaperWidth", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetPaperWidth();
        }
        public virtual float PrintGetPaperHeight()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetPaperHeight", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetPaperHeight();
        }
        public virtual int PrintGetPaperBin()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintGetPaperBin", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintGetPaperBin();
        }
        /// <summary>
        /// PrintSetPaperBin returns a bool, while PrintGetPaperBin returns the int bin value.
        /// </summary>
        public virtual bool PrintSetPaperBin(int nPaperBin)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetPaperBin", ActiveXInvokeKind.MethodInvoke);
            return ocx.PrintSetPaperBin(nPaperBin);
        }
        /// <summary>
        /// PrintSetUserPaperSize takes width then height as floats. PrintSetStdPaperSize above is
        /// the int-based alternative.
        /// </summary>
        public virtual void PrintSetUserPaperSize(float nPaperWidth, float nPaperHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetUserPaperSize", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetUserPaperSize(nPaperWidth, nPaperHeight);
        }
        /// <summary>
        /// PrintSetAutoRotation has no getter in this wrapper, so the current setting cannot be
        /// read back from here.
        /// </summary>
        public virtual void PrintSetAutoRotation(bool bAutoRotation)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PrintSetAutoRotation", ActiveXInvokeKind.MethodInvoke);
            ocx.PrintSetAutoRotation(bAutoRotation);
        }
        /// <summary>
        /// ZoomArea takes left, top, width and height as ints, with no check that width or height
        /// is positive.
        /// </summary>
        public virtual GdPictureStatus ZoomArea(int nLeft, int nTop, int nWidth, int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ZoomArea", ActiveXInvokeKind.MethodInvoke);
            return ocx.ZoomArea(nLeft, nTop, nWidth, nHeight);
        }
        /// <summary>
        /// ZoomRect takes no arguments and acts on the COM control's current rectangle.
        /// </summary>
        public virtual GdPictureStatus ZoomRect()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ZoomRect", ActiveXInvokeKind.MethodInvoke);
            return ocx.ZoomRect();
        }
        /// <summary>
        /// Both positions are set in one COM call. The single-axis setters below each make their
        /// own call.
        /// </summary>
        public virtual void SetHVScrollBarPosition(int nNewHPosition, int nNewVPosition)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetHVScrollBarPosition", ActiveXInvokeKind.MethodInvoke);
            ocx.SetHVScrollBarPosition(nNewHPosition, nNewVPosition);
        }
        public virtual void SetVScrollBarPosition(int nNewVPosition)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetVScrollBarPosition", ActiveXInvokeKind.MethodInvoke);
            ocx.SetVScrollBarPosition(nNewVPosition);
        }
        public virtual void SetHScrollBarPosition(int nNewHPosition)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetHScrollBarPosition", ActiveXInvokeKind.MethodInvoke);
            ocx.SetHScrollBarPosition(nNewHPosition);
        }
        /// <summary>
        /// GetVScrollBarPosition and GetVScrollBarMaxPosition are separate calls. A position can be
        /// compared against the maximum only after both have been read.
        /// </summary>
        public virtual int GetVScrollBarPosition()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetVScrollBarPosition", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetVScrollBarPosition();
        }
        public virtual int GetHScrollBarPosition()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetHScrollBarPosition", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetHScrollBarPosition();
        }
        public virtual int GetVScrollBarMaxPosition()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetVScrollBarMaxPosition", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetVScrollBarMaxPosition();
        }
        public virtual int GetHScrollBarMaxPosition()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetHScrollBarMaxPosition", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetHScrollBarMaxPosition();
        }
        /// <summary>
        /// SetNativeImage and GetNativeImage exchange an int image id, and the wrapper does not
        /// check it.
        /// </summary>
        public virtual GdPictureStatus SetNativeImage(int nImageID)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetNativeImage", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetNativeImage(nImageID);
        }
        public virtual int GetNativeImage()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetNativeImage", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetNativeImage();
        }
        /// <summary>
        /// SetBackGroundColor takes a raw int and does no OLE conversion, unlike CtlBackColor. A
        /// System.Drawing.Color has to be converted by the caller.
        /// </summary>
        public virtual void SetBackGroundColor(int nRGBColor)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetBackGroundColor", ActiveXInvokeKind.MethodInvoke);
            ocx.SetBackGroundColor(nRGBColor);
        }
        /// <summary>
        /// Each flip and rotate method is a separate COM call that returns its own GdPictureStatus,
        /// and none of them updates state in this wrapper.
        /// </summary>
        public virtual GdPictureStatus FlipX270()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("FlipX270", ActiveXInvokeKind.MethodInvoke);
            return ocx.FlipX270();
        }
        public virtual GdPictureStatus FlipX180()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("FlipX180", ActiveXInvokeKind.MethodInvoke);
            return ocx.FlipX180();
        }
        public virtual GdPictureStatus FlipX90()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("FlipX90", ActiveXInvokeKind.MethodInvoke);
            return ocx.FlipX90();
        }
        public virtual GdPictureStatus FlipX()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("FlipX", ActiveXInvokeKind.MethodInvoke);
            return ocx.FlipX();
        }
        /// <summary>
        /// Rotate270, Rotate180 and Rotate90 are three separate calls. This wrapper does not build
        /// any one of them out of the others.
        /// </summary>
        public virtual GdPictureStatus Rotate270()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("Rotate270", ActiveXInvokeKind.MethodInvoke);
            return ocx.Rotate270();
        }
        public virtual GdPictureStatus Rotate180()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("Rotate180", ActiveXInvokeKind.MethodInvoke);
            return ocx.Rotate180();
        }
        public virtual GdPictureStatus Rotate90()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("Rotate90", ActiveXInvokeKind.MethodInvoke);
            return ocx.Rotate90();
        }
        /// <summary>
        /// Redraw returns a status, whereas CtlRefresh above returns nothing.
        /// </summary>
        public virtual GdPictureStatus Redraw()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("Redraw", ActiveXInvokeKind.MethodInvoke);
            return ocx.Redraw();
        }
        /// <summary>
        /// GetTotalFrame returns an int. The frame methods near the end of the class take or move
        /// through frame numbers without checking them against it.
        /// </summary>
        public virtual int GetTotalFrame()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetTotalFrame", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetTotalFrame();
        }
        /// <summary>
        /// The region is given as left, top, width and height. Copy2Clipboard below takes no
        /// region.
        /// </summary>
        public virtual void CopyRegion2Clipboard(int nSrcLeft, int nSrcTop, int nWidth, int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("CopyRegion2Clipboard", ActiveXInvokeKind.MethodInvoke);
            ocx.CopyRegion2Clipboard(nSrcLeft, nSrcTop, nWidth, nHeight);
        }
        public virtual void Copy2Clipboard()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("Copy2Clipboard", ActiveXInvokeKind.MethodInvoke);
            ocx.Copy2Clipboard();
        }
        /// <summary>
        /// The bool result comes straight from the COM control, and the key string is passed
        /// unchanged.
        /// </summary>
        public virtual bool SetLicenseNumber(string sKey)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetLicenseNumber", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetLicenseNumber(sKey);
        }
        /// <summary>
        /// Each SetZoom…Control method is a separate COM call returning a status. None of them
        /// changes ZoomMode on this side.
        /// </summary>
        public virtual GdPictureStatus SetZoomControl()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetZoomControl", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetZoomControl();
        }
        public virtual GdPictureStatus SetZoomHeightControl()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetZoomHeightControl", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetZoomHeightControl();
        }
        public virtual GdPictureStatus SetZoomWidthControl()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetZoomWidthControl", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetZoomWidthControl();
        }
        public virtual GdPictureStatus SetZoomFitControl()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetZoomFitControl", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetZoomFitControl();
        }
        public virtual GdPictureStatus SetZoom100()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetZoom100", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetZoom100();
        }
        /// <summary>
        /// ClearRect returns nothing, so its effect can only be checked through isRectDrawed or the
        /// rectangle getters.
        /// </summary>
        public virtual void ClearRect()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ClearRect", ActiveXInvokeKind.MethodInvoke);
            ocx.ClearRect();
        }
        /// <summary>
        /// nZoomPercent is a float, so a double argument needs a cast or an f suffix:
        /// SetZoom(150.5) does not compile, while SetZoom(150.5f) does.
        /// </summary>
        public virtual GdPictureStatus SetZoom(float nZoomPercent)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetZoom", ActiveXInvokeKind.MethodInvoke);
            return ocx.SetZoom(nZoomPercent);
        }
        /// <summary>
        /// ZoomOUT and ZoomIN take no arguments and return the COM control's status.
        /// </summary>
        public virtual GdPictureStatus ZoomOUT()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ZoomOUT", ActiveXInvokeKind.MethodInvoke);
            return ocx.ZoomOUT();
        }
        public virtual GdPictureStatus ZoomIN()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ZoomIN", ActiveXInvokeKind.MethodInvoke);
            return ocx.ZoomIN();
        }
        /// <summary>
        /// The DIB reference is a raw int, forwarded unchanged.
        /// </summary>
        public virtual GdPictureStatus DisplayFromGdiDib(int nGdiDibRef)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromGdiDib", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromGdiDib(nGdiDibRef);
        }
        public virtual GdPictureStatus DisplayFromClipboardData()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromClipboardData", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromClipboardData();
        }
        /// <summary>
        /// DisplayFromHBitmap takes the same 32-bit int handle form that GetHBitmap returns.
        /// </summary>
        public virtual GdPictureStatus DisplayFromHBitmap(int nHbitmap)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromHBitmap", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromHBitmap(nHbitmap);
        }
        /// <summary>
        /// DisplayFromGdPictureImage takes an int image id, like SetNativeImage.
        /// </summary>
        public virtual GdPictureStatus DisplayFromGdPictureImage(int nImageID)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromGdPictureImage", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromGdPictureImage(nImageID);
        }
        public virtual GdPictureStatus DisplayFromPdfFile(string sPdfFilePath)
        {
            // Because this call goes through MethodInfo.Invoke, an exception thrown on the COM
            // side reaches the caller wrapped in a TargetInvocationException. The boxed result is
            // then unboxed by the cast to GdPictureStatus.
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromPdfFile", ActiveXInvokeKind.MethodInvoke);
            // Reflection is used so that Missing.Value can be passed for the omitted password,
            // which lets the COM side apply its optional-parameter default instead of receiving a
            // null string.
            return (GdPictureStatus)typeof(_GdViewer).GetMethod("DisplayFromPdfFile").Invoke(ocx, new object[] { sPdfFilePath, System.Reflection.Missing.Value });
        }
        /// <summary>
        /// This overload calls the interface directly, so exceptions from the COM side surface
        /// unwrapped, unlike in the one-argument overload.
        /// </summary>
        public virtual GdPictureStatus DisplayFromPdfFile(string sPdfFilePath, string sPassword)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromPdfFile", ActiveXInvokeKind.MethodInvoke);
            // The password is passed exactly as given.
            return ocx.DisplayFromPdfFile(sPdfFilePath, sPassword);
        }
        /// <summary>
        /// The ICM variants of the display methods are separate COM members with the same argument
        /// shape as their plain counterparts.
        /// </summary>
        public virtual GdPictureStatus DisplayFromFileICM(string sFilePath)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromFileICM", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromFileICM(sFilePath);
        }
        /// <summary>
        /// The path goes across unchanged, and the wrapper neither checks that the file exists nor
        /// checks its extension.
        /// </summary>
        public virtual GdPictureStatus DisplayFromFile(string sFilePath)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromFile", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromFile(sFilePath);
        }
        /// <summary>
        /// The array is passed by ref as a SAFEARRAY, so the COM side may replace the caller's
        /// reference. This overload returns an int rather than a status.
        /// </summary>
        public virtual int DisplayFromByteArrayICM(ref System.Array arBytes)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromByteArrayICM", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromByteArrayICM(ref arBytes);
        }
        /// <summary>
        /// The argument is declared as ref System.Array, so a caller with a byte[] must first
        /// assign it to a System.Array variable; C# does not allow a byte[] variable to be passed
        /// directly by ref here.
        /// </summary>
        public virtual int DisplayFromByteArray(ref System.Array arBytes)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromByteArray", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromByteArray(ref arBytes);
        }
        /// <summary>
        /// Apart from the fixed port, this overload is the same as the three-argument form below.
        /// </summary>
        public virtual GdPictureStatus DisplayFromURL(string sHost, string sPath)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromURL", ActiveXInvokeKind.MethodInvoke);
            // With no port given, this uses 80.
            return ocx.DisplayFromURL(sHost, sPath, 80);
        }
        /// <summary>
        /// The port is forwarded without a range check, so a value such as 0 or 70000 reaches the
        /// COM control unchanged.
        /// </summary>
        public virtual GdPictureStatus DisplayFromURL(string sHost, string sPath, int nHTTPPort)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromURL", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromURL(sHost, sPath, nHTTPPort);
        }
        /// <summary>
        /// SetFtpPassiveMode and SetHttpTransfertBufferSize only configure the COM control, and
        /// this wrapper keeps no copy of either value.
        /// </summary>
        public virtual void SetFtpPassiveMode(bool bPassiveMode)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetFtpPassiveMode", ActiveXInvokeKind.MethodInvoke);
            ocx.SetFtpPassiveMode(bPassiveMode);
        }
        public virtual void SetHttpTransfertBufferSize(int nBuffersize)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetHttpTransfertBufferSize", ActiveXInvokeKind.MethodInvoke);
            ocx.SetHttpTransfertBufferSize(nBuffersize);
        }
        /// <summary>
        /// Invoke binds the five values by position, so their order (host, path, login, password,
        /// port) must match the COM method exactly.
        /// </summary>
        public virtual GdPictureStatus DisplayFromFTP(string sHost, string sPath)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromFTP", ActiveXInvokeKind.MethodInvoke);
            // The login and password are left as Missing.Value so the COM defaults apply. The port
            // is fixed at 21.
            return (GdPictureStatus)typeof(_GdViewer).GetMethod("DisplayFromFTP").Invoke(ocx, new object[] { sHost, sPath, System.Reflection.Missing.Value, System.Reflection.Missing.Value, 21 });
        }
        /// <summary>
        /// This overload lets the caller choose a port other than 21 and supply the login and
        /// password. It calls the interface directly, without reflection.
        /// </summary>
        public virtual GdPictureStatus DisplayFromFTP(string sHost, string sPath, string sLogin, string sPassword, int nFTPPort)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromFTP", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromFTP(sHost, sPath, sLogin, sPassword, nFTPPort);
        }
        /// <summary>
        /// DisplayFromURLStop returns nothing, so whether a transfer was under way cannot be seen
        /// from this call.
        /// </summary>
        public virtual void DisplayFromURLStop()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromURLStop", ActiveXInvokeKind.MethodInvoke);
            ocx.DisplayFromURLStop();
        }
        /// <summary>
        /// The stream is typed as Object and handed to the COM side as is, with no conversion from
        /// a .NET Stream on this side.
        /// </summary>
        public virtual GdPictureStatus DisplayFromStreamICM(Object oStream)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromStreamICM", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromStreamICM(oStream);
        }
        public virtual GdPictureStatus DisplayFromStream(Object oStream)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromStream", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromStream(oStream);
        }
        /// <summary>
        /// StopGif returns nothing, while PlayGif below returns a status.
        /// </summary>
        public virtual void StopGif()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("StopGif", ActiveXInvokeKind.MethodInvoke);
            ocx.StopGif();
        }
        public virtual GdPictureStatus PlayGif()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("PlayGif", ActiveXInvokeKind.MethodInvoke);
            return ocx.PlayGif();
        }
        /// <summary>
        /// SetRectValuesObject and SetRectValues take the same four ints in the order left, top,
        /// width, height, and the wrapper forwards each unchecked.
        /// </summary>
        public virtual void SetRectValuesObject(int nLeft, int nTop, int nWidth, int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetRectValuesObject", ActiveXInvokeKind.MethodInvoke);
            ocx.SetRectValuesObject(nLeft, nTop, nWidth, nHeight);
        }
        public virtual void SetRectValues(int nLeft, int nTop, int nWidth, int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetRectValues", ActiveXInvokeKind.MethodInvoke);
            ocx.SetRectValues(nLeft, nTop, nWidth, nHeight);
        }
        /// <summary>
        /// The Object variant reports the rectangle in control coordinates, while GetRectValues
        /// reports it in image coordinates and GetRectValuesMM in millimetres.
        /// </summary>
        public virtual void GetRectValuesObject(ref int nLeft, ref int nTop, ref int nWidth, ref int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectValuesObject", ActiveXInvokeKind.MethodInvoke);
            ocx.GetRectValuesObject(ref nLeft, ref nTop, ref nWidth, ref nHeight);
        }
        /// <summary>
        /// The millimetre setter takes floats, matching GetRectValuesMM, which returns floats
        /// through ref.
        /// </summary>
        public virtual void SetRectValuesMM(float nLeft, float nTop, float nWidth, float nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("SetRectValuesMM", ActiveXInvokeKind.MethodInvoke);
            ocx.SetRectValuesMM(nLeft, nTop, nWidth, nHeight);
        }
        public virtual void GetRectValuesMM(ref float nLeft, ref float nTop, ref float nWidth, ref float nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectValuesMM", ActiveXInvokeKind.MethodInvoke);
            ocx.GetRectValuesMM(ref nLeft, ref nTop, ref nWidth, ref nHeight);
        }
        /// <summary>
        /// GetRectWidth, GetRectHeight, GetRectY and GetRectX are four separate calls.
        /// GetRectValues below returns all four values from a single call.
        /// </summary>
        public virtual int GetRectWidth()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectWidth", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetRectWidth();
        }
        public virtual int GetRectHeight()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectHeight", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetRectHeight();
        }
        public virtual int GetRectY()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectY", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetRectY();
        }
        public virtual int GetRectX()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectX", ActiveXInvokeKind.MethodInvoke);
            return ocx.GetRectX();
        }
        /// <summary>
        /// All four values come back through ref, so the caller must pass initialised ints.
        /// </summary>
        public virtual void GetRectValues(ref int nLeft, ref int nTop, ref int nWidth, ref int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetRectValues", ActiveXInvokeKind.MethodInvoke);
            ocx.GetRectValues(ref nLeft, ref nTop, ref nWidth, ref nHeight);
        }
        /// <summary>
        /// GetDisplayedAreaMM and GetDisplayedArea follow the same pattern as the rectangle
        /// getters: floats for millimetres and ints otherwise, all returned through ref.
        /// </summary>
        public virtual void GetDisplayedAreaMM(ref float nLeft, ref float nTop, ref float nWidth, ref float nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetDisplayedAreaMM", ActiveXInvokeKind.MethodInvoke);
            ocx.GetDisplayedAreaMM(ref nLeft, ref nTop, ref nWidth, ref nHeight);
        }
        public virtual void GetDisplayedArea(ref int nLeft, ref int nTop, ref int nWidth, ref int nHeight)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("GetDisplayedArea", ActiveXInvokeKind.MethodInvoke);
            ocx.GetDisplayedArea(ref nLeft, ref nTop, ref nWidth, ref nHeight);
        }
        /// <summary>
        /// isRectDrawed returns the COM control's bool directly. The lower-case name is kept as the
        /// interface spells it.
        /// </summary>
        public virtual bool isRectDrawed()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("isRectDrawed", ActiveXInvokeKind.MethodInvoke);
            return ocx.isRectDrawed();
        }
        /// <summary>
        /// ImageClosed, CloseImageEx and CloseImage are three separate COM calls. None of them
        /// clears ocx or the sink, so the wrapper stays usable afterwards.
        /// </summary>
        public virtual void ImageClosed()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("ImageClosed", ActiveXInvokeKind.MethodInvoke);
            ocx.ImageClosed();
        }
        public virtual void CloseImageEx()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("CloseImageEx", ActiveXInvokeKind.MethodInvoke);
            ocx.CloseImageEx();
        }
        public virtual void CloseImage()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("CloseImage", ActiveXInvokeKind.MethodInvoke);
            ocx.CloseImage();
        }
        /// <summary>
        /// Passed by ref because the COM signature declares it that way, so the reference may be
        /// replaced.
        /// </summary>
        public virtual GdPictureStatus DisplayFromStdPicture(ref stdole.StdPicture oStdPicture)
        {
            // The caller must hold the picture in a variable typed exactly as stdole.StdPicture to
            // pass it by ref.
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFromStdPicture", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFromStdPicture(ref oStdPicture);
        }
        /// <summary>
        /// nFrame is forwarded unchecked. GetTotalFrame above gives the count, but this wrapper
        /// never compares against it.
        /// </summary>
        public virtual GdPictureStatus DisplayFrame(int nFrame)
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFrame", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFrame(nFrame);
        }
        public virtual GdPictureStatus DisplayLastFrame()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayLastFrame", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayLastFrame();
        }
        public virtual GdPictureStatus DisplayFirstFrame()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayFirstFrame", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayFirstFrame();
        }
        public virtual GdPictureStatus DisplayPreviousFrame()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayPreviousFrame", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayPreviousFrame();
        }
        /// <summary>
        /// DisplayNextFrame and DisplayPreviousFrame keep no frame counter on this side, so the
        /// current frame is tracked only by the COM control.
        /// </summary>
        public virtual GdPictureStatus DisplayNextFrame()
        {
            if (ocx == null)
                throw new InvalidActiveXStateException("DisplayNextFrame", ActiveXInvokeKind.MethodInvoke);
            return ocx.DisplayNextFrame();
        }
        public virtual void Terminate()
        {
            // Terminate leaves ocx set, so later calls still pass the null check and reach the COM
            // object.
            if (ocx == null)
                throw new InvalidActiveXStateException("Terminate", ActiveXInvokeKind.MethodInvoke);
            ocx.Terminate();
        }
        /// <summary>
        /// Called by AxHost after the control exists. Any failure is swallowed, which leaves the
        /// control running with no events wired.
        /// </summary>
        protected override void CreateSink()
        {
            // The try covers both the multicaster and the cookie, so a failure in either still
            // leaves the properties and methods usable.
            try
            {
                // If the cookie constructor throws after this line, eventMulticaster stays
                // assigned but is not connected, so no COM event reaches it.
                eventMulticaster = new AxGdViewerEventMulticaster(this);
                // This subscribes the multicaster to the __GdViewer source interface. The cookie
                // has to be kept so the connection can be undone later.
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(GdPicturePro5.__GdViewer));
            }
            catch (Exception)
            {
            }
        }
        /// <summary>
        /// Exceptions are swallowed, including the NullReferenceException raised when CreateSink
        /// never set the cookie.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                // The cookie field is not cleared after Disconnect, so it still refers to the
                // disconnected connection.
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }
        /// <summary>
        /// This is where ocx is first set. If the cast fails, ocx stays null and every member
        /// throws InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                // GetOcx returns the object that AxHost created. The explicit cast throws
                // InvalidCastException if that object does not implement GdViewer___v0, and the
                // catch below hides it.
                ocx = (GdViewer___v0)GetOcx();
            }
            catch (Exception)
            {
            }
        }
        /// <summary>
        /// Each Raise method reads the event field, checks it for null, then invokes it. Handlers
        /// run on whatever thread the COM control calls back on.
        /// </summary>
        internal void RaiseOnPaintControl(object sender, System.EventArgs e)
        {
            // sender and e pass through unchanged, so handlers see whatever sender the caller
            // supplies, which need not be this control.
            if (PaintControl != null)
            {
                // Because this method is internal, only code in this assembly, such as the
                // multicaster, can raise the event. Outside code can only subscribe to it.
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
        /// The argument object is handed to handlers as it is. Every handler on the event receives
        /// that same instance.
        /// </summary>
        internal void RaiseOnMouseUpControl(object sender, __GdViewer_MouseUpControlEvent e)
        {
            if (MouseUpControl != null)
            {
                MouseUpControl(sender, e);
            }
        }
        internal void RaiseOnMouseDownControl(object sender, __GdViewer_MouseDownControlEvent e)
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
        internal void RaiseOnMouseMoveControl(object sender, __GdViewer_MouseMoveControlEvent e)
        {
            if (MouseMoveControl != null)
            {
                MouseMoveControl(sender, e);
            }
        }
        internal void RaiseOnKeyDownControl(object sender, __GdViewer_KeyDownControlEvent e)
        {
            if (KeyDownControl != null)
            {
                KeyDownControl(sender, e);
            }
        }
        internal void RaiseOnKeyUpControl(object sender, __GdViewer_KeyUpControlEvent e)
        {
            if (KeyUpControl != null)
            {
                KeyUpControl(sender, e);
            }
        }
        internal void RaiseOnKeyPressControl(object sender, __GdViewer_KeyPressControlEvent e)
        {
            if (KeyPressControl != null)
            {
                KeyPressControl(sender, e);
            }
        }
        /// <summary>
        /// Display follows the same check-then-invoke pattern as every other Raise method here.
        /// </summary>
        internal void RaiseOnDisplay(object sender, System.EventArgs e)
        {
            if (Display != null)
            {
                Display(sender, e);
            }
        }
        /// <summary>
        /// RaiseOnPictureChanged raises only PictureChanged. RaiseOnPictureChange below raises only
        /// PictureChange.
        /// </summary>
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
        /// <summary>
        /// FilesDrop and FileDrop are raised by separate methods, so a drop raises whichever one
        /// the caller of these methods chooses.
        /// </summary>
        internal void RaiseOnFilesDrop(object sender, __GdViewer_FilesDropEvent e)
        {
            if (FilesDrop != null)
            {
                FilesDrop(sender, e);
            }
        }
        internal void RaiseOnFileDrop(object sender, __GdViewer_FileDropEvent e)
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
        internal void RaiseOnRotation(object sender, __GdViewer_RotationEvent e)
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
        /// DataReceived handlers get the interop argument class __GdViewer_DataReceivedEvent
        /// unchanged.
        /// </summary>
        internal void RaiseOnDataReceived(object sender, __GdViewer_DataReceivedEvent e)
        {
            if (DataReceived != null)
            {
                DataReceived(sender, e);
            }
        }
    }
    /// <summary>
    /// These delegates carry the per-event argument classes, since the COM events use positional
    /// parameters rather than EventArgs.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_MouseUpControlEventHandler(object sender, __GdViewer_MouseUpControlEvent e);

    /// <summary>
    /// MouseDownControl's handler has the same shape as MouseUpControl's but its own argument
    /// class, so one handler method cannot serve both events unless it takes a common base type.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_MouseDownControlEventHandler(object sender, __GdViewer_MouseDownControlEvent e);

    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_MouseMoveControlEventHandler(object sender, __GdViewer_MouseMoveControlEvent e);

    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_KeyDownControlEventHandler(object sender, __GdViewer_KeyDownControlEvent e);

    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_KeyUpControlEventHandler(object sender, __GdViewer_KeyUpControlEvent e);

    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_KeyPressControlEventHandler(object sender, __GdViewer_KeyPressControlEvent e);

    /// <summary>
    /// FilesDrop's handler type is distinct from FileDrop's below, matching their separate argument
    /// classes.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_FilesDropEventHandler(object sender, __GdViewer_FilesDropEvent e);

    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_FileDropEventHandler(object sender, __GdViewer_FileDropEvent e);

    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_RotationEventHandler(object sender, __GdViewer_RotationEvent e);

    /// <summary>
    /// This is the handler type of DataReceived, the DefaultEvent named on the class.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(true)]
    public delegate void __GdViewer_DataReceivedEventHandler(object sender, __GdViewer_DataReceivedEvent e);
}
