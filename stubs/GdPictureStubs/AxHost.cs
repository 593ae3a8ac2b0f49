// Stand-in for the ActiveX host (System.Windows.Forms.AxHost). Mono cannot host an ActiveX control
// and there is no COM here, so this class plays the host for the AxGdPicturePro5 wrappers: EndInit
// creates the stand-in control of this library whose Guid equals the wrapper's CLSID, hands it to
// the wrapper as its OCX through a late-bound proxy, and wires the wrapper's sink.
namespace AxGdPicturePro5
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;

    public class AxHost : Control, ISupportInitialize
    {
        private readonly Guid clsid;
        private object ocx;
        private ContainerControl containingControl;

        public AxHost(string clsid)
        {
            this.clsid = new Guid(clsid);
        }

        [AttributeUsage(AttributeTargets.Class, Inherited = false)]
        public sealed class ClsidAttribute : Attribute
        {
            private readonly string val;

            public ClsidAttribute(string clsid)
            {
                val = clsid;
            }

            public string Value
            {
                get { return val; }
            }
        }

        public enum ActiveXInvokeKind
        {
            MethodInvoke = 0,
            PropertyGet = 1,
            PropertySet = 2
        }

        /// <summary>
        /// Thrown by a wrapper member used while its control does not exist.
        /// </summary>
        public class InvalidActiveXStateException : Exception
        {
            private readonly string name;
            private readonly ActiveXInvokeKind kind;

            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
            {
                this.name = name;
                this.kind = kind;
            }

            public override string Message
            {
                get
                {
                    switch (kind)
                    {
                        case ActiveXInvokeKind.PropertyGet:
                            return "Unable to get the property " + name + " while the ActiveX control is not created.";
                        case ActiveXInvokeKind.PropertySet:
                            return "Unable to set the property " + name + " while the ActiveX control is not created.";
                        default:
                            return "Unable to call the method " + name + " while the ActiveX control is not created.";
                    }
                }
            }
        }

        /// <summary>
        /// Connects an event sink to a control's source interface: the sink must implement it.
        /// </summary>
        public class ConnectionPointCookie
        {
            private object source;
            private object sink;

            public ConnectionPointCookie(object source, object sink, Type eventInterface)
            {
                if (source == null)
                {
                    throw new ArgumentNullException("source");
                }
                if (!eventInterface.IsInstanceOfType(sink))
                {
                    throw new InvalidCastException("The sink does not implement " + eventInterface.FullName + ".");
                }
                this.source = source;
                this.sink = sink;
            }

            public void Disconnect()
            {
                source = null;
                sink = null;
            }
        }

        public System.Windows.Forms.AxHost.State OcxState { get; set; }

        public ContainerControl ContainingControl
        {
            get { return containingControl; }
            set { containingControl = value; }
        }

        public object GetOcx()
        {
            return ocx;
        }

        public void BeginInit()
        {
        }

        /// <summary>
        /// Plays CoCreateInstance: creates the stand-in control for this CLSID, then lets the
        /// wrapper attach its interfaces and sink as the real host does once the control exists.
        /// </summary>
        public void EndInit()
        {
            if (ocx != null)
            {
                return;
            }
            ocx = LateBoundProxy.Create(StandInControls.Create(clsid, this));
            AttachInterfaces();
            CreateSink();
        }

        protected virtual void AttachInterfaces()
        {
        }

        protected virtual void CreateSink()
        {
        }

        protected virtual void DetachSink()
        {
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && ocx != null)
            {
                DetachSink();
                ocx = null;
            }
            base.Dispose(disposing);
        }

        protected static Color GetColorFromOleColor(uint color)
        {
            return ColorTranslator.FromOle(unchecked((int)color));
        }

        protected static uint GetOleColorFromColor(Color color)
        {
            return unchecked((uint)ColorTranslator.ToOle(color));
        }

        /// <summary>
        /// The stand-in controls hand out pictures as System.Drawing images already.
        /// </summary>
        protected static Image GetPictureFromIPicture(object picture)
        {
            return (Image)picture;
        }
    }
}
