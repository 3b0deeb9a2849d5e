/*
 * Connects .NET event handlers to a COM object's connection point. The constructor keeps the
 * object as a connection point container, and the first add_ call runs Init to look up the
 * connection point and create the helper list. Each add_ call creates its own sink helper holding
 * one delegate, advises it and stores the returned cookie. Each remove_ call unadvises the first
 * helper whose delegate equals the handler; removing the last one releases the connection point
 * and nulls both fields, so the next add_ runs Init again.
 */
namespace FISCntrl
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    internal sealed partial class __FISControl_EventProvider : __FISControl_Event, IDisposable
    {
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One sink helper per subscribed handler; null before the first add_ and again after the
        /// last remove_.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// The add_ methods test this for null to decide whether Init must run first.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            // Identifier of the outgoing event interface whose connection point is requested from
            // the container.
            Guid guid = new Guid(new byte[] { 0xd4, 0x17, 0x3f, 0xbd, 0x66, 0xc1, 0x8f, 0x4d, 180, 0xe9, 0x42, 0xf4, 170, 40, 0x99, 0x90 });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint) pCP;
            // Init starts an empty list; it runs only while the connection point is null, when no
            // helpers remain.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public void add_DataFromEJ(__FISControl_DataFromEJEventHandler h)
        {
            // Locking on the instance makes add and remove calls take turns, so Init and the list
            // updates do not interleave.
            lock (this)
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __FISControl_SinkHelper element = new __FISControl_SinkHelper();
                int pdwCookie = 0;
                // Advise runs before the helper is stored, so if it throws, no helper is added to
                // the list.
                this.m_ConnectionPoint.Advise(element, out pdwCookie);
                element.m_dwCookie = pdwCookie;
                element.m_DataFromEJDelegate = h;
                this.m_aEventSinkHelpers.Add(element);
            }
        }

        public void add_EndDataFromEJ(__FISControl_EndDataFromEJEventHandler h)
        {
            lock (this)
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __FISControl_SinkHelper element = new __FISControl_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out pdwCookie);
                element.m_dwCookie = pdwCookie;
                element.m_EndDataFromEJDelegate = h;
                this.m_aEventSinkHelpers.Add(element);
            }
        }

        public __FISControl_EventProvider(object pCPC)
        {
            // The cast throws InvalidCastException if the object does not implement
            // IConnectionPointContainer.
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) pCPC;
        }

        public void Dispose()
        {
            this.Cleanup();
            // Cleanup runs first, then the runtime is told not to call a finalizer for this
            // object.
            GC.SuppressFinalize(this);
        }

        public void remove_DataFromEJ(__FISControl_DataFromEJEventHandler h)
        {
            lock (this)
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    // Count is read before RemoveAt, so count == 1 at a match means the list is
                    // now empty; with one subscriber, removing it releases the connection point.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        __FISControl_SinkHelper helper = (__FISControl_SinkHelper) this.m_aEventSinkHelpers[i];
                        if ((helper.m_DataFromEJDelegate != null) && helper.m_DataFromEJDelegate.Equals(h))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            // The cookie Advise returned for this helper detaches only this sink.
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count == 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            // Only the first matching helper is removed, so a handler added twice
                            // needs two removals.
                            break;
                        }
                    }
                }
            }
        }

        public void remove_EndDataFromEJ(__FISControl_EndDataFromEJEventHandler h)
        {
            lock (this)
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        __FISControl_SinkHelper helper = (__FISControl_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Helpers added for DataFromEJ have this field null and are skipped, so
                        // only EndDataFromEJ subscriptions match.
                        if ((helper.m_EndDataFromEJDelegate != null) && helper.m_EndDataFromEJDelegate.Equals(h))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count == 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }
    }
}
