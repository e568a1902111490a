// Stand-in for the VCProX ActiveX audio controls (the AxVCProX wrappers of the VCProX component, which
// cannot be had here): plain WinForms controls with the members that the control centre calls.
// GetOcx() gives each control's link of the audio chain, a GarnoLix IvcproProvider and IvcproConsumer,
// so provider.AddConsumer(consumer) really joins the chain, and what is written into a link goes on to
// its consumers. The IP client connects over TCP to Host:Port when made Active, counts the bytes it
// receives and passes them down the chain; what the chain writes into it is sent to the peer.
// The sound devices are plain stand-ins: the input device captures nothing, the output device plays
// nothing; GetDeviceName names the machine's capture devices (ALSA's /proc/asound/pcm).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Net.Sockets;
using System.Threading;
using System.Windows.Forms;
using GarnoLix;

namespace AxVCProX
{
    /// <summary>A link of the audio chain: what its providers write into it, it writes on to its consumers.</summary>
    public class VcproLink : IvcproProvider, IvcproConsumer
    {
        static int lastId;
        readonly int id = Interlocked.Increment(ref lastId);
        readonly List<IvcproConsumer> consumers = new List<IvcproConsumer>();
        readonly List<IvcproProvider> providers = new List<IvcproProvider>();
        internal Action<object> Sink;

        public int GetInstanceId() { return id; }
        public int GetInternalObject() { return id; }

        public void Read(IvcproConsumer Consumer, ref object Data) { Data = null; }

        public void AddConsumer(IvcproConsumer Consumer)
        {
            lock (consumers) { if (consumers.Contains(Consumer)) return; consumers.Add(Consumer); }
            Consumer.AddProvider(this);
        }

        public void RemoveConsumer(IvcproConsumer Consumer)
        {
            lock (consumers) { if (!consumers.Remove(Consumer)) return; }
            Consumer.RemoveProvider(this);
        }

        public void Write(IvcproProvider Provider, ref object Data)
        {
            if (Sink != null) Sink(Data); else Pass(Data);
        }

        public void AddProvider(IvcproProvider Provider)
        {
            lock (providers) { if (providers.Contains(Provider)) return; providers.Add(Provider); }
            Provider.AddConsumer(this);
        }

        public void RemoveProvider(IvcproProvider Provider)
        {
            lock (providers) { if (!providers.Remove(Provider)) return; }
            Provider.RemoveConsumer(this);
        }

        /// <summary>Writes Data to every consumer of this link.</summary>
        internal void Pass(object Data)
        {
            IvcproConsumer[] all;
            lock (consumers) all = consumers.ToArray();
            foreach (var c in all) c.Write(this, ref Data);
        }
    }

    /// <summary>What the four controls share: the designer's ISupportInitialize and OcxState, Active, GetOcx, Flush.</summary>
    public abstract class AxvcproControl : Control, ISupportInitialize
    {
        protected readonly VcproLink Link = new VcproLink();
        bool active;

        public AxHost.State OcxState { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        public object GetOcx() { return Link; }

        public virtual bool Active
        {
            get { return active; }
            set { active = value; }
        }

        public virtual void Flush() { }
    }

    /// <summary>A codec link: passes the stream through unchanged.</summary>
    public class AxvcproWaveCodecDeviceX : AxvcproControl { }

    /// <summary>A sound device: its device number and its channel volumes (0..100; channel -1 = all).</summary>
    public abstract class AxvcproWaveDeviceX : AxvcproControl
    {
        readonly Dictionary<int, int> volumes = new Dictionary<int, int>();

        public int DeviceId { get; set; }

        public void SetVolume(int Channel, int Level)
        {
            Level = Math.Max(0, Math.Min(100, Level));
            if (Channel == -1) { foreach (var k in new List<int>(volumes.Keys)) volumes[k] = Level; volumes[-1] = Level; }
            else volumes[Channel] = Level;
        }
    }

    /// <summary>The input device: captures nothing; names the machine's capture devices.</summary>
    public class AxvcproWaveInDeviceX : AxvcproWaveDeviceX
    {
        public int PcmSamplesPerSec { get; set; }

        /// <summary>Name of capture device Index ("" when there is none), cut to 31 characters as the
        /// Windows device name is.</summary>
        public string GetDeviceName(int Index)
        {
            var names = new List<string>();
            try
            {
                foreach (var line in File.ReadAllLines("/proc/asound/pcm"))
                {
                    // "00-00: ALC892 Analog : ALC892 Analog : playback 1 : capture 1"
                    var f = line.Split(new[] { " : " }, StringSplitOptions.None);
                    if (Array.Exists(f, s => s.Trim().StartsWith("capture")))
                        names.Add(f.Length > 1 ? f[1].Trim() : f[0].Trim());
                }
            }
            catch (IOException) { }
            catch (UnauthorizedAccessException) { }
            if (Index < 0 || Index >= names.Count) return "";
            var n = names[Index];
            return n.Length > 31 ? n.Substring(0, 31) : n;
        }
    }

    /// <summary>The output device: plays nothing.</summary>
    public class AxvcproWaveOutDeviceX : AxvcproWaveDeviceX
    {
        public AxvcproWaveOutDeviceX() { Link.Sink = d => { }; }
    }

    /// <summary>The IP client: Active = True connects by TCP to Host:Port; bytes received are counted and
    /// written down the chain, and what the chain writes in is sent to the peer.</summary>
    public class AxvcproIpClientX : AxvcproControl
    {
        TcpClient client;
        long bytesReceived;

        public string Host { get; set; }
        public int Port { get; set; }
        public int Proto { get; set; }
        public int BytesReceived { get { return (int)Interlocked.Read(ref bytesReceived); } }

        public AxvcproIpClientX()
        {
            Link.Sink = d =>
            {
                var c = client; var b = d as byte[];
                if (c == null || b == null) return;
                try { c.GetStream().Write(b, 0, b.Length); } catch (Exception) { }
            };
        }

        public override bool Active
        {
            get { return base.Active; }
            set
            {
                if (value == base.Active) return;
                base.Active = value;
                if (value) Connect(); else Disconnect();
            }
        }

        void Connect()
        {
            Interlocked.Exchange(ref bytesReceived, 0);
            var c = new TcpClient();
            client = c;
            string host = Host; int port = Port;
            var t = new Thread(() =>
            {
                try
                {
                    c.Connect(host, port);
                    var s = c.GetStream();
                    var buf = new byte[4096];
                    int n;
                    while ((n = s.Read(buf, 0, buf.Length)) > 0)
                    {
                        Interlocked.Add(ref bytesReceived, n);
                        var data = new byte[n];
                        Array.Copy(buf, data, n);
                        Link.Pass(data);
                    }
                }
                catch (Exception) { }
            });
            t.IsBackground = true;
            t.Start();
        }

        void Disconnect()
        {
            var c = client;
            client = null;
            if (c != null) c.Close();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Disconnect();
            base.Dispose(disposing);
        }
    }
}
