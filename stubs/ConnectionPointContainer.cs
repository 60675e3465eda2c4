// Stand-in for PCDLRN.exe's connection points (PCDLRN.exe and COM are not on this machine), compiled
// into the tests of 001_PCDLRN. It serves the source interfaces IMachineEvents and IPartProgramEvents,
// keeps each advised sink under a new cookie, and fires an event by calling every sink it holds
// through the source interface, as PCDLRN.exe does.
namespace PCDLRN.Stubs
{
    using System;
    using System.Collections.Generic;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    public sealed class ConnectionPointContainer : IConnectionPointContainer
    {
        private const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);
        private readonly Dictionary<Guid, ConnectionPoint> points = new Dictionary<Guid, ConnectionPoint>();

        public ConnectionPointContainer()
        {
            foreach (Type source in new[] { typeof(IMachineEvents), typeof(IPartProgramEvents) })
            {
                this.points.Add(source.GUID, new ConnectionPoint());
            }
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            ConnectionPoint point;
            if (!this.points.TryGetValue(riid, out point))
            {
                throw new COMException("No connection point for " + riid, CONNECT_E_NOCONNECTION);
            }
            ppCP = point;
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotSupportedException();
        }

        // The cookies of the sinks advised on the source interface T, in the order they were given.
        public int[] Cookies<T>()
        {
            return this.points[typeof(T).GUID].sinks.Keys.ToArray();
        }

        public void Fire<T>(Action<T> call)
        {
            foreach (object sink in this.points[typeof(T).GUID].sinks.Values.ToArray())
            {
                call((T)sink);
            }
        }

        private sealed class ConnectionPoint : IConnectionPoint
        {
            internal readonly SortedDictionary<int, object> sinks = new SortedDictionary<int, object>();
            private int lastCookie;

            public void Advise(object pUnkSink, out int pdwCookie)
            {
                pdwCookie = ++this.lastCookie;
                this.sinks.Add(pdwCookie, pUnkSink);
            }

            public void Unadvise(int dwCookie)
            {
                this.sinks.Remove(dwCookie);
            }

            public void GetConnectionInterface(out Guid pIID)
            {
                throw new NotSupportedException();
            }

            public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
            {
                throw new NotSupportedException();
            }

            public void EnumConnections(out IEnumConnections ppEnum)
            {
                throw new NotSupportedException();
            }
        }
    }
}
