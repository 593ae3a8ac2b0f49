namespace GdPicturePro5
{
    using System.Runtime.InteropServices;

    internal sealed partial class __Imaging_EventProvider
    {
        /// <summary>
        /// Disconnects every sink this provider advised and releases the connection point. Dispose
        /// calls it; with nothing advised it does nothing.
        /// </summary>
#pragma warning disable CS0465
        public void Finalize()
#pragma warning restore CS0465
        {
            if (m_ConnectionPoint == null)
            {
                return;
            }
            foreach (__Imaging_SinkHelper sinkHelper in m_aEventSinkHelpers)
            {
                m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
            }
            m_aEventSinkHelpers.Clear();
            Marshal.ReleaseComObject(m_ConnectionPoint);
            m_ConnectionPoint = null;
        }
    }
}
