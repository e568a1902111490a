/*
 * Receives the component's calls on the IP client's event interface and forwards each to the one
 * delegate the provider stored for this sink.
 */
namespace GarnoLix {
    using System.Runtime.InteropServices;

    /// <summary>
    /// One instance is advised per subscribed handler, so only one delegate field is set. Events
    /// whose delegate is null are dropped.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class IvcproIpClientEvents_SinkHelper : GarnoLix.IvcproIpClientEvents {
        public IvcproIpClientEvents_OnDataAvailableEventHandler m_OnDataAvailableDelegate;
        public IvcproIpClientEvents_OnReceiveTextEventHandler m_OnReceiveTextDelegate;
        public IvcproIpClientEvents_OnConnectEventHandler m_OnConnectDelegate;
        public IvcproIpClientEvents_OnDisconnectEventHandler m_OnDisconnectDelegate;
        /// <summary>
        /// Cookie from Advise; the provider hands it back to Unadvise to disconnect exactly this
        /// sink.
        /// </summary>
        public int m_dwCookie;

        public void OnDataAvailable() {
            if (m_OnDataAvailableDelegate != null) {
                m_OnDataAvailableDelegate();
            }
        }

        /// <summary>
        /// Both arguments reach the handler as received, so CallOnSinkReachesHandler's call with 7
        /// and "hello" yields "7:hello".
        /// </summary>
        public void OnReceiveText(int a, string b) {
            if (m_OnReceiveTextDelegate != null) {
                m_OnReceiveTextDelegate(a, b);
            }
        }

        public void OnConnect() {
            if (m_OnConnectDelegate != null) {
                m_OnConnectDelegate();
            }
        }

        public void OnDisconnect() {
            if (m_OnDisconnectDelegate != null) {
                m_OnDisconnectDelegate();
            }
        }

        /// <summary>
        /// All delegates start null, so every event on this sink is dropped until the provider sets
        /// one.
        /// </summary>
        internal IvcproIpClientEvents_SinkHelper() {
            m_dwCookie = 0;
            m_OnDataAvailableDelegate = null;
            m_OnReceiveTextDelegate = null;
            m_OnConnectDelegate = null;
            m_OnDisconnectDelegate = null;
        }
    }
}
