/*
 * Wraps the object passed to the constructor, which must be a UCOMIConnectionPointContainer or the
 * cast throws InvalidCastException. Init then finds the connection point for one fixed interface
 * IID and creates an empty list for sink helpers, so Init must run before either field is used.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.InteropServices;
    using System.Collections;


	#region Event Provider class

    internal sealed partial class __Imaging_EventProvider : __Imaging_Event, IDisposable
    {
        UCOMIConnectionPointContainer m_ConnectionPointContainer;
        ArrayList m_aEventSinkHelpers;
        UCOMIConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            Guid tmpIID = new Guid(0x15125bec, 0x8483, 0x4ae2, 0xbf, 0xe2, 0x7f, 0xaa, 0xf1, 0x44, 0x30, 0x56);
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out m_ConnectionPoint);
            m_aEventSinkHelpers = new ArrayList();
        }
        public __Imaging_EventProvider(System.Object obj)
        {
            m_ConnectionPointContainer = (UCOMIConnectionPointContainer)obj;
        }
        public void Dispose()
        {
            // Finalize runs the cleanup now, and SuppressFinalize then stops the garbage collector
            // from running it a second time.
            Finalize();
            GC.SuppressFinalize(this);
        }
    }


	#endregion
}
