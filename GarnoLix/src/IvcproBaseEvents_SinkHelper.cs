/*
 * Receives IvcproBaseEvents callbacks from the COM source and forwards OnDataAvailable to the
 * single handler it holds, doing nothing while that handler is null.
 */
namespace GarnoLix {
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class IvcproBaseEvents_SinkHelper : GarnoLix.IvcproBaseEvents {
        public IvcproBaseEvents_OnDataAvailableEventHandler m_OnDataAvailableDelegate;
        /// <summary>
        /// Cookie from Advise; it stays 0 until the provider stores it.
        /// </summary>
        public int m_dwCookie;

        public void OnDataAvailable() {
            if (m_OnDataAvailableDelegate != null) {
                m_OnDataAvailableDelegate();
            }
        }

        internal IvcproBaseEvents_SinkHelper() {
            m_dwCookie = 0;
            m_OnDataAvailableDelegate = null;
        }
    }
}
