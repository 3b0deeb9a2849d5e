// The rest of the FISCntrl type library's interop declarations that __FISControl_EventProvider
// uses: the fiscal control's __FISControl source interface, its event interface and delegates,
// the sink helper that the provider advises on the control's connection point, and Cleanup.
namespace FISCntrl
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;

    public delegate void __FISControl_DataFromEJEventHandler(string Data);

    public delegate void __FISControl_EndDataFromEJEventHandler();

    /// <summary>
    /// The control's outgoing (source) interface; its IID is the one that
    /// __FISControl_EventProvider.Init asks the connection point container for.
    /// </summary>
    [Guid("BD3F17D4-C166-4D8F-B4E9-42F4AA289990"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __FISControl
    {
        /// <summary>One line of the electronic journal.</summary>
        [DispId(1)]
        void DataFromEJ(string Data);

        /// <summary>The electronic journal has been read to the end.</summary>
        [DispId(2)]
        void EndDataFromEJ();
    }

    /// <summary>
    /// The events of __FISControl as .NET events; handlers go through __FISControl_EventProvider.
    /// </summary>
    [ComVisible(false), ComEventInterface(typeof(__FISControl), typeof(__FISControl_EventProvider))]
    public interface __FISControl_Event
    {
        event __FISControl_DataFromEJEventHandler DataFromEJ;

        event __FISControl_EndDataFromEJEventHandler EndDataFromEJ;
    }

    /// <summary>
    /// One sink per attached handler: it receives the control's calls and forwards each to its
    /// delegate.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class __FISControl_SinkHelper : __FISControl
    {
        public int m_dwCookie;
        public __FISControl_DataFromEJEventHandler m_DataFromEJDelegate;
        public __FISControl_EndDataFromEJEventHandler m_EndDataFromEJDelegate;

        internal __FISControl_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_DataFromEJDelegate = null;
            this.m_EndDataFromEJDelegate = null;
        }

        public void DataFromEJ(string Data)
        {
            if (this.m_DataFromEJDelegate != null)
            {
                this.m_DataFromEJDelegate(Data);
            }
        }

        public void EndDataFromEJ()
        {
            if (this.m_EndDataFromEJDelegate != null)
            {
                this.m_EndDataFromEJDelegate();
            }
        }
    }

    internal sealed partial class __FISControl_EventProvider
    {
        event __FISControl_DataFromEJEventHandler __FISControl_Event.DataFromEJ
        {
            add { this.add_DataFromEJ(value); }
            remove { this.remove_DataFromEJ(value); }
        }

        event __FISControl_EndDataFromEJEventHandler __FISControl_Event.EndDataFromEJ
        {
            add { this.add_EndDataFromEJ(value); }
            remove { this.remove_EndDataFromEJ(value); }
        }

        /// <summary>
        /// Called by Dispose: unadvises every sink still attached and lets go of the connection
        /// point.
        /// </summary>
        private void Cleanup()
        {
            lock (this)
            {
                if (this.m_ConnectionPoint == null)
                {
                    return;
                }
                foreach (__FISControl_SinkHelper helper in this.m_aEventSinkHelpers)
                {
                    this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                }
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                this.m_ConnectionPoint = null;
                this.m_aEventSinkHelpers = null;
            }
        }

        /// <summary>
        /// There is no COM here: the control's connection points are managed objects, which hold
        /// no COM reference count, so releasing one is a no-op (the framework's ReleaseComObject
        /// throws for them). A real COM connection point is still released.
        /// </summary>
        private static class Marshal
        {
            public static int ReleaseComObject(object o)
            {
                if (System.Runtime.InteropServices.Marshal.IsComObject(o))
                {
                    return System.Runtime.InteropServices.Marshal.ReleaseComObject(o);
                }
                return 0;
            }
        }
    }
}
