/*
 * Checks the event providers with FakeConnectionPoint, a managed object acting as both container
 * and connection point that records what is asked and advised. The tests add and remove handlers,
 * call the recorded sinks directly as the component would, and assert on the sinks left, the
 * interface ids asked for and the values handlers produce; calls that may release the connection
 * point go through ReleasingCall.
 */
namespace GarnoLix.Tests
{
    using System;
    using System.Collections.Generic;
    using System.Runtime.InteropServices.ComTypes;
    using Xunit;

    /// <summary>
    /// A component's connection point, made in managed code: it records the interface asked for
    /// and the sinks advised.
    /// </summary>
    internal sealed class FakeConnectionPoint : IConnectionPointContainer, IConnectionPoint
    {
        /// <summary>
        /// Interface ids in the order FindConnectionPoint got them; one entry per Init.
        /// </summary>
        public List<Guid> Asked = new List<Guid>();
        /// <summary>
        /// Advised sinks by cookie; cookies start at 1 and rise by one per Advise.
        /// </summary>
        public Dictionary<int, object> Sinks = new Dictionary<int, object>();
        private int nextCookie = 1;

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) { Asked.Add(riid); ppCP = this; }
        public void Advise(object pUnkSink, out int pdwCookie) { pdwCookie = nextCookie++; Sinks.Add(pdwCookie, pUnkSink); }
        /// <summary>
        /// Fails the test if the cookie is not advised, catching a second Unadvise or a wrong
        /// cookie.
        /// </summary>
        public void Unadvise(int dwCookie) { Assert.True(Sinks.Remove(dwCookie)); }
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }
        public void GetConnectionInterface(out Guid pIID) { throw new NotImplementedException(); }
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { throw new NotImplementedException(); }
        public void EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }

        /// <summary>
        /// Casts each sink to T, so it throws InvalidCastException if sinks of another interface
        /// share this object.
        /// </summary>
        public IEnumerable<T> SinksOf<T>() { foreach (object s in Sinks.Values) yield return (T)s; }
    }

    public class EventProviderTests
    {
        // Releasing the connection point is a COM release; under Mono it throws ArgumentException
        // for a managed object, after every Unadvise has been made.
        private static void ReleasingCall(Action a)
        {
            Exception ex = Record.Exception(a);
            Assert.True(ex == null || ex is ArgumentException, Convert.ToString(ex));
        }

        [Fact]
        public void EachProviderAdvisesOnItsSourceInterface()
        {
            var cp = new FakeConnectionPoint();
            // All four providers share one object, so Asked lists their interface ids in the order
            // of these adds, and each add leaves one sink: four in all.
            new IvcproBaseEvents_EventProvider(cp).OnDataAvailable += () => { };
            new IvcproIPReceiverEvents_EventProvider(cp).onText += t => { };
            new IvcproConferenceServerEvents_EventProvider(cp).OnClientConnect += c => { };
            new IvcproIpClientEvents_EventProvider(cp).OnConnect += () => { };
            Assert.Equal(new[] { typeof(IvcproBaseEvents).GUID, typeof(IvcproIPReceiverEvents).GUID,
                typeof(IvcproConferenceServerEvents).GUID, typeof(IvcproIpClientEvents).GUID }, cp.Asked);
            Assert.Equal(4, cp.Sinks.Count);
        }

        [Fact]
        public void CallOnSinkReachesHandler()
        {
            var cp = new FakeConnectionPoint();
            var provider = new IvcproIpClientEvents_EventProvider(cp);
            string got = null;
            provider.OnReceiveText += (id, text) => got = id + ":" + text;
            // OnConnect reaches a sink whose only delegate is the OnReceiveText handler and is
            // dropped; only the text call sets got.
            foreach (IvcproIpClientEvents sink in cp.SinksOf<IvcproIpClientEvents>()) {
                sink.OnConnect();
                sink.OnReceiveText(7, "hello");
            }
            Assert.Equal("7:hello", got);
        }

        [Fact]
        public void AcceptClientDecisionComesBack()
        {
            var cp = new FakeConnectionPoint();
            var provider = new IvcproConferenceServerEvents_EventProvider(cp);
            provider.OnAcceptClient += (int id, ref bool accept) => accept = id != 3;
            // accept3 starts true and accept4 false, so each assert shows the handler's value came
            // back, not the starting one.
            bool accept3 = true, accept4 = false;
            foreach (IvcproConferenceServerEvents sink in cp.SinksOf<IvcproConferenceServerEvents>()) {
                sink.OnAcceptClient(3, ref accept3);
                sink.OnAcceptClient(4, ref accept4);
            }
            Assert.False(accept3);
            Assert.True(accept4);
        }

        [Fact]
        public void RemovingHandlerUnadvisesItsSinkOnly()
        {
            var cp = new FakeConnectionPoint();
            var provider = new IvcproIPReceiverEvents_EventProvider(cp);
            int first = 0, second = 0;
            IvcproIPReceiverEvents_OnDataAvailableEventHandler h1 = () => first++, h2 = () => second++;
            provider.OnDataAvailable += h1;
            provider.OnDataAvailable += h2;
            // A new lambda never equals a stored delegate, so this remove matches nothing and both
            // sinks stay.
            provider.OnDataAvailable -= () => { };
            Assert.Equal(2, cp.Sinks.Count);
            // Unadvises h1's sink only; calling what is left runs h2 once, giving first 0 and
            // second 1.
            provider.OnDataAvailable -= h1;
            foreach (IvcproIPReceiverEvents sink in cp.SinksOf<IvcproIPReceiverEvents>()) sink.OnDataAvailable();
            Assert.Equal(new[] { 0, 1 }, new[] { first, second });
            // h2's sink is the last one, so this remove also releases the connection point.
            ReleasingCall(() => provider.OnDataAvailable -= h2);
            Assert.Empty(cp.Sinks);
        }

        [Fact]
        public void DisposeUnadvisesAll()
        {
            var cp = new FakeConnectionPoint();
            var provider = new IvcproIpClientEvents_EventProvider(cp);
            provider.OnConnect += () => { };
            provider.OnDisconnect += () => { };
            provider.OnReceiveText += (id, text) => { };
            // One Dispose unadvises the sinks of three different events, cookies 1 to 3, from the
            // shared list.
            ReleasingCall(provider.Dispose);
            Assert.Empty(cp.Sinks);

            var baseCp = new FakeConnectionPoint();
            var baseProvider = new IvcproBaseEvents_EventProvider(baseCp);
            baseProvider.OnDataAvailable += () => { };
            baseProvider.OnDataAvailable += () => { };
            ReleasingCall(baseProvider.Dispose);
            Assert.Empty(baseCp.Sinks);
            // Disposed, the provider starts over on the next add.
            baseProvider.OnDataAvailable += () => { };
            // The two earlier adds took cookies 1 and 2; after Dispose this add runs Init again,
            // so Asked has two entries and the single sink has cookie 3.
            Assert.Equal(2, baseCp.Asked.Count);
            Assert.Single(baseCp.Sinks);
        }
    }
}
