/*
 * Imports a licensed COM control that only consumes data. It takes values through SetData and
 * Write and registers providers, with no Read or GetData. Every call is runtime-implemented and
 * forwarded to the COM object.
 */
namespace GarnoLix
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("A46A6925-C693-47E0-BA6C-1FDDB4AC8656"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("VCProX.IvcproBaseEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class vcproIpBroadcastServerXClass : IvcproIpBroadcastServerX, vcproIpBroadcastServerX, IvcproBaseEvents_Event, IvcproConsumer
    {
        /// <summary>
        /// Value is an [In]-only VARIANT passed by reference, so the caller's variable is not
        /// updated after the call. DispId 0xce is the same number the client class uses for
        /// GetData.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xce)]
        public virtual extern void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        /// <summary>
        /// This class implements IvcproConsumer and no provider interface, yet it still declares
        /// the string-based consumer registration pair, with the same DispIds 0x14d and 0x14e as
        /// the other classes.
        /// </summary>
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14f)]
        public virtual extern string asConsumer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInternalObject();
        /// <summary>
        /// Write pairs the data with the IvcproProvider it comes from, and AddProvider and
        /// RemoveProvider take that same interface type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Write([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider, [In, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproBaseEvents_OnDataAvailableEventHandler OnDataAvailable;
    }
}
