/*
 * Exposes a licensed COM control as a provider that hands data to consumers through Read and
 * raises text, RTP packet and data-available events. Each method is runtime-implemented, so calls
 * and their out parameters are marshaled to and from the COM object with no managed logic in
 * between.
 */
namespace GarnoLix
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The event source here differs from the base one the other classes name, which is why this
    /// class adds onText and onRTPPacket beside OnDataAvailable.
    /// </summary>
    [ComImport, ComSourceInterfaces("VCProX.IvcproIPReceiverEvents\0\0"), Guid("278A4490-CB3F-4CC1-B0BB-19A80BD6AEF7"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class vcproIPReceiverXClass : IvcproIPReceiverX, vcproIPReceiverX, IvcproIPReceiverEvents_Event, IvcproProvider
    {
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void addConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14e)]
        public virtual extern void removeConsumer2([In, MarshalAs(UnmanagedType.BStr)] string Value);
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string asConsumer();
        /// <summary>
        /// Every result comes back through an out parameter, so the caller does not initialize any
        /// of them, and media is converted from a BSTR to a managed string.
        /// </summary>
        [DispId(0x150), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void getStreamInfo(out int dynType, out int encoding, [MarshalAs(UnmanagedType.BStr)] out string media, out int pcm_sps, out int pcm_nch, out int pcm_bits);
        /// <summary>
        /// Returns a BSTR and also fills payload, sampleRate and numChannels. DispId 0x167 differs
        /// from the 360 the transmitter uses for the same-named method, so the two declarations are
        /// not interchangeable.
        /// </summary>
        [DispId(0x167), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string getFormatSDP([In] int Index, [In] int bitrate, [In, MarshalAs(UnmanagedType.BStr)] string ip, [In] int TTL, out int payload, out int sampleRate, out int numChannels);
        /// <summary>
        /// Statistics are looked up by the SSRC the caller passes and come back as four out ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(360)]
        public virtual extern void getStreamingStats([In] int SSRC, out int received, out int percentLost, out int jitter, out int rtt);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInstanceId();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetInternalObject();
        /// <summary>
        /// Data is marshaled as a VARIANT in both directions, so the COM side can replace the value
        /// the caller passed, and the caller sees the new value after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Data);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveConsumer([In, MarshalAs(UnmanagedType.Interface)] IvcproConsumer Consumer);
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIPReceiverEvents_onTextEventHandler onText;
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIPReceiverEvents_onRTPPacketEventHandler onRTPPacket;
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern event IvcproIPReceiverEvents_OnDataAvailableEventHandler OnDataAvailable;
    }
}
