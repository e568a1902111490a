/*
 * Wraps a native COM object that both accepts data from providers and hands data to consumers.
 * Data comes in through Write or SetData and goes out through Read or GetData. Every member is
 * extern and carried out natively, so validation, ordering and threading are decided outside this
 * class. Links to other objects are made by passing them as interfaces to the add and remove
 * methods, or as strings to addConsumer2 and removeConsumer2.
 */
namespace GarnoLix
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// This class both consumes and provides, and sources IvcproIpClientEvents. It adds text
    /// sending plus direct data get and set.
    /// </summary>
    [ComImport, Guid("C684787E-EF9C-461C-B77F-81EE6D52E318"), ComSourceInterfaces("VCProX.IvcproIpClientEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
    public class vcproIpClientXClass : IvcproIpClientX, vcproIpClientX, IvcproIpClientEvents_Event, IvcproConsumer, IvcproProvider
    {
        /// <summary>
        /// GetData is at 0xd1 and SetData at 210, which is 0xd2. They are adjacent ids.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xd1)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetData();
        /// <summary>
        /// Value is passed by ref but marked In only, so the marshaller does not copy any native
        /// change back into the caller's variable, unlike the In/Out Data of Read.
        /// </summary>
        [DispId(210), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        /// <summary>
        /// The text is sent as a BSTR. Its behaviour on null or empty text is up to native code.
        /// </summary>
        [DispId(0xd6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SendText([In, MarshalAs(UnmanagedType.BStr)] string Text);
        /// <summary>
        /// Value goes over as a BSTR, and a null string arrives on the native side as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14d)]
        public virtual extern void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14e)]
        public virtual extern void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// The native BSTR result is converted to a managed string and then freed by the
        /// marshaller.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14f)]
        public virtual extern string asConsumer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInternalObject();
        /// <summary>
        /// Provider is marshalled as a COM interface pointer, so any of these provider classes can
        /// be passed, including another instance of this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Write([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider, [In, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        /// <summary>
        /// RemoveProvider takes the same interface type as AddProvider, so the reference given to
        /// one can be handed to the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        /// <summary>
        /// This is an explicit provider implementation. Calls through an IvcproProvider reference
        /// land here, while the public members serve IvcproConsumer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IvcproProvider.GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IvcproProvider.GetInternalObject();
        /// <summary>
        /// Data is In/Out, so native code may replace the caller's VARIANT contents.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        /// <summary>
        /// Any IvcproConsumer can be attached, such as the broadcast server, the equalizer or the
        /// transmitter, but not the provider-only receiver or broadcast client.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        /// <summary>
        /// These delegate types come from IvcproIpClientEvents, not IvcproBaseEvents, so a handler
        /// typed for the base OnDataAvailable cannot be attached here as it stands.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIpClientEvents_OnDataAvailableEventHandler OnDataAvailable;
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIpClientEvents_OnReceiveTextEventHandler OnReceiveText;
        /// <summary>
        /// The add and remove accessors are extern, so subscribing goes through the COM connection
        /// point of the source interface named in ComSourceInterfaces. The native object decides
        /// when OnConnect and OnDisconnect fire.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIpClientEvents_OnConnectEventHandler OnConnect;
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIpClientEvents_OnDisconnectEventHandler OnDisconnect;
    }
}
