// NSPlay: DNSPlayEvents_EventProvider and DNSPlayEvents_SinkHelper against a managed
// connection-point source, for every event of DNSPlayEvents_Event.
using System;
using System.Linq;
using System.Reflection;
using NSPlay;
using Xunit;

namespace InteropTests
{
    public class NSPlayEventTests
    {
        /// <summary>
        /// The events are read once by reflection and shared by all tests, and each test loops over
        /// them so that every event is covered.
        /// </summary>
        private static readonly EventInfo[] Events = typeof(DNSPlayEvents_Event).GetEvents();
        private readonly ConnectionPointSource source = new ConnectionPointSource();
        private readonly DNSPlayEvents_Event provider;

        public NSPlayEventTests()
        {
            provider = source.CreateProvider<DNSPlayEvents_Event>();
        }

        [Fact]
        public void AddingAHandlerAdvisesASinkThatForwardsOnlyItsEvent()
        {
            // The other checks in this class expect exactly 20 events, matching cookies 1 through
            // 20.
            Assert.Equal(20, Events.Length);
            foreach (EventInfo e in Events)
            {
                var recorder = new Recorder();
                // Handler compiles a delegate of the event's own type, so one loop can attach to
                // events of any signature.
                e.AddEventHandler(provider, recorder.Handler(e.EventHandlerType));
                // The sink just advised is taken to be the last value in Sinks.
                var sink = Assert.IsType<DNSPlayEvents_SinkHelper>(source.Sinks.Values.Last());

                // The control calls every method of the sink; only this event's handler hears it.
                object[] expected = null;
                foreach (MethodInfo method in typeof(DNSPlayEvents).GetMethods())
                {
                    object[] args = Recorder.SampleArguments(method);
                    // Invoke passes the sample array by position; expected keeps the array for the
                    // method with the event's name.
                    method.Invoke(sink, args);
                    if (method.Name == e.Name) expected = args;
                }
                // Exactly one recorded call with those same values shows the sink passes its
                // handler only that event.
                Assert.Equal(new[] { expected }, recorder.Calls);
            }
            // Twenty adds still cause only one lookup, because the connection point is kept while
            // any sink stays advised.
            Assert.Equal(new[] { typeof(DNSPlayEvents).GUID }, source.Found);
            Assert.Equal(Enumerable.Range(1, 20), source.Sinks.Keys);
        }

        [Fact]
        public void RemovingAHandlerUnadvisesItsSinkAndTheLastReleasesTheConnectionPoint()
        {
            foreach (EventInfo e in Events)
            {
                source.Found.Clear();
                // Clearing at the start of each pass limits these checks to this event; Sinks is
                // already empty from the previous pass.
                source.Unadvised.Clear();
                Delegate first = new Recorder().Handler(e.EventHandlerType);
                Delegate second = new Recorder().Handler(e.EventHandlerType);
                e.AddEventHandler(provider, first);
                e.AddEventHandler(provider, second);
                // cookies[0] belongs to first and cookies[1] to second, in the order they were
                // added.
                int[] cookies = source.Sinks.Keys.ToArray();

                e.RemoveEventHandler(provider, second);
                Assert.Equal(new[] { cookies[1] }, source.Unadvised);
                e.RemoveEventHandler(provider, second);
                // A second removal of second unadvises nothing.
                Assert.Equal(new[] { cookies[1] }, source.Unadvised);

                e.RemoveEventHandler(provider, first);
                Assert.Equal(new[] { cookies[1], cookies[0] }, source.Unadvised);
                // Removing first unadvises its cookie last and leaves no sink.
                Assert.Empty(source.Sinks);

                // Released: the next handler looks the connection point up again.
                e.AddEventHandler(provider, first);
                // Found was cleared at the start of this pass, so its two entries are the first
                // add's lookup and this one.
                Assert.Equal(2, source.Found.Count);
                // Removing first again leaves Sinks empty for the next event.
                e.RemoveEventHandler(provider, first);
            }
        }

        [Fact]
        public void DisposeUnadvisesEverySinkStillAdvised()
        {
            foreach (EventInfo e in Events)
                e.AddEventHandler(provider, new Recorder().Handler(e.EventHandlerType));

            ((IDisposable)provider).Dispose();

            // Dispose unadvises all 20 cookies in the order they were advised.
            Assert.Equal(Enumerable.Range(1, 20), source.Unadvised);
            Assert.Empty(source.Sinks);
        }
    }
}
