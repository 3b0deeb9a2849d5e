// The rest of the BoxObjects type library's interop declarations that DBoxEvents_EventProvider
// uses: the DBoxEvents source interface, its event interface and delegates, and the sink helper
// that the provider advises on the device's connection point.
namespace BoxObjects
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;

    public delegate void DBoxEvents_NotifyDirectIOEventHandler(int EventNumber, int Data, string Text);

    public delegate void DBoxEvents_NotifyDirectIOErrorEventHandler(int ErrorCode, string Description);

    /// <summary>
    /// The device's outgoing (source) interface; its IID is the one that
    /// DBoxEvents_EventProvider.Init asks the connection point container for.
    /// </summary>
    [Guid("69C57102-9634-11D4-928C-0001021AA0EE"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface DBoxEvents
    {
        [DispId(1)]
        void NotifyDirectIO(int EventNumber, int Data, string Text);

        [DispId(2)]
        void NotifyDirectIOError(int ErrorCode, string Description);
    }

    /// <summary>
    /// The events of DBoxEvents as .NET events; handlers go through DBoxEvents_EventProvider.
    /// </summary>
    [ComVisible(false), ComEventInterface(typeof(DBoxEvents), typeof(DBoxEvents_EventProvider))]
    public interface DBoxEvents_Event
    {
        event DBoxEvents_NotifyDirectIOEventHandler NotifyDirectIO;

        event DBoxEvents_NotifyDirectIOErrorEventHandler NotifyDirectIOError;
    }

    /// <summary>
    /// One sink per attached handler: it receives the device's calls and forwards each to its
    /// delegate.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class DBoxEvents_SinkHelper : DBoxEvents
    {
        public int m_dwCookie;
        public DBoxEvents_NotifyDirectIOEventHandler m_NotifyDirectIODelegate;
        public DBoxEvents_NotifyDirectIOErrorEventHandler m_NotifyDirectIOErrorDelegate;

        internal DBoxEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_NotifyDirectIODelegate = null;
            this.m_NotifyDirectIOErrorDelegate = null;
        }

        public void NotifyDirectIO(int EventNumber, int Data, string Text)
        {
            if (this.m_NotifyDirectIODelegate != null)
            {
                this.m_NotifyDirectIODelegate(EventNumber, Data, Text);
            }
        }

        public void NotifyDirectIOError(int ErrorCode, string Description)
        {
            if (this.m_NotifyDirectIOErrorDelegate != null)
            {
                this.m_NotifyDirectIOErrorDelegate(ErrorCode, Description);
            }
        }
    }

    internal sealed partial class DBoxEvents_EventProvider
    {
        event DBoxEvents_NotifyDirectIOEventHandler DBoxEvents_Event.NotifyDirectIO
        {
            add { this.add_NotifyDirectIO(value); }
            remove { this.remove_NotifyDirectIO(value); }
        }

        event DBoxEvents_NotifyDirectIOErrorEventHandler DBoxEvents_Event.NotifyDirectIOError
        {
            add { this.add_NotifyDirectIOError(value); }
            remove { this.remove_NotifyDirectIOError(value); }
        }

        /// <summary>
        /// There is no COM here: the device's connection points are managed objects, which hold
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
