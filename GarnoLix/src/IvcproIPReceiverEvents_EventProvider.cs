/*
 * Turns the three IvcproIPReceiverEvents callbacks into .NET events. Each subscription advises its
 * own IvcproIPReceiverEvents_SinkHelper with one delegate filled in and keeps it in a list shared
 * by onText, onRTPPacket and OnDataAvailable. Each unsubscription finds the first sink holding an
 * equal delegate and unadvises it by its cookie. The connection point is looked up on the first
 * add and released, along with the list, when the last sink goes. A lock on this instance covers
 * every accessor.
 */
namespace GarnoLix {
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    internal sealed partial class IvcproIPReceiverEvents_EventProvider : GarnoLix.IvcproIPReceiverEvents_Event, IDisposable {
        /// <summary>
        /// Set once by the constructor and never cleared, so Init can run again after a full
        /// release.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Non-null exactly while the sink list is non-null; Init sets both, and the last remove
        /// clears both.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// The GUID is the interface ID passed to FindConnectionPoint, which returns the
        /// container's connection point for that outgoing interface.
        /// </summary>
        private void Init() {
            IConnectionPoint tempConnectionPoint = null;
            Guid tmpGuid = new Guid(new byte[] { 0xb5, 0x2d, 0x2b, 0x1a, 0x50, 0x63, 0xfc, 0x46, 0x82, 0x64, 0x9f, 0x40, 0xb0, 0x70, 0x8e, 0x60 });
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpGuid, out tempConnectionPoint);
            m_ConnectionPoint = tempConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        public event GarnoLix.IvcproIPReceiverEvents_onTextEventHandler onText {
            add {
                Monitor.Enter(this);
                try {
                    // No COM lookup happens until something subscribes to one of the three events.
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproIPReceiverEvents_SinkHelper tmpSinkHelper = new IvcproIPReceiverEvents_SinkHelper();
                    int dwCookie = 0;
                    // Advise gives the source a reference to this sink, and the cookie stored next
                    // is what remove later passes to Unadvise.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    tmpSinkHelper.m_onTextDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                } finally {
                    Monitor.Exit(this);
                }
            }
            remove {
                Monitor.Enter(this);
                try {
                    if (m_aEventSinkHelpers != null) {
                        // The count is read before any RemoveAt; this is safe because the loop
                        // breaks right after removing.
                        int intCount = m_aEventSinkHelpers.Count;
                        for (int i = 0; i < intCount; i++) {
                            IvcproIPReceiverEvents_SinkHelper tmpSinkHelper = (IvcproIPReceiverEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Sinks created for onRTPPacket or OnDataAvailable have this field
                            // null, so only onText sinks can match here.
                            if (tmpSinkHelper.m_onTextDelegate != null && tmpSinkHelper.m_onTextDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // Example: with sinks [onText, onRTPPacket], removing the onText
                                // handler sees intCount 2, unadvises one cookie and keeps the
                                // connection point for the onRTPPacket sink.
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

        public event GarnoLix.IvcproIPReceiverEvents_onRTPPacketEventHandler onRTPPacket {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproIPReceiverEvents_SinkHelper tmpSinkHelper = new IvcproIPReceiverEvents_SinkHelper();
                    int dwCookie = 0;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out dwCookie);
                    tmpSinkHelper.m_dwCookie = dwCookie;
                    // onRTPPacket handlers receive both arguments exactly as the source passed
                    // them to the sink.
                    tmpSinkHelper.m_onRTPPacketDelegate = value;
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
                            IvcproIPReceiverEvents_SinkHelper tmpSinkHelper = (IvcproIPReceiverEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // A handler that is not in the list matches nothing, and remove
                            // returns without touching the connection point.
                            if (tmpSinkHelper.m_onRTPPacketDelegate != null && tmpSinkHelper.m_onRTPPacketDelegate.Equals(value)) {
                                m_aEventSinkHelpers.RemoveAt(i);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // This was the last sink of any event: releasing and nulling here
                                // sends the next add back through Init.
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

        public event GarnoLix.IvcproIPReceiverEvents_OnDataAvailableEventHandler OnDataAvailable {
            add {
                Monitor.Enter(this);
                try {
                    if (m_ConnectionPoint == null) {
                        Init();
                    }
                    IvcproIPReceiverEvents_SinkHelper tmpSinkHelper = new IvcproIPReceiverEvents_SinkHelper();
                    int dwCookie = 0;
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
                            IvcproIPReceiverEvents_SinkHelper tmpSinkHelper = (IvcproIPReceiverEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // The sink is taken out of the list first, then its cookie is
                            // unadvised.
                            if (tmpSinkHelper.m_OnDataAvailableDelegate != null && tmpSinkHelper.m_OnDataAvailableDelegate.Equals(value)) {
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
        /// Only stores the container; the cast fails at once if the object is not an
        /// IConnectionPointContainer.
        /// </summary>
        public IvcproIPReceiverEvents_EventProvider(object container) {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Calls Finalize and then SuppressFinalize, so the garbage collector won't finalize this
        /// instance afterwards.
        /// </summary>
        public void Dispose() {
            Finalize();
            GC.SuppressFinalize(this);
        }
    }
}
