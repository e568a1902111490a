/*
 * Exposes the four IvcproConferenceServerEvents callbacks as .NET events over one COM connection
 * point. Each add, for any of the four events, advises a new
 * IvcproConferenceServerEvents_SinkHelper with only that event's delegate set. The source
 * therefore calls every sink for each callback, and each sink passes on only the delegate it
 * holds. All four events share the connection point and the sink list: Init creates them on the
 * first add, and they are released only when the last sink of any kind is removed. Every accessor
 * locks this instance.
 */
namespace GarnoLix {
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    internal sealed partial class IvcproConferenceServerEvents_EventProvider : GarnoLix.IvcproConferenceServerEvents_Event, IDisposable {
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds sinks for all four events mixed together, in the order they were added; null until
        /// Init runs and again after the last remove.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// FindConnectionPoint reports failure by throwing, which leaves m_ConnectionPoint null, so
        /// a later add tries the lookup again.
        /// </summary>
        private void Init() {
            IConnectionPoint tempConnectionPoint = null;
            Guid tmpGuid = new Guid(new byte[] { 0x4d, 0x3d, 0x72, 0x4f, 0x60, 0x8a, 0x73, 0x48, 0x90, 0xe7, 0xe8, 0x37, 0xbb, 0xe0, 0x17, 0xe3 });
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpGuid, out tempConnectionPoint);
            m_ConnectionPoint = tempConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public event GarnoLix.IvcproConferenceServerEvents_OnReceiveTextEventHandler OnReceiveText {
            add {
                // Every accessor in this class takes the same lock, so two threads adding
                // different events still trigger only one Init.
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    // Adding the same handler twice advises two sinks, and that handler then runs
                    // twice for each callback.
                    IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = new IvcproConferenceServerEvents_SinkHelper();
                    int dwCookie = 0;
                    // The source receives the sink before its delegate is set below; a callback in
                    // that gap reaches a null delegate, and the sink's null check drops it.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_OnReceiveTextDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                } finally {
                    Monitor.Exit(this);
                }
            }
            remove {
                Monitor.Enter(this);
                try {
                    // A null list means nothing is advised, so remove does nothing.
                    if (m_aEventSinkHelpers != null) {
                        int intCount = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < intCount; i++) {
                            IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = (IvcproConferenceServerEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Delegate.Equals matches on the same target and method. Sinks made
                            // for other events have this field null and are skipped, and a handler
                            // that was never added matches nothing.
                            if (tmpSinkHelper.m_OnReceiveTextDelegate != null && tmpSinkHelper.m_OnReceiveTextDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // intCount counts sinks for all four events, so the connection
                                // point stays while any other event still has a handler.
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

        public event GarnoLix.IvcproConferenceServerEvents_OnClientConnectEventHandler OnClientConnect {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    // Only m_OnClientConnectDelegate is set on this sink, so its other three
                    // callbacks do nothing.
                    IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = new IvcproConferenceServerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_OnClientConnectDelegate = value;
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
                            IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = (IvcproConferenceServerEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Only the first matching sink is removed; a handler that was added
                            // twice needs a second remove.
                            if (tmpSinkHelper.m_OnClientConnectDelegate != null && tmpSinkHelper.m_OnClientConnectDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // Example: the list holds one OnReceiveText sink and one
                                // OnClientConnect sink. Removing the OnClientConnect handler sees
                                // intCount 2, unadvises only its cookie and keeps the connection
                                // point.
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

        public event GarnoLix.IvcproConferenceServerEvents_OnClientDisconnectEventHandler OnClientDisconnect {
            add {
                // The finally block releases the lock even if Init or Advise throws; a failed
                // Advise leaves the sink out of the list.
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = new IvcproConferenceServerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_OnClientDisconnectDelegate = value;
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
                            IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = (IvcproConferenceServerEvents_SinkHelper)m_aEventSinkHelpers[i];
                            if (tmpSinkHelper.m_OnClientDisconnectDelegate != null && tmpSinkHelper.m_OnClientDisconnectDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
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

        public event GarnoLix.IvcproConferenceServerEvents_OnAcceptClientEventHandler OnAcceptClient {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = new IvcproConferenceServerEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    // This handler gets its bool by ref through the sink, so a value it assigns
                    // flows back to the sink's caller.
                    tmpSinkHelper.m_OnAcceptClientDelegate = value;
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
                            IvcproConferenceServerEvents_SinkHelper tmpSinkHelper = (IvcproConferenceServerEvents_SinkHelper)m_aEventSinkHelpers[i];
                            if (tmpSinkHelper.m_OnAcceptClientDelegate != null && tmpSinkHelper.m_OnAcceptClientDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // ReleaseComObject drops the runtime wrapper's reference, and both
                                // fields are nulled so that the next add of any event starts again
                                // at Init.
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

        /// <summary>
        /// The cast throws InvalidCastException at once if the object is not an
        /// IConnectionPointContainer; no lookup happens until the first add.
        /// </summary>
        public IvcproConferenceServerEvents_EventProvider(object container) {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Finalize runs first, and GC.SuppressFinalize then keeps the garbage collector from
        /// finalizing this object again.
        /// </summary>
        public void Dispose() {
            Finalize();
            GC.SuppressFinalize(this);
        }
    }
}
