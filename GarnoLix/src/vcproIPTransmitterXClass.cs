/*
 * Wraps a licensed COM control that acts as both provider and consumer: it accepts data through
 * Write, hands it on through Read, and keeps a list of destinations. Calls go through the runtime
 * to the COM object, with arguments marshaled as BSTR, VARIANT or interface pointers. Destinations
 * are added by string with destAdd but removed or toggled by int index. destAdd returns nothing,
 * so the index of an added destination is not reported back to the caller.
 */
namespace GarnoLix
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// This class names the same base event interface as the equalizer, so only OnDataAvailable is
    /// exposed, unlike the receiver's text and RTP events.
    /// </summary>
    [Guid("F0951B51-52BE-4891-AFA2-31469D3EB770"), ComSourceInterfaces("VCProX.IvcproBaseEvents\0\0"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ComImport]
    public class vcproIPTransmitterXClass : IvcproIPTransmitterX, vcproIPTransmitterX, IvcproBaseEvents_Event, IvcproProvider, IvcproConsumer
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14f)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string asConsumer();
        [DispId(0x150), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void getStreamInfo(out int dynType, out int encoding, [MarshalAs(UnmanagedType.BStr)] out string media, out int pcm_sps, out int pcm_nch, out int pcm_bits);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x151)]
        public virtual extern void setFrameSize([In] int frameSize);
        [DispId(0x163), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void destAdd([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x164)]
        public virtual extern void destRemove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x165)]
        public virtual extern void destEnable([In] int Index, [In] bool doEnable);
        [DispId(0x166), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SendText([In, MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// The signature matches the receiver's getFormatSDP, but the DispId is 360, which on the
        /// receiver belongs to getStreamingStats. Late-bound callers must use the ID from the
        /// interface they actually hold.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(360)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string getFormatSDP([In] int Index, [In] int bitrate, [In, MarshalAs(UnmanagedType.BStr)] string ip, [In] int TTL, out int payload, out int sampleRate, out int numChannels);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInternalObject();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        /// <summary>
        /// These are explicit IvcproConsumer implementations. Calls through an IvcproConsumer
        /// reference come here, while the public GetInstanceId and GetInternalObject serve the
        /// other interfaces. This mirrors the equalizer, where the explicit pair sits on
        /// IvcproProvider instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IvcproConsumer.GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IvcproConsumer.GetInternalObject();
        /// <summary>
        /// Data is an [In]-only VARIANT passed by reference, so unlike Read, no change made on the
        /// COM side is copied back to the caller.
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
