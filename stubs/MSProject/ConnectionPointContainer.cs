// Stand-in for Microsoft Project (application or document) as the source of its COM events: a
// connection-point container with one connection point for one event interface, which keeps the
// advised sinks and calls an event on each of them, as Project does through IDispatch.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace MSProjectStandIn
{
    public class ConnectionPointContainer : IConnectionPointContainer
    {
        const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);

        readonly ConnectionPoint point;

        /// <summary>Sources the events of the given event interface (e.g. MSProject._EProjectApp).</summary>
        public ConnectionPointContainer(Type eventInterface)
        {
            point = new ConnectionPoint(this, eventInterface);
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != point.Interface.GUID)
                throw new COMException("No connection point for " + riid, CONNECT_E_NOCONNECTION);
            ppCP = point;
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }

        /// <summary>
        /// Calls the named event on every advised sink; arguments passed by reference (a cancel
        /// flag) come back in args.
        /// </summary>
        public void Raise(string eventName, params object[] args)
        {
            var method = point.Interface.GetMethod(eventName);
            foreach (var sink in new List<object>(point.Sinks.Values))
                method.Invoke(sink, args);
        }

        class ConnectionPoint : IConnectionPoint
        {
            readonly ConnectionPointContainer container;
            public readonly Type Interface;
            public readonly Dictionary<int, object> Sinks = new Dictionary<int, object>();
            int lastCookie;

            public ConnectionPoint(ConnectionPointContainer container, Type eventInterface)
            {
                this.container = container;
                Interface = eventInterface;
            }

            public void GetConnectionInterface(out Guid pIID) { pIID = Interface.GUID; }

            public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = container; }

            public void Advise(object pUnkSink, out int pdwCookie)
            {
                pdwCookie = ++lastCookie;
                Sinks.Add(pdwCookie, pUnkSink);
            }

            public void Unadvise(int dwCookie)
            {
                if (!Sinks.Remove(dwCookie))
                    throw new COMException("No connection " + dwCookie, CONNECT_E_NOCONNECTION);
            }

            public void EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }
        }
    }
}
