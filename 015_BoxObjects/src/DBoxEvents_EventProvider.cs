namespace BoxObjects
{

    using System;
    using System.Collections;
    using System.Runtime.InteropServices;


    /// <summary>
    ///EventProvider Class for connection point DBoxEvents
    /// </summary>
    internal sealed partial class DBoxEvents_EventProvider : DBoxEvents_Event, IDisposable
    {

        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Holds one DBoxEvents_SinkHelper for each attached handler. It is null whenever
        /// m_ConnectionPoint is null.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// While this is null, the next add runs Init.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint = null;

		/// <summary>
		/// Constructor for connection point provider class
		/// </summary>
		/// <param name="rcw"></param>
		public DBoxEvents_EventProvider(object rcw)
		{
			// The cast throws InvalidCastException if the object does not implement
			// IConnectionPointContainer.
			this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) rcw;
		}

        /// <summary>
        /// This method initializes the connection point
        /// </summary>
        private void Init()
        {
            // Get the connection point GUID
			System.Runtime.InteropServices.ComTypes.IConnectionPoint icp = null;
            // This GUID identifies the DBoxEvents source interface on the component.
            Guid connectionPointGuid = new Guid(new byte[] { 0x02, 0x71, 0xc5, 0x69, 0x34, 0x96, 0xd4, 17, 0x92, 140, 0, 1, 2, 0x1a, 160, 0xee });
            // If this call throws, m_ConnectionPoint and the list stay null, and the next add
            // tries Init again.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref connectionPointGuid, out icp);
            // Cast the connection point object to IConnectionPoint interface
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)icp;
            // Initialize the event sink collection
            this.m_aEventSinkHelpers = new ArrayList();
        }

        #region Connection Point Methods

            /// <summary>
            /// Method for advising NotifyDirectIO
            /// </summary>
            public void add_NotifyDirectIO(DBoxEvents_NotifyDirectIOEventHandler _handler)
            {
                // All four add and remove methods lock the same object, so the connection point,
                // the sink list and the one-time setup stay consistent when handlers change on
                // several threads at once.
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        // Manange the connection point
                        Init();
                    }
                    // Create the new DBoxEvents_SinkHelper object for the sink being added
                    DBoxEvents_SinkHelper newSinkHelper = new DBoxEvents_SinkHelper();
                    // Advise on connection point
                    int cookie = 0;
                    // Advise runs before the sink is added to the list. If Advise throws, no entry
                    // is left whose cookie could later be passed to Unadvise.
                    this.m_ConnectionPoint.Advise(newSinkHelper, out cookie);
                    // Set the cookie inside so that we can use it to Unadvise
                    newSinkHelper.m_dwCookie = cookie;
                    // The sink keeps the cookie so that remove can pass the same cookie to
                    // Unadvise.
                    newSinkHelper.m_NotifyDirectIODelegate = _handler;
                    // Add the connected delegate
                    this.m_aEventSinkHelpers.Add(newSinkHelper);
                }
            }

            /// <summary>
            /// Method for unadvising NotifyDirectIO
            /// </summary>
            public void remove_NotifyDirectIO(DBoxEvents_NotifyDirectIOEventHandler _handler)
            {
                lock (this)
                {
                    // The list is null before the first add and after the last sink is removed.
                    if (this.m_aEventSinkHelpers == null)
                    {
                        // Unadvise for this sink is not possible, 
                        // because the advise was never called before
                        return;
                    }
                    // Only the first matching sink is removed. A handler added twice has two sinks
                    // and needs two removes. If no sink matches, nothing changes and the
                    // connection stays open.
                    int currentSinkCount = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < currentSinkCount; i++)
                    {
                        DBoxEvents_SinkHelper sinkHelper = (DBoxEvents_SinkHelper)m_aEventSinkHelpers[i];
                        // Each sink helper holds the delegate for only one event, so sinks made
                        // for NotifyDirectIOError are skipped here.
                        if (null != sinkHelper.m_NotifyDirectIODelegate)
                        {
                            // Delegate equality compares the target and the method, so a new
                            // delegate built from the same method still matches the one that was
                            // added.
                            if (sinkHelper.m_NotifyDirectIODelegate.Equals(_handler))
                            {
                                // We found the sink helper, that manages the sink to be removed
                                // So call unadvise and remove it from the ArrayList
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                // Unadvise from connection point
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // The count was read before RemoveAt, so 1 means the list is now
                                // empty. This count covers sinks for both events, so the
                                // connection stays open while any handler of either kind is still
                                // attached.
                                if (currentSinkCount == 1)
                                {
                                    // No more sinks are connected, so release the connection
                                    // point and set it to null, so that it will be 
                                    // initialized again when needed
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    // Clearing both fields makes the next add call Init again,
                                    // which gets a fresh connection point and a new list.
                                    this.m_ConnectionPoint = null;
                                    // Set the collection object to null
                                    this.m_aEventSinkHelpers = null;
                                }
                                return;
                            }
                        }
                    }
                }
            }

            /// <summary>
            /// Method for advising NotifyDirectIOError
            /// </summary>
            public void add_NotifyDirectIOError(DBoxEvents_NotifyDirectIOErrorEventHandler _handler)
            {
                lock (this)
                {
                    if (this.m_ConnectionPoint == null)
                    {
                        // Manange the connection point
                        Init();
                    }
                    // Create the new DBoxEvents_SinkHelper object for the sink being added
                    DBoxEvents_SinkHelper newSinkHelper = new DBoxEvents_SinkHelper();
                    // Advise on connection point
                    int cookie = 0;
                    this.m_ConnectionPoint.Advise(newSinkHelper, out cookie);
                    // Set the cookie inside so that we can use it to Unadvise
                    newSinkHelper.m_dwCookie = cookie;
                    newSinkHelper.m_NotifyDirectIOErrorDelegate = _handler;
                    // Add the connected delegate
                    this.m_aEventSinkHelpers.Add(newSinkHelper);
                }
            }

            /// <summary>
            /// Method for unadvising NotifyDirectIOError
            /// </summary>
            public void remove_NotifyDirectIOError(DBoxEvents_NotifyDirectIOErrorEventHandler _handler)
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers == null)
                    {
                        // Unadvise for this sink is not possible, 
                        // because the advise was never called before
                        return;
                    }
                    int currentSinkCount = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < currentSinkCount; i++)
                    {
                        DBoxEvents_SinkHelper sinkHelper = (DBoxEvents_SinkHelper)m_aEventSinkHelpers[i];
                        if (null != sinkHelper.m_NotifyDirectIOErrorDelegate)
                        {
                            if (sinkHelper.m_NotifyDirectIOErrorDelegate.Equals(_handler))
                            {
                                // We found the sink helper, that manages the sink to be removed
                                // So call unadvise and remove it from the ArrayList
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                // Unadvise from connection point
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                if (currentSinkCount == 1)
                                {
                                    // No more sinks are connected, so release the connection
                                    // point and set it to null, so that it will be 
                                    // initialized again when needed
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    // Set the collection object to null
                                    this.m_aEventSinkHelpers = null;
                                }
                                return;
                            }
                        }
                    }
                }
            }

        #endregion
        
 

        #region IDisposable Members

        public void Dispose()
        {
            lock (this)
            {
                if (this.m_ConnectionPoint != null)
                {
                    foreach (DBoxEvents_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
                    {
                        this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            GC.SuppressFinalize(this);
        }

        #endregion
    }
}
