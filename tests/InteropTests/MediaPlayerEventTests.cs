// MediaPlayer: the event providers and sink helpers against a managed connection-point source.
using System;
using System.Collections.Generic;
using MediaPlayer;
using Xunit;

namespace InteropTests
{
    public class MediaPlayerEventTests
    {
        /// <summary>
        /// xUnit builds a new instance for each test, so every test starts with an empty source: no
        /// lookups, sinks or unadvised cookies.
        /// </summary>
        private readonly ConnectionPointSource source = new ConnectionPointSource();
        private readonly List<string> calls = new List<string>();

        private void OnStateChange(string url, bool play, int volume, bool mute)
        {
            calls.Add(url + "," + play + "," + volume + "," + mute);
        }

        [Fact]
        public void AddingAHandlerAdvisesASinkThatForwardsStateChangeToIt()
        {
            var events = source.CreateProvider<_IRadioPlayerEvents_Event>();
            // Creating the provider alone must not look up the connection point.
            Assert.Empty(source.Found);

            events.StateChange += OnStateChange;

            // The first add looks up the connection point once, by the GUID of
            // _IRadioPlayerEvents.
            Assert.Equal(new[] { typeof(_IRadioPlayerEvents).GUID }, source.Found);
            var sink = Assert.Single(source.Sinks).Value;
            Assert.IsType<_IRadioPlayerEvents_SinkHelper>(sink);
            ((_IRadioPlayerEvents)sink).StateChange("http://radio", true, 7, false);
            // Calling the sink directly reaches OnStateChange with every argument unchanged.
            Assert.Equal(new[] { "http://radio,True,7,False" }, calls);
        }

        [Fact]
        public void RemovingAHandlerUnadvisesItsSinkAndTheLastReleasesTheConnectionPoint()
        {
            var events = source.CreateProvider<_IRadioPlayerEvents_Event>();
            _IRadioPlayerEvents_StateChangeEventHandler other = (u, p, v, m) => calls.Add("other");
            events.StateChange += OnStateChange;
            events.StateChange += other;
            // Each handler gets its own sink, advised under cookies 1 and 2 in the order the
            // handlers were added.
            Assert.Equal(new[] { 1, 2 }, source.Sinks.Keys);

            events.StateChange -= other;
            // Removing other unadvises only its own cookie, 2.
            Assert.Equal(new[] { 2 }, source.Unadvised);
            events.StateChange -= other;
            // Removing a handler that is no longer attached unadvises nothing more.
            Assert.Equal(new[] { 2 }, source.Unadvised);

            events.StateChange -= OnStateChange;
            Assert.Equal(new[] { 2, 1 }, source.Unadvised);
            // Removing the last handler unadvises cookie 1, and the connection point has still
            // been looked up only once.
            Assert.Single(source.Found);

            // Released: the next handler looks the connection point up again.
            events.StateChange += OnStateChange;
            Assert.Equal(2, source.Found.Count);
        }

        [Fact]
        public void DisposeUnadvisesEverySinkStillAdvised()
        {
            var events = source.CreateProvider<_IRadioPlayerEvents_Event>();
            events.StateChange += OnStateChange;
            // Adding the same handler twice still advises two sinks.
            events.StateChange += OnStateChange;

            ((IDisposable)events).Dispose();

            // Dispose unadvises both cookies in the order they were advised and leaves no sink
            // behind.
            Assert.Equal(new[] { 1, 2 }, source.Unadvised);
            Assert.Empty(source.Sinks);
        }

        [Fact]
        public void ProvidersOfEventlessInterfacesDisposeWithoutTouchingTheSource()
        {
            ((IDisposable)source.CreateProvider<_IAsyncPProtEvents_Event>()).Dispose();
            ((IDisposable)source.CreateProvider<_IRadioViewEvents_Event>()).Dispose();

            // Disposing these two providers must neither look up a connection point nor unadvise
            // any cookie.
            Assert.Empty(source.Found);
            Assert.Empty(source.Unadvised);
        }
    }
}
