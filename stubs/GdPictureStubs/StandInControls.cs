// Stand-in for the COM class registry: finds the stand-in control of this library whose Guid
// equals a CLSID and creates it for its host.
namespace AxGdPicturePro5
{
    using System;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;

    internal static class StandInControls
    {
        public static object Create(Guid clsid, Control host)
        {
            foreach (Type type in typeof(StandInControls).Assembly.GetTypes())
            {
                if (type.IsDefined(typeof(GuidAttribute), false) && type.GUID == clsid)
                {
                    return Activator.CreateInstance(type, host);
                }
            }
            throw new COMException("Class not registered: {" + clsid + "}", unchecked((int)0x80040154));
        }
    }
}
