/*
 * Declares managed views of a COM component: dual interfaces that .NET code calls (receiver,
 * transmitter, broadcast client and server, IP client and server, media gate) and dispatch-only
 * event interfaces that the component calls back through. Every interface is ComImport, so none of
 * them has a managed body. The runtime builds each call from the Guid, the declared member order
 * and the DispIds. The MarshalAs attributes turn BSTRs into strings and VARIANTs into objects, and
 * they copy out parameters back to the caller. Each event method has a ComVisible(false) delegate
 * whose parameter list copies the event's own, so managed handlers can take what the component
 * raises.
 */
namespace GarnoLix
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch-only event source: the component raises
    /// these by DispId, so each method's DispId must stay as declared or the event reaches no
    /// handler.
    /// </summary>
    [ComImport, Guid("1A2B2DB5-6350-46FC-8264-9F40B0708E60"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IvcproIPReceiverEvents
    {
        [DispId(0xc9), MethodImpl(MethodImplOptions.InternalCall)]
        void onText([In, MarshalAs(UnmanagedType.BStr)] string Text);
        /// <summary>
        /// Data is marshalled as a VARIANT (UnmanagedType.Struct), so the handler receives an
        /// object whose runtime type is whatever the component stored in that VARIANT; Len arrives
        /// as a separate int.
        /// </summary>
        [DispId(0xca), MethodImpl(MethodImplOptions.InternalCall)]
        void onRTPPacket([In] int Len, [In, MarshalAs(UnmanagedType.Struct)] object Data);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0xcb)]
        void OnDataAvailable();
    }

    /// <summary>
    /// The delegates below have no COM identity of their own; each must keep exactly the parameter
    /// list of its event method, or a handler built from it no longer matches what the component
    /// passes.
    /// </summary>
    [ComVisible(false)]
    public delegate void IvcproIPReceiverEvents_OnDataAvailableEventHandler();

    /// <summary>
    /// Keeps MarshalAs(Struct) on Data so the delegate describes the same VARIANT-to-object
    /// conversion as onRTPPacket above.
    /// </summary>
    [ComVisible(false)]
    public delegate void IvcproIPReceiverEvents_onRTPPacketEventHandler([In] int Len, [In, MarshalAs(UnmanagedType.Struct)] object Data);

    [ComVisible(false)]
    public delegate void IvcproIPReceiverEvents_onTextEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Text);

    /// <summary>
    /// With no InterfaceType attribute, the runtime treats this ComImport interface as dual, so
    /// early-bound calls use vtable slots that follow IDispatch in declaration order: moving or
    /// inserting a member shifts every later slot, while DispIds only steer late-bound callers.
    /// </summary>
    [Guid("ABC55889-0F46-4D94-9E9D-FAFA36784FA5"), ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvcproIPReceiverX
    {
        /// <summary>
        /// DispIds 0x14d to 0x14f recur in several interfaces here; a DispId is scoped to its own
        /// interface, so the reuse causes no clash.
        /// </summary>
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall)]
        void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14e), MethodImpl(MethodImplOptions.InternalCall)]
        void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
        /// <summary>
        /// All six results come back through out parameters, which the component writes; media
        /// arrives as a BSTR and is converted to a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x150)]
        void getStreamInfo(out int dynType, out int encoding, [MarshalAs(UnmanagedType.BStr)] out string media, out int pcm_sps, out int pcm_nch, out int pcm_bits);
        /// <summary>
        /// Returns a BSTR string and also fills payload, sampleRate and numChannels through out
        /// parameters; the four inputs are passed by value.
        /// </summary>
        [DispId(0x167), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string getFormatSDP([In] int Index, [In] int bitrate, [In, MarshalAs(UnmanagedType.BStr)] string ip, [In] int TTL, out int payload, out int sampleRate, out int numChannels);
        /// <summary>
        /// 360 is decimal, equal to 0x168, one above getFormatSDP's 0x167 in this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(360)]
        void getStreamingStats([In] int SSRC, out int received, out int percentLost, out int jitter, out int rtt);
    }

    /// <summary>
    /// Dual like the receiver, but it declares asConsumer first, so its vtable layout differs;
    /// slots cannot be shared between the two interfaces even where names match.
    /// </summary>
    [Guid("BD102009-C616-48E4-A216-7674B85EA186"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), ComImport]
    public interface IvcproIPTransmitterX
    {
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
        [DispId(0x150), MethodImpl(MethodImplOptions.InternalCall)]
        void getStreamInfo(out int dynType, out int encoding, [MarshalAs(UnmanagedType.BStr)] out string media, out int pcm_sps, out int pcm_nch, out int pcm_bits);
        [DispId(0x151), MethodImpl(MethodImplOptions.InternalCall)]
        void setFrameSize([In] int frameSize);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x163)]
        void destAdd([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x164)]
        void destRemove([In] int Index);
        /// <summary>
        /// Under COM interop's default bool marshalling, doEnable travels as a VARIANT_BOOL, so
        /// true is sent as -1 and false as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x165)]
        void destEnable([In] int Index, [In] bool doEnable);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x166)]
        void SendText([In, MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// Here getFormatSDP is DispId 360 (0x168), not the receiver's 0x167, so a late-bound
        /// caller must use the number belonging to the interface it holds.
        /// </summary>
        [DispId(360), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string getFormatSDP([In] int Index, [In] int bitrate, [In, MarshalAs(UnmanagedType.BStr)] string ip, [In] int TTL, out int payload, out int sampleRate, out int numChannels);
    }

    [Guid("85D31F21-26A0-4483-BACA-D48340FD68AB"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), ComImport]
    public interface IvcproIpBroadcastClientX
    {
        /// <summary>
        /// Returns a VARIANT as an object; 0xce is also the DispId of SetData in
        /// IvcproIpBroadcastServerX.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xce)][return: MarshalAs(UnmanagedType.Struct)]
        object GetData();
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall)]
        void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x14e)]
        void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
    }

    [Guid("5197CF1C-D09D-42E6-9CF7-582A05ED9F65"), ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvcproIpBroadcastServerX
    {
        /// <summary>
        /// The VARIANT is passed by reference, but with only [In] the marshaller copies the value
        /// to the component and does not copy changes back into Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xce)]
        void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x14d)]
        void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14e), MethodImpl(MethodImplOptions.InternalCall)]
        void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
    }

    /// <summary>
    /// Another IDispatch-only sink: the component invokes these by DispIds 0xc9 to 0xcc, so
    /// declaration order does not matter, but each number does.
    /// </summary>
    [Guid("A34F8190-C6E3-4017-A094-AF7ABDB00A71"), TypeLibType(TypeLibTypeFlags.FDispatchable), ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IvcproIpClientEvents
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xc9)]
        void OnDataAvailable();
        /// <summary>
        /// ConnId arrives with each text, which lets a handler tell the messages of different
        /// connections apart.
        /// </summary>
        [DispId(0xca), MethodImpl(MethodImplOptions.InternalCall)]
        void OnReceiveText([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        [DispId(0xcb), MethodImpl(MethodImplOptions.InternalCall)]
        void OnConnect();
        [DispId(0xcc), MethodImpl(MethodImplOptions.InternalCall)]
        void OnDisconnect();
    }

    /// <summary>
    /// Like every delegate here, it only mirrors its event method's signature, here OnConnect,
    /// which takes no arguments.
    /// </summary>
    [ComVisible(false)]
    public delegate void IvcproIpClientEvents_OnConnectEventHandler();

    [ComVisible(false)]
    public delegate void IvcproIpClientEvents_OnDataAvailableEventHandler();

    [ComVisible(false)]
    public delegate void IvcproIpClientEvents_OnDisconnectEventHandler();

    /// <summary>
    /// Repeats the BStr marshalling on Text so the delegate's signature matches OnReceiveText
    /// exactly.
    /// </summary>
    [ComVisible(false)]
    public delegate void IvcproIpClientEvents_OnReceiveTextEventHandler([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);

    /// <summary>
    /// GetData is DispId 0xd1 and SetData is 210, which is 0xd2, so the pair holds adjacent numbers
    /// written in different bases.
    /// </summary>
    [ComImport, Guid("A4F7EA27-6520-4933-A035-167675AD0890"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvcproIpClientX
    {
        [DispId(0xd1), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
        object GetData();
        [DispId(210), MethodImpl(MethodImplOptions.InternalCall)]
        void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        /// <summary>
        /// Takes only the text, whereas IvcproIpServerX.SendText also takes a ConnId.
        /// </summary>
        [DispId(0xd6), MethodImpl(MethodImplOptions.InternalCall)]
        void SendText([In, MarshalAs(UnmanagedType.BStr)] string Text);
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall)]
        void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14e), MethodImpl(MethodImplOptions.InternalCall)]
        void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x14f)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
    }

    [TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("A23175FC-C3E8-4AA3-B1F3-4028ECC8164E"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), ComImport]
    public interface IvcproIpServerEvents
    {
        [DispId(0xc9), MethodImpl(MethodImplOptions.InternalCall)]
        void OnDataAvailable();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xca)]
        void OnReceiveText([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcb)]
        void OnClientConnect([In] int ConnId);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcc)]
        void OnClientDisconnect([In] int ConnId);
        /// <summary>
        /// Accept is [In, Out], so the value a handler leaves in it is copied back to the component
        /// when the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcd)]
        void OnAcceptClient([In] int ConnId, [Out, In] ref bool Accept);
    }

    /// <summary>
    /// Accept is a ref parameter here as well, so what a handler assigns to it is the value that
    /// flows back through OnAcceptClient.
    /// </summary>
    [ComVisible(false)]
    public delegate void IvcproIpServerEvents_OnAcceptClientEventHandler([In] int ConnId, [In, Out] ref bool Accept);

    [ComVisible(false)]
    public delegate void IvcproIpServerEvents_OnClientConnectEventHandler([In] int ConnId);

    [ComVisible(false)]
    public delegate void IvcproIpServerEvents_OnClientDisconnectEventHandler([In] int ConnId);

    [ComVisible(false)]
    public delegate void IvcproIpServerEvents_OnDataAvailableEventHandler();

    [ComVisible(false)]
    public delegate void IvcproIpServerEvents_OnReceiveTextEventHandler([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);

    [ComImport, Guid("1980463B-94B4-4805-BBA7-8ECEA83A7DB1"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvcproIpServerX
    {
        [DispId(0xd1), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
        object GetData();
        [DispId(210), MethodImpl(MethodImplOptions.InternalCall)]
        void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        /// <summary>
        /// DispId 0xd7 follows the 0xd1 and 0xd2 of GetData and SetData; the numbers between them
        /// have no member in this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xd7)]
        void SendText([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        /// <summary>
        /// ClientIndex, the returned int and the ConnId parameters are all plain ints, so the
        /// compiler does not stop one being passed where another is expected.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xd8)]
        int GetClientConnId([In] int ClientIndex);
        /// <summary>
        /// vcClientParam is passed as its underlying integer value, and the result comes back as a
        /// BSTR converted to a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xd9)][return: MarshalAs(UnmanagedType.BStr)]
        string GetClientParam([In] int ConnId, [In] vcClientParam ParamType);
        /// <summary>
        /// 220 is decimal, equal to 0xdc.
        /// </summary>
        [DispId(220), MethodImpl(MethodImplOptions.InternalCall)]
        void DisconnectClient([In] int ConnId);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x14d)]
        void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14e), MethodImpl(MethodImplOptions.InternalCall)]
        void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
    }

    /// <summary>
    /// Its DispIds start at 0xc9 with OnReceiveText, so the same event names carry different
    /// numbers here than in IvcproIpServerEvents, where OnReceiveText is 0xca; each sink must keep
    /// its own numbering.
    /// </summary>
    [ComImport, Guid("FCBBA6D7-7B68-431E-B0CE-BA5BFFD54B4C"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IvcproMediaGateEvents
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xc9)]
        void OnReceiveText([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        [DispId(0xca), MethodImpl(MethodImplOptions.InternalCall)]
        void OnClientConnect([In] int ConnId);
        [DispId(0xcb), MethodImpl(MethodImplOptions.InternalCall)]
        void OnClientDisconnect([In] int ConnId);
        /// <summary>
        /// 0xcc here, against 0xcd for OnAcceptClient in IvcproIpServerEvents; Accept is again
        /// copied back to the component after the call.
        /// </summary>
        [DispId(0xcc), MethodImpl(MethodImplOptions.InternalCall)]
        void OnAcceptClient([In] int ConnId, [In, Out] ref bool Accept);
    }

    [ComVisible(false)]
    public delegate void IvcproMediaGateEvents_OnAcceptClientEventHandler([In] int ConnId, [In, Out] ref bool Accept);

    [ComVisible(false)]
    public delegate void IvcproMediaGateEvents_OnClientConnectEventHandler([In] int ConnId);

    [ComVisible(false)]
    public delegate void IvcproMediaGateEvents_OnClientDisconnectEventHandler([In] int ConnId);

    [ComVisible(false)]
    public delegate void IvcproMediaGateEvents_OnReceiveTextEventHandler([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);

    [ComImport, Guid("9FABB08C-2487-4BD7-95FB-CE23552F3222"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvcproMediaGateX
    {
        [DispId(0xd1), MethodImpl(MethodImplOptions.InternalCall)]
        void Connect([In, MarshalAs(UnmanagedType.BStr)] string Host);
        [DispId(210), MethodImpl(MethodImplOptions.InternalCall)]
        void Disconnect();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xd3)]
        void SendText([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        /// <summary>
        /// 220 equals 0xdc; gaps between DispIds do not matter for dispatch, and vtable slots
        /// follow declaration order, not DispId values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(220)]
        int GetVolume([In] bool VolumeIn, [In] int Channel);
        /// <summary>
        /// GetInternalActive and SetInternalActive take the same vcMediaGateInternal argument,
        /// passed as its underlying integer; the bool travels as a VARIANT_BOOL.
        /// </summary>
        [DispId(0xe0), MethodImpl(MethodImplOptions.InternalCall)]
        bool GetInternalActive([In] vcMediaGateInternal Internal);
        [DispId(0xe1), MethodImpl(MethodImplOptions.InternalCall)]
        void SetInternalActive([In] vcMediaGateInternal Internal, [In] bool Active);
        [DispId(0xe4), MethodImpl(MethodImplOptions.InternalCall)]
        void DisconnectClient([In] int ConnId);
        /// <summary>
        /// Returns a bool, while FormatChooseStr at 0xec takes the same arguments and returns a
        /// string instead.
        /// </summary>
        [DispId(0xe5), MethodImpl(MethodImplOptions.InternalCall)]
        bool FormatChoose([In, MarshalAs(UnmanagedType.BStr)] string Title, [In] int Handle);
        /// <summary>
        /// 230 is decimal, equal to 0xe6, directly after FormatChoose's 0xe5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(230)]
        int GetClientConnId([In] int ClientIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xe7)][return: MarshalAs(UnmanagedType.BStr)]
        string GetClientParam([In] int ConnId, [In] vcClientParam ParamType);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xec)][return: MarshalAs(UnmanagedType.BStr)]
        string FormatChooseStr([In, MarshalAs(UnmanagedType.BStr)] string Title, [In] int Handle);
        /// <summary>
        /// Takes a format as a string and returns a bool, marshalled as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xed)]
        bool FormatSetStr([In, MarshalAs(UnmanagedType.BStr)] string Format);
        /// <summary>
        /// Declared last, so it occupies the final vtable slot of IvcproMediaGateX; any member
        /// added before it would move its slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xf3)]
        void SetDeviceID([In] bool IsOut, [In] int DeviceId);
    }
}
