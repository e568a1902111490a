/*
 * Imports a licensed COM control that only provides data. It offers GetData, Read and consumer
 * registration, but none of the Write or provider methods. Each call is runtime-implemented and
 * forwarded to the COM object.
 */
namespace GarnoLix
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), Guid("4EECCBA3-27F2-4EA3-8EF7-14B42F470806"), ComImport, ComSourceInterfaces("VCProX.IvcproBaseEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class vcproIpBroadcastClientXClass : IvcproIpBroadcastClientX, vcproIpBroadcastClientX, IvcproBaseEvents_Event, IvcproProvider
    {
        /// <summary>
        /// The result is a VARIANT converted to object, so the caller must cast it. DispId 0xce
        /// here is not the equalizer's 0xd3 for the same method, so dispatch IDs cannot be reused
        /// across these classes.
        /// </summary>
        [DispId(0xce), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetData();
        /// <summary>
        /// addConsumer2 and removeConsumer2 identify the consumer by a BSTR string, while
        /// AddConsumer and RemoveConsumer take an IvcproConsumer interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14d)]
        public virtual extern void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14e)]
        public virtual extern void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [return: MarshalAs(UnmanagedType.BStr)][DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string asConsumer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInternalObject();
        /// <summary>
        /// Consumer is passed as a COM interface pointer and Data as an in-out VARIANT, so the
        /// value held in Data after the call is the one the COM side left there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproBaseEvents_OnDataAvailableEventHandler OnDataAvailable;
    }
}
