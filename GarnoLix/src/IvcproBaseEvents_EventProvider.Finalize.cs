namespace GarnoLix {
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    internal sealed partial class IvcproBaseEvents_EventProvider {
        /// <summary>
        /// Unadvises every sink and releases the connection point; Dispose calls it. The fields are
        /// cleared first, so a later add starts over with Init.
        /// </summary>
        public void Finalize() {
            Monitor.Enter(this);
            try {
                if (m_ConnectionPoint != null) {
                    int intCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < intCount; i++) {
                        IvcproBaseEvents_SinkHelper tmpSinkHelper = (IvcproBaseEvents_SinkHelper)m_aEventSinkHelpers[i];
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                    }
                    m_aEventSinkHelpers = null;
                    IConnectionPoint tmpConnectionPoint = m_ConnectionPoint;
                    m_ConnectionPoint = null;
                    Marshal.ReleaseComObject(tmpConnectionPoint);
                }
            } finally {
                Monitor.Exit(this);
            }
        }
    }
}
