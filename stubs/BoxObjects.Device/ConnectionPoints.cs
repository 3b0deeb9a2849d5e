// Stands in for COM's connection points (IConnectionPointContainer/IConnectionPoint) that the
// device stand-ins offer to the interop event providers of parts 006 and 015; there is no COM here.
// This file is compiled into stubs/BoxObjects.Device and stubs/AxFISCntrl.
namespace DeviceStandIns
{
    using System;
    using System.Collections.Generic;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>The connection points of one source object, one per outgoing interface.</summary>
    internal sealed class ConnectionPoints : IConnectionPointContainer
    {
        private const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);
        private const int E_NOTIMPL = unchecked((int)0x80004001);
        private readonly Dictionary<Guid, ConnectionPoint> points = new Dictionary<Guid, ConnectionPoint>();

        public ConnectionPoints(params Type[] sourceInterfaces)
        {
            foreach (Type t in sourceInterfaces)
            {
                this.points.Add(t.GUID, new ConnectionPoint(this, t));
            }
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            ConnectionPoint cp;
            if (!this.points.TryGetValue(riid, out cp))
            {
                throw new COMException("No connection point for " + riid, CONNECT_E_NOCONNECTION);
            }
            ppCP = cp;
        }

        /// <summary>
        /// This stub throws E_NOTIMPL here, while a COM container returns an enumerator over its
        /// connection points. The event providers can therefore reach a connection point only by
        /// IID, through FindConnectionPoint.
        /// </summary>
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new COMException("Not implemented", E_NOTIMPL);
        }

        /// <summary>Calls <paramref name="call"/> on every sink advised for interface T.</summary>
        public void Fire<T>(Action<T> call)
        {
            ConnectionPoint cp;
            if (this.points.TryGetValue(typeof(T).GUID, out cp))
            {
                foreach (object sink in cp.Sinks())
                {
                    call((T)sink);
                }
            }
        }

        /// <summary>
        /// Makes the event provider named by the event interface's ComEventInterface attribute,
        /// as the runtime does for a COM object's events.
        /// </summary>
        public static T CreateEventProvider<T>(object source) where T : class
        {
            var attr = (ComEventInterfaceAttribute)Attribute.GetCustomAttribute(typeof(T), typeof(ComEventInterfaceAttribute));
            return (T)Activator.CreateInstance(attr.EventProvider, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, new object[] { source }, null);
        }

        private sealed class ConnectionPoint : IConnectionPoint
        {
            private const int CONNECT_E_CANNOTCONNECT = unchecked((int)0x80040202);
            private const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);
            private readonly ConnectionPoints container;
            private readonly Type sourceInterface;
            private readonly SortedDictionary<int, object> sinks = new SortedDictionary<int, object>();
            private int lastCookie;

            public ConnectionPoint(ConnectionPoints container, Type sourceInterface)
            {
                this.container = container;
                this.sourceInterface = sourceInterface;
            }

            public List<object> Sinks()
            {
                lock (this.sinks)
                {
                    return new List<object>(this.sinks.Values);
                }
            }

            public void GetConnectionInterface(out Guid pIID)
            {
                pIID = this.sourceInterface.GUID;
            }

            public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
            {
                ppCPC = this.container;
            }

            public void Advise(object pUnkSink, out int pdwCookie)
            {
                if (pUnkSink == null || !this.sourceInterface.IsInstanceOfType(pUnkSink))
                {
                    throw new COMException("The sink does not implement " + this.sourceInterface.Name, CONNECT_E_CANNOTCONNECT);
                }
                lock (this.sinks)
                {
                    pdwCookie = ++this.lastCookie;
                    this.sinks.Add(pdwCookie, pUnkSink);
                }
            }

            public void Unadvise(int dwCookie)
            {
                lock (this.sinks)
                {
                    if (!this.sinks.Remove(dwCookie))
                    {
                        throw new COMException("Unknown cookie " + dwCookie, CONNECT_E_NOCONNECTION);
                    }
                }
            }

            public void EnumConnections(out IEnumConnections ppEnum)
            {
                throw new COMException("Not implemented", E_NOTIMPL);
            }
        }
    }
}
