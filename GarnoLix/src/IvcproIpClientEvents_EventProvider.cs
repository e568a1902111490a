/*
 * Builds one COM sink per subscribed .NET handler of the IP client's four events and advises it on
 * a single connection point, which Init looks up on demand through the container given to the
 * constructor. Every add, remove and Finalize locks on the provider. All four events share the one
 * sink list and connection point, so a remove scans sinks of every event but compares only its own
 * event's delegate field. Once Finalize or the last remove has cleared the fields, the next add
 * runs Init again.
 */
namespace GarnoLix {
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    /// <summary>
    /// Joins .NET handlers of the IP client's events to its connection point: one sink per added
    /// handler, all in one list; the connection point is found on the first add and released
    /// after the last remove.
    /// </summary>
    internal sealed class IvcproIpClientEvents_EventProvider : GarnoLix.IvcproIpClientEvents_Event, IDisposable {
        /// <summary>
        /// Set once by the constructor and kept for the provider's life; Init asks it again every
        /// time the other two fields have been cleared.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Sinks in the order they were added, each holding its cookie and one delegate; set and
        /// cleared together with m_ConnectionPoint.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null until the first add and again after the last remove or Finalize; add tests this
        /// field, not the list, to decide whether Init must run.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Runs only with the lock held and m_ConnectionPoint null. If FindConnectionPoint throws,
        /// neither field changes, so that add fails and the next add tries again.
        /// </summary>
        private void Init() {
            IConnectionPoint tempConnectionPoint = null;
            // Interface id of the event source asked of the container; the test
            // EachProviderAdvisesOnItsSourceInterface expects it to equal the Guid of
            // IvcproIpClientEvents.
            Guid tmpGuid = new Guid(new byte[] { 0x90, 0x81, 0x4f, 0xa3, 0xe3, 0xc6, 0x17, 0x40, 0xa0, 0x94, 0xaf, 0x7a, 0xbd, 0xb0, 0x0a, 0x71 });
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpGuid, out tempConnectionPoint);
            m_ConnectionPoint = tempConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public event GarnoLix.IvcproIpClientEvents_OnDataAvailableEventHandler OnDataAvailable {
            add {
                // The lock is the provider itself, so adds, removes and Finalize on one provider
                // run one at a time; the sink's callbacks do not take it.
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    // Each add makes its own sink even for a handler already added, so adding a
                    // handler twice advises twice and needs two removes.
                    IvcproIpClientEvents_SinkHelper tmpSinkHelper = new IvcproIpClientEvents_SinkHelper();
                    int dwCookie = 0;
                    // Advise comes before the delegate is stored, so an event raised in between
                    // reaches a sink whose delegate is still null and is dropped. If Advise
                    // throws, the sink is never listed and finally still releases the lock.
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
                    // Null when nothing was added yet or the connection point was released; the
                    // remove then does nothing.
                    if (m_aEventSinkHelpers != null) {
                        int intCount = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < intCount; i++) {
                            IvcproIpClientEvents_SinkHelper tmpSinkHelper = (IvcproIpClientEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Only this event's field is compared, so a handler added to another
                            // event never matches here. Delegate.Equals compares target and
                            // method, so a new lambda with the same body matches nothing and the
                            // remove is ignored.
                            if (tmpSinkHelper.m_OnDataAvailableDelegate != null && tmpSinkHelper.m_OnDataAvailableDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                // Only the first match is removed and unadvised; a duplicate of
                                // the same handler stays advised.
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // intCount is the size before RemoveAt, so 1 means the list is now
                                // empty. Example: sinks [OnConnect, OnDataAvailable]; removing the
                                // OnDataAvailable handler matches at index 1 with intCount 2 and
                                // keeps the connection point; removing the OnConnect handler next
                                // sees intCount 1 and releases it.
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
        /// Same scheme as OnDataAvailable, using only the sink's m_OnReceiveTextDelegate.
        /// </summary>
        public event GarnoLix.IvcproIpClientEvents_OnReceiveTextEventHandler OnReceiveText {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproIpClientEvents_SinkHelper tmpSinkHelper = new IvcproIpClientEvents_SinkHelper();
                    int dwCookie = 0;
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
                    if (m_aEventSinkHelpers != null) {
                        int intCount = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < intCount; i++) {
                            IvcproIpClientEvents_SinkHelper tmpSinkHelper = (IvcproIpClientEvents_SinkHelper)m_aEventSinkHelpers[i];
                            if (tmpSinkHelper.m_OnReceiveTextDelegate != null && tmpSinkHelper.m_OnReceiveTextDelegate.Equals(value)) {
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

        /// <summary>
        /// Same scheme, using only m_OnConnectDelegate.
        /// </summary>
        public event GarnoLix.IvcproIpClientEvents_OnConnectEventHandler OnConnect {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproIpClientEvents_SinkHelper tmpSinkHelper = new IvcproIpClientEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_OnConnectDelegate = value;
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
                            IvcproIpClientEvents_SinkHelper tmpSinkHelper = (IvcproIpClientEvents_SinkHelper)m_aEventSinkHelpers[i];
                            if (tmpSinkHelper.m_OnConnectDelegate != null && tmpSinkHelper.m_OnConnectDelegate.Equals(value)) {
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

        /// <summary>
        /// Same scheme, using only m_OnDisconnectDelegate.
        /// </summary>
        public event GarnoLix.IvcproIpClientEvents_OnDisconnectEventHandler OnDisconnect {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproIpClientEvents_SinkHelper tmpSinkHelper = new IvcproIpClientEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_OnDisconnectDelegate = value;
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
                            IvcproIpClientEvents_SinkHelper tmpSinkHelper = (IvcproIpClientEvents_SinkHelper)m_aEventSinkHelpers[i];
                            if (tmpSinkHelper.m_OnDisconnectDelegate != null && tmpSinkHelper.m_OnDisconnectDelegate.Equals(value)) {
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

        /// <summary>
        /// Only casts, throwing InvalidCastException if the container is not an
        /// IConnectionPointContainer; nothing is asked of it before the first add.
        /// </summary>
        public IvcproIpClientEvents_EventProvider(object container) {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Unadvises every sink and releases the connection point.
        /// </summary>
        public void Finalize() {
            Monitor.Enter(this);
            try {
                // Does nothing when no sink is advised or cleanup already ran, so a second Dispose
                // is harmless.
                if (m_ConnectionPoint != null) {
                    int intCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < intCount; i++) {
                        IvcproIpClientEvents_SinkHelper tmpSinkHelper = (IvcproIpClientEvents_SinkHelper)m_aEventSinkHelpers[i];
                        m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                    }
                    m_aEventSinkHelpers = null;
                    // The field is cleared before ReleaseComObject, which throws ArgumentException
                    // for an object that is not a COM object; by then the provider is already
                    // reset, which DisposeUnadvisesAll relies on when it adds again.
                    IConnectionPoint tmpConnectionPoint = m_ConnectionPoint;
                    m_ConnectionPoint = null;
                    Marshal.ReleaseComObject(tmpConnectionPoint);
                }
            } finally {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// After this, a handler added again starts a new connection through Init.
        /// </summary>
        public void Dispose() {
            Finalize();
            GC.SuppressFinalize(this);
        }
    }
}
