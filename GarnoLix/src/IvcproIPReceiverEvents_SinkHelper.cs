/*
 * Acts as the COM sink for IvcproIPReceiverEvents. It relays onText, onRTPPacket and
 * OnDataAvailable to whichever delegate fields are set and ignores callbacks whose field is null;
 * the provider fills in one field and the cookie after Advise.
 */
namespace GarnoLix {
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class IvcproIPReceiverEvents_SinkHelper : GarnoLix.IvcproIPReceiverEvents {
        public IvcproIPReceiverEvents_onTextEventHandler m_onTextDelegate;
        public IvcproIPReceiverEvents_onRTPPacketEventHandler m_onRTPPacketDelegate;
        public IvcproIPReceiverEvents_OnDataAvailableEventHandler m_OnDataAvailableDelegate;
        public int m_dwCookie;

        public void onText(string a) {
            if (m_onTextDelegate != null) {
                m_onTextDelegate(a);
            }
        }

        public void onRTPPacket(int a, object b) {
            if (m_onRTPPacketDelegate != null) {
                m_onRTPPacketDelegate(a, b);
            }
        }

        public void OnDataAvailable() {
            if (m_OnDataAvailableDelegate != null) {
                m_OnDataAvailableDelegate();
            }
        }

        /// <summary>
        /// Starts with cookie 0 and no delegates, so any callback that arrives before a field is
        /// filled in is dropped.
        /// </summary>
        internal IvcproIPReceiverEvents_SinkHelper() {
            m_dwCookie = 0;
            m_onTextDelegate = null;
            m_onRTPPacketDelegate = null;
            m_OnDataAvailableDelegate = null;
        }
    }
}
