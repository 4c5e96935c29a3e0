namespace Spin {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    [ComEventInterface(typeof(ISpinCtrlEvents), typeof(ISpinCtrlEvents_EventProvider))]
    public interface ISpinCtrlEvents_Event {
        
        // Adds a new event listener
        void add_SpinDown(ISpinCtrlEvents_SpinDownEventHandler eventListener);

        // Removes an event listener
        void remove_SpinDown(ISpinCtrlEvents_SpinDownEventHandler eventListener);
        
        // Adds a new event listener
        void add_SpinUp(ISpinCtrlEvents_SpinUpEventHandler eventListener);

        // Removes an event listener
        void remove_SpinUp(ISpinCtrlEvents_SpinUpEventHandler eventListener);
    }

    internal sealed partial class ISpinCtrlEvents_EventProvider : ISpinCtrlEvents_Event, IDisposable
    {
        // Connection Point Container object for this connection point
        private IConnectionPointContainer m_ConnectionPointContainer;
        
        // Array to manage helper objects corresponding to advisory connections
        private System.Collections.ArrayList m_aEventSinkHelpers;

        // Connection Point object for this connection point
        private IConnectionPoint m_ConnectionPoint;

        // Initialize the connection point object
        private void Init()
        {
            IConnectionPoint pCP = null;
            Guid guid = typeof(ISpinCtrlEvents).GUID;

            // Find the requested Connection Point
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            // FindConnectionPoint throws on a failed lookup, so m_ConnectionPoint stays null and
            // the next add retries Init.
            m_ConnectionPoint = pCP;

            // Create event helper table
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        // Add a new event listener
        public void add_SpinDown(ISpinCtrlEvents_SpinDownEventHandler a)
        {
            // All four add and remove methods lock the same monitor, so the list and the
            // connection point change under one lock at a time.
            System.Threading.Monitor.Enter(this);

            try
            {
                //  If this is the first request, initialize the connection point object
                if (null == m_ConnectionPoint)
                    Init();

                // Create a helper object to handle this event
                ISpinCtrlEvents_SinkHelper pSinkHelper = new ISpinCtrlEvents_SinkHelper();

                // Call the advise to the COM object
                int dwCookie = 0;
                // Advise runs before the cookie and delegate are stored. If it throws, the helper
                // never enters the list. A click arriving before the delegate is set finds it null
                // and is dropped.
                m_ConnectionPoint.Advise(pSinkHelper, out dwCookie);

                // Update the helper table
                pSinkHelper.m_dwCookie = dwCookie;
                pSinkHelper.m_SpinDownDelegate = a;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        // Remove an event listener
        public void remove_SpinDown(ISpinCtrlEvents_SpinDownEventHandler a)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                // Null before any add and after the last remove, so a remove then is a no-op.
                if (null != m_aEventSinkHelpers)
                {
                    // Look for the helper that corresponds to the requested delegate
                    int nCount = m_aEventSinkHelpers.Count;
                    // nCount is read before RemoveAt; this only holds because the loop breaks
                    // right after a removal.
                    for (int i = 0; i < nCount; i++)
                    {
                        ISpinCtrlEvents_SinkHelper pSinkHelper = (ISpinCtrlEvents_SinkHelper)m_aEventSinkHelpers[i];
                        // Delegate Equals matches on target and method. A listener added twice
                        // gets two helpers, and each remove detaches only the first match.
                        // Removing an unknown listener does nothing.
                        if ((null != pSinkHelper.m_SpinDownDelegate) && ((pSinkHelper.m_SpinDownDelegate.Equals(a))))
                        {
                            // Remove this helper instance from the table
                            m_aEventSinkHelpers.RemoveAt(i);

                            // Call unadvise
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // If this is the last helper, remove ourself from the CP
                            if (nCount == 1)
                            {
                                // The list is empty once nCount was 1, so the connection point's
                                // runtime wrapper is released and both fields are cleared; the
                                // next add then runs Init again and finds a fresh connection
                                // point.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        // Add a new event listener
        public void add_SpinUp(ISpinCtrlEvents_SpinUpEventHandler a)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                //  If this is the first request, initialize the connection point object
                if (null == m_ConnectionPoint)
                    Init();

                // Create a helper object to handle this event
                ISpinCtrlEvents_SinkHelper pSinkHelper = new ISpinCtrlEvents_SinkHelper();

                // Call the advise to the COM object
                int dwCookie = 0;
                m_ConnectionPoint.Advise(pSinkHelper, out dwCookie);

                // Update the helper table
                pSinkHelper.m_dwCookie = dwCookie;
                pSinkHelper.m_SpinUpDelegate = a;
                m_aEventSinkHelpers.Add(pSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        // Remove an event listener
        public void remove_SpinUp(ISpinCtrlEvents_SpinUpEventHandler a)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (null != m_aEventSinkHelpers)
                {
                    // Look for the helper that corresponds to the requested delegate
                    int nCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < nCount; i++)
                    {
                        ISpinCtrlEvents_SinkHelper pSinkHelper = (ISpinCtrlEvents_SinkHelper)m_aEventSinkHelpers[i];
                        if ((null != pSinkHelper.m_SpinUpDelegate) && ((pSinkHelper.m_SpinUpDelegate.Equals(a))))
                        {
                            // Remove this helper instance from the table
                            m_aEventSinkHelpers.RemoveAt(i);

                            // Call unadvise
                            m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);

                            // If this is the last helper, remove ourself from the CP
                            if (nCount == 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Throws InvalidCastException if instance does not implement IConnectionPointContainer.
        /// </summary>
        public ISpinCtrlEvents_EventProvider(Object instance)
        {
            // Store the CPC
            m_ConnectionPointContainer = (IConnectionPointContainer)instance;
        }

        public void Dispose()
        {
            Unadvise();
            // Stops the garbage collector from running the finalizer after Dispose.
            System.GC.SuppressFinalize(this);
        }
    }
}
