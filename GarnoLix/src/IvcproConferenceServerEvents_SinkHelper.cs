/*
 * Implements the IvcproConferenceServerEvents callback interface for the COM source and forwards
 * each of its four callbacks to the matching delegate field, skipping any field that is null. The
 * provider fills in one delegate per instance, for the event whose add created it, and stores the
 * cookie from Advise.
 */
namespace GarnoLix {
    using System.Runtime.InteropServices;

    /// <summary>
    /// FHidden hides the class in type libraries, and ClassInterfaceType.None exposes only the
    /// implemented interface to COM.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class IvcproConferenceServerEvents_SinkHelper : GarnoLix.IvcproConferenceServerEvents {
        public IvcproConferenceServerEvents_OnReceiveTextEventHandler m_OnReceiveTextDelegate;
        public IvcproConferenceServerEvents_OnClientConnectEventHandler m_OnClientConnectDelegate;
        public IvcproConferenceServerEvents_OnClientDisconnectEventHandler m_OnClientDisconnectDelegate;
        public IvcproConferenceServerEvents_OnAcceptClientEventHandler m_OnAcceptClientDelegate;
        public int m_dwCookie;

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
        /// b is passed by ref, so an assignment made by the handler reaches the caller; with no
        /// handler, b comes back as the caller sent it.
        /// </summary>
        public void OnAcceptClient(int a, ref bool b) {
            if (m_OnAcceptClientDelegate != null) {
                m_OnAcceptClientDelegate(a, ref b);
            }
        }

        internal IvcproConferenceServerEvents_SinkHelper() {
            m_dwCookie = 0;
            m_OnReceiveTextDelegate = null;
            m_OnClientConnectDelegate = null;
            m_OnClientDisconnectDelegate = null;
            m_OnAcceptClientDelegate = null;
        }
    }
}
