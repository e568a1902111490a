/*
 * Declares a managed import of a licensed COM control that takes data from providers through Write
 * and hands it to consumers through Read, with gain and frequency values addressed by an int
 * index. Every member is extern and runtime-implemented, so the CLR forwards each call to the COM
 * object and marshals the arguments. No logic runs on the managed side, so range checks and
 * ordering rules belong to the COM object.
 */
namespace GarnoLix
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Creating this class with new asks COM for the object whose CLSID is this Guid, and FLicensed
    /// marks the coclass as licensed. The ComSourceInterfaces string is a null-separated list ended
    /// by a double null, as that attribute's string form requires. ClassInterfaceType.None means no
    /// class interface is generated, so callers work through the implemented interfaces.
    /// </summary>
    [ComImport, Guid("EE356AF0-6920-4A6D-B11F-08A82EFBFD54"), ComSourceInterfaces("VCProX.IvcproBaseEvents\0\0"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class vcproEqualizerXClass : IvcproEqualizerX, vcproEqualizerX, IvcproBaseEvents_Event, IvcproConsumer, IvcproProvider
    {
        [DispId(0xd3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetData();
        /// <summary>
        /// Value is passed by reference as a VARIANT but marked only [In], so the marshaler does
        /// not copy changes made by the callee back to the caller.
        /// </summary>
        [DispId(0xd4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetData([In, MarshalAs(UnmanagedType.Struct)] ref object Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xd8)]
        public virtual extern float GetGain([In] int Index);
        [DispId(0xd9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetGain([In] int Index, [In] float Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xdb)]
        public virtual extern float GetFrequency([In] int Index);
        /// <summary>
        /// DispId 220 is 0xdc, which fills the gap between GetFrequency at 0xdb and Flush at 0xdd.
        /// </summary>
        [DispId(220), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetFrequency([In] int Index, [In] float Value);
        [DispId(0xdd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Flush();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14d)]
        public virtual extern void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14e)]
        public virtual extern void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string asConsumer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInternalObject();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Write([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider, [In, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveProvider([In, MarshalAs(UnmanagedType.Interface)] IvcproProvider Provider);
        /// <summary>
        /// This is the explicit implementation for IvcproProvider. Calls made through an
        /// IvcproProvider reference land here, while the public GetInstanceId above serves the
        /// other implemented interfaces with the same signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IvcproProvider.GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IvcproProvider.GetInternalObject();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        /// <summary>
        /// The add and remove accessors are runtime-implemented, so subscribing connects the
        /// handler to the COM event source named in ComSourceInterfaces instead of storing it in a
        /// managed delegate field.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproBaseEvents_OnDataAvailableEventHandler OnDataAvailable;
    }
}
