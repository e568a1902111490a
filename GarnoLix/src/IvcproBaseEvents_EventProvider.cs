/*
 * Bridges one COM connection point to the .NET OnDataAvailable event. Adding a handler looks up
 * the connection point on the wrapped container if needed, advises a new
 * IvcproBaseEvents_SinkHelper that holds the handler, and records that sink. Removing a handler
 * unadvises the matching sink by its cookie. The connection point and the sink list are created
 * together on the first add and dropped together when the last sink goes, always under a lock on
 * this instance.
 */
namespace GarnoLix {
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    internal sealed partial class IvcproBaseEvents_EventProvider : GarnoLix.IvcproBaseEvents_Event, IDisposable {
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Sinks currently advised, each owning one handler and its cookie; null before the first
        /// add and again after the last remove.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Called from add whenever m_ConnectionPoint is null, so it runs again after a full
        /// release and starts a fresh, empty sink list.
        /// </summary>
        private void Init() {
            IConnectionPoint tempConnectionPoint = null;
            Guid tmpGuid = new Guid(new byte[] { 0x6b, 0xce, 0x67, 0x74, 7, 0x9a, 0x94, 0x41, 0xb9, 0x44, 0x5f, 0x30, 0x5f, 0x34, 0xf1, 0xf5 });
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpGuid, out tempConnectionPoint);
            m_ConnectionPoint = tempConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public event GarnoLix.IvcproBaseEvents_OnDataAvailableEventHandler OnDataAvailable {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproBaseEvents_SinkHelper tmpSinkHelper = new IvcproBaseEvents_SinkHelper();
                    int dwCookie = 0;
                    // Every handler gets its own sink and its own Advise call; the cookie is
                    // stored so remove can unadvise exactly this sink.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_OnDataAvailableDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                } finally {
                    Monitor.Exit(this);
                }
            }
            remove {
                Monitor.Enter(this);
                try {
                    if (m_aEventSinkHelpers != null) {
                        int intCount = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < intCount; i++) {
                            IvcproBaseEvents_SinkHelper tmpSinkHelper = (IvcproBaseEvents_SinkHelper)m_aEventSinkHelpers[i];
                            if (tmpSinkHelper.m_OnDataAvailableDelegate != null && tmpSinkHelper.m_OnDataAvailableDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // intCount was 1, so the sink just removed was the last one.
                                // Example: add h1, add h2, remove h1 leaves one sink and keeps the
                                // connection point; remove h2 then releases it, and the next add
                                // calls Init.
                                if (intCount == 1) {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                } finally {
                    Monitor.Exit(this);
                }
            }
        }

        public IvcproBaseEvents_EventProvider(object container) {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose() {
            Finalize();
            GC.SuppressFinalize(this);
        }
    }
}
