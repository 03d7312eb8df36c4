// AMovie: DActiveMovieEvents2_SinkHelper forwards each event to its delegate. The part has
// no event provider, so the sink is made as a provider would make it (its constructor is internal).
using System;
using System.Reflection;
using AMovie;
using Xunit;

namespace InteropTests
{
    public class AMovieSinkTests
    {
        [Fact]
        public void EachMethodForwardsItsArgumentsToItsDelegate()
        {
            MethodInfo[] methods = typeof(DActiveMovieEvents2).GetMethods();
            Assert.Equal(16, methods.Length);
            foreach (MethodInfo method in methods)
            {
                var sink = (DActiveMovieEvents2)Activator.CreateInstance(typeof(DActiveMovieEvents2_SinkHelper), true);
                object[] args = Recorder.SampleArguments(method);

                // With no delegate set the call is dropped.
                method.Invoke(sink, args);

                var recorder = new Recorder();
                FieldInfo field = typeof(DActiveMovieEvents2_SinkHelper).GetField("m_" + method.Name + "Delegate");
                field.SetValue(sink, recorder.Handler(field.FieldType));
                method.Invoke(sink, args);
                Assert.Equal(new[] { args }, recorder.Calls);
            }
        }
    }
}
