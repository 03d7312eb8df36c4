// A managed stand-in for a COM event source: one connection point that records what the event
// providers ask of it (FindConnectionPoint, Advise, Unadvise) and holds the advised sinks so a
// test can call them as the control would.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices.ComTypes;

namespace InteropTests
{
    public class ConnectionPointSource : IConnectionPointContainer, IConnectionPoint
    {
        public readonly List<Guid> Found = new List<Guid>();
        public readonly Dictionary<int, object> Sinks = new Dictionary<int, object>();
        public readonly List<int> Unadvised = new List<int>();
        private int lastCookie;

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            Found.Add(riid);
            ppCP = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++lastCookie;
            Sinks.Add(pdwCookie, pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            Unadvised.Add(dwCookie);
            Sinks.Remove(dwCookie);
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotSupportedException(); }
        public void GetConnectionInterface(out Guid pIID) { throw new NotSupportedException(); }
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = this; }
        public void EnumConnections(out IEnumConnections ppEnum) { throw new NotSupportedException(); }

        // Creates the event provider that the runtime would create for a source interface's _Event interface.
        public T CreateProvider<T>()
        {
            var attribute = (System.Runtime.InteropServices.ComEventInterfaceAttribute)
                Attribute.GetCustomAttribute(typeof(T), typeof(System.Runtime.InteropServices.ComEventInterfaceAttribute));
            return (T)Activator.CreateInstance(attribute.EventProvider, this);
        }
    }
}
