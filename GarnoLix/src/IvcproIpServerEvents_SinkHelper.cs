/*
 * Forwards the five IvcproIpServerEvents callbacks to delegate fields of matching types. Each
 * method checks its field and, if it is set, invokes it with the callback's arguments unchanged;
 * otherwise it returns at once. The delegates and the cookie are public fields that start as null
 * and 0. The internal constructor limits creation to this assembly. ClassInterfaceType.None keeps
 * COM seeing only the implemented interface, and FHidden hides the class in type libraries.
 */
namespace GarnoLix {
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class IvcproIpServerEvents_SinkHelper : GarnoLix.IvcproIpServerEvents {
        public IvcproIpServerEvents_OnDataAvailableEventHandler m_OnDataAvailableDelegate;
        public IvcproIpServerEvents_OnReceiveTextEventHandler m_OnReceiveTextDelegate;
        public IvcproIpServerEvents_OnClientConnectEventHandler m_OnClientConnectDelegate;
        public IvcproIpServerEvents_OnClientDisconnectEventHandler m_OnClientDisconnectDelegate;
        public IvcproIpServerEvents_OnAcceptClientEventHandler m_OnAcceptClientDelegate;
        public int m_dwCookie;

        public void OnDataAvailable() {
            if (m_OnDataAvailableDelegate != null) {
                m_OnDataAvailableDelegate();
            }
        }

        public void OnReceiveText(int a, string b) {
            if (m_OnReceiveTextDelegate != null) {
                m_OnReceiveTextDelegate(a, b);
            }
        }

        public void OnClientConnect(int a) {
            if (m_OnClientConnectDelegate != null) {
                m_OnClientConnectDelegate(a);
            }
        }

        public void OnClientDisconnect(int a) {
            if (m_OnClientDisconnectDelegate != null) {
                m_OnClientDisconnectDelegate(a);
            }
        }

        /// <summary>
        /// The ref bool lets a handler change b and have that value returned to the caller; with no
        /// handler, b comes back untouched.
        /// </summary>
        public void OnAcceptClient(int a, ref bool b) {
            if (m_OnAcceptClientDelegate != null) {
                m_OnAcceptClientDelegate(a, ref b);
            }
        }

        internal IvcproIpServerEvents_SinkHelper() {
            m_dwCookie = 0;
            m_OnDataAvailableDelegate = null;
            m_OnReceiveTextDelegate = null;
            m_OnClientConnectDelegate = null;
            m_OnClientDisconnectDelegate = null;
            m_OnAcceptClientDelegate = null;
        }
    }
}
