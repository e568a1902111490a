/*
 * Declares the component's COM types for interop: two IUnknown interfaces that link providers and
 * consumers of a data chain, the equalizer's dual interface, dispatch source interfaces with their
 * handler delegates, .NET event interfaces that tie each source to its event provider, and coclass
 * interfaces that let new create the component. Nothing here has a body; calls go through the
 * runtime's COM marshalling, by vtable slot for IUnknown and dual interfaces and by DispId for the
 * source interfaces.
 */
namespace GarnoLix
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Data source side of a chain: consumers are added to it, and it reads data out to them.
    /// The interface is IUnknown-based, so members are called through the vtable in this order.
    /// </summary>
    [ComImport, Guid("C89418F3-AB7F-4297-9BAD-544A5B7ED0A7"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IvcproProvider
    {
        /// <summary>
        /// Moving a member shifts every later slot, so calls would reach the wrong native method;
        /// InternalCall leaves the body to the runtime.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetInternalObject();
        /// <summary>
        /// Data is In and Out, so a value the provider puts in the variant comes back to the
        /// caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        /// <summary>
        /// In the control stubs, VcproLink answers by calling Consumer.AddProvider, which calls
        /// AddConsumer back; the Contains check on each side ends that second round.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
    }

    /// <summary>
    /// Data sink side of a chain: providers are added to it, and they write data into it.
    /// </summary>
    [ComImport, Guid("49581F4B-0CB9-4466-8097-982D79DEFC56"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IvcproConsumer
    {
        /// <summary>
        /// Same first two slots as IvcproProvider; the interfaces differ from the third slot on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetInternalObject();
        /// <summary>
        /// Unlike Read's Data, this Data is marked In only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Write([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider, [In, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
    }

    /// <summary>
    /// Default interface of the equalizer: the members of vcproEqualizerXClass that carry DispIds,
    /// in the same order.
    /// </summary>
    [Guid("4A14713F-B616-4430-8ECE-CAB3FE11B97C"), ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvcproEqualizerX
    {
        /// <summary>
        /// With no InterfaceType given the interface is dual: early-bound calls use declaration
        /// order as vtable slots, late-bound ones the DispIds. The DispIds rise from 0xd3; 220 is
        /// 0xdc, so SetFrequency sits in order between 0xdb and 0xdd.
        /// </summary>
        [DispId(0xd3), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
        object GetData();
        [DispId(0xd4), MethodImpl(MethodImplOptions.InternalCall)]
        void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        [DispId(0xd8), MethodImpl(MethodImplOptions.InternalCall)]
        float GetGain([In] int Index);
        [DispId(0xd9), MethodImpl(MethodImplOptions.InternalCall)]
        void SetGain([In] int Index, [In] float Value);
        [DispId(0xdb), MethodImpl(MethodImplOptions.InternalCall)]
        float GetFrequency([In] int Index);
        [DispId(220), MethodImpl(MethodImplOptions.InternalCall)]
        void SetFrequency([In] int Index, [In] float Value);
        [DispId(0xdd), MethodImpl(MethodImplOptions.InternalCall)]
        void Flush();
        /// <summary>
        /// These three pass strings as BSTR rather than interface pointers.
        /// </summary>
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall)]
        void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14e), MethodImpl(MethodImplOptions.InternalCall)]
        void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string asConsumer();
    }

    /// <summary>
    /// Event source of the equalizer, the transmitter and the broadcast client and server.
    /// </summary>
    [ComImport, Guid("7467CE6B-9A07-4194-B944-5F305F34F1F5"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IvcproBaseEvents
    {
        /// <summary>
        /// A dispatch interface: the component calls Invoke with DispId 0xc9 and the sink's method
        /// is found by DispId, not by slot. DispIds are per interface, so 0xc9 here and on the
        /// conference server's OnReceiveText do not clash.
        /// </summary>
        [DispId(0xc9), MethodImpl(MethodImplOptions.InternalCall)]
        void OnDataAvailable();
    }

    [ComVisible(false)]
    public delegate void IvcproBaseEvents_OnDataAvailableEventHandler();

    [ComImport, Guid("4F723D4D-8A60-4873-90E7-E837BBE017E3"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IvcproConferenceServerEvents
    {
        [DispId(0xc9), MethodImpl(MethodImplOptions.InternalCall)]
        void OnReceiveText([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        [DispId(0xca), MethodImpl(MethodImplOptions.InternalCall)]
        void OnClientConnect([In] int ConnId);
        [DispId(0xcb), MethodImpl(MethodImplOptions.InternalCall)]
        void OnClientDisconnect([In] int ConnId);
        [DispId(0xcc), MethodImpl(MethodImplOptions.InternalCall)]
        void OnAcceptClient([In] int ConnId, [In, Out] ref bool Accept);
    }

    [ComVisible(false)]
    public delegate void IvcproConferenceServerEvents_OnAcceptClientEventHandler([In] int ConnId, [In, Out] ref bool Accept);

    [ComVisible(false)]
    public delegate void IvcproConferenceServerEvents_OnClientConnectEventHandler([In] int ConnId);

    [ComVisible(false)]
    public delegate void IvcproConferenceServerEvents_OnClientDisconnectEventHandler([In] int ConnId);

    [ComVisible(false)]
    public delegate void IvcproConferenceServerEvents_OnReceiveTextEventHandler([In] int ConnId, [In, MarshalAs(UnmanagedType.BStr)] string Text);

    /// <summary>
    /// The .NET events of each source interface; the runtime joins them to the component through
    /// the event provider named here.
    /// </summary>
    [ComEventInterface(typeof(IvcproBaseEvents), typeof(IvcproBaseEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface IvcproBaseEvents_Event
    {
        /// <summary>
        /// Adding a handler through a coclass interface makes the runtime create the provider named
        /// above with the component as container, and each += goes to that provider's add.
        /// </summary>
        event IvcproBaseEvents_OnDataAvailableEventHandler OnDataAvailable;
    }

    /// <summary>
    /// Event names keep the source's casing, so onText and onRTPPacket stay lower-case.
    /// </summary>
    [ComEventInterface(typeof(IvcproIPReceiverEvents), typeof(IvcproIPReceiverEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface IvcproIPReceiverEvents_Event
    {
        event IvcproIPReceiverEvents_onTextEventHandler onText;
        event IvcproIPReceiverEvents_onRTPPacketEventHandler onRTPPacket;
        event IvcproIPReceiverEvents_OnDataAvailableEventHandler OnDataAvailable;
    }

    [ComEventInterface(typeof(IvcproConferenceServerEvents), typeof(IvcproConferenceServerEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface IvcproConferenceServerEvents_Event
    {
        event IvcproConferenceServerEvents_OnReceiveTextEventHandler OnReceiveText;
        event IvcproConferenceServerEvents_OnClientConnectEventHandler OnClientConnect;
        event IvcproConferenceServerEvents_OnClientDisconnectEventHandler OnClientDisconnect;
        event IvcproConferenceServerEvents_OnAcceptClientEventHandler OnAcceptClient;
    }

    /// <summary>
    /// Four events, one provider: IvcproIpClientEvents_EventProvider keeps all their sinks in one
    /// list.
    /// </summary>
    [ComEventInterface(typeof(IvcproIpClientEvents), typeof(IvcproIpClientEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface IvcproIpClientEvents_Event
    {
        event IvcproIpClientEvents_OnDataAvailableEventHandler OnDataAvailable;
        event IvcproIpClientEvents_OnReceiveTextEventHandler OnReceiveText;
        event IvcproIpClientEvents_OnConnectEventHandler OnConnect;
        event IvcproIpClientEvents_OnDisconnectEventHandler OnDisconnect;
    }

    /// <summary>
    /// Coclass interfaces: the default interface plus the events, created through the class named
    /// in CoClass. Each shares its default interface's Guid.
    /// </summary>
    [ComImport, Guid("4A14713F-B616-4430-8ECE-CAB3FE11B97C"), CoClass(typeof(vcproEqualizerXClass))]
    public interface vcproEqualizerX : IvcproEqualizerX, IvcproBaseEvents_Event
    {
    }

    [ComImport, Guid("ABC55889-0F46-4D94-9E9D-FAFA36784FA5"), CoClass(typeof(vcproIPReceiverXClass))]
    public interface vcproIPReceiverX : IvcproIPReceiverX, IvcproIPReceiverEvents_Event
    {
    }

    /// <summary>
    /// Transmitter and both broadcast interfaces reuse IvcproBaseEvents_Event, so their handlers go
    /// through IvcproBaseEvents_EventProvider.
    /// </summary>
    [ComImport, Guid("BD102009-C616-48E4-A216-7674B85EA186"), CoClass(typeof(vcproIPTransmitterXClass))]
    public interface vcproIPTransmitterX : IvcproIPTransmitterX, IvcproBaseEvents_Event
    {
    }

    [ComImport, Guid("85D31F21-26A0-4483-BACA-D48340FD68AB"), CoClass(typeof(vcproIpBroadcastClientXClass))]
    public interface vcproIpBroadcastClientX : IvcproIpBroadcastClientX, IvcproBaseEvents_Event
    {
    }

    [ComImport, Guid("5197CF1C-D09D-42E6-9CF7-582A05ED9F65"), CoClass(typeof(vcproIpBroadcastServerXClass))]
    public interface vcproIpBroadcastServerX : IvcproIpBroadcastServerX, IvcproBaseEvents_Event
    {
    }

    /// <summary>
    /// CoClass on a ComImport interface makes new vcproIpClientX() create vcproIpClientXClass and
    /// return this interface.
    /// </summary>
    [ComImport, Guid("A4F7EA27-6520-4933-A035-167675AD0890"), CoClass(typeof(vcproIpClientXClass))]
    public interface vcproIpClientX : IvcproIpClientX, IvcproIpClientEvents_Event
    {
    }

    /// <summary>
    /// Parameter kinds for GetClientParam and the media gate's internal parts; no value is named
    /// by any caller.
    /// </summary>
    public enum vcClientParam
    {
    }

    /// <summary>
    /// With no members, its only values are the default 0 and ints cast to it.
    /// </summary>
    public enum vcMediaGateInternal
    {
    }
}
