namespace GdPicturePro5
{
    using System.Runtime.InteropServices;
    /// <summary>
    /// With no class interface, COM reaches this object only through the event interface it
    /// implements.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class __Imaging_SinkHelper : __Imaging
    {
        public int m_dwCookie;
        internal __Imaging_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }

}
