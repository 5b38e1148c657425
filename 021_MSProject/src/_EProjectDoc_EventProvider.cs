/*
 * Exposes the eight document events of _EProjectDoc_Event to .NET code by subscribing to a COM
 * connection point on the object given to the constructor. The constructor only stores that object
 * as an IConnectionPointContainer. The connection point is looked up lazily by Init on the first
 * add, and released again when the last subscription is removed. Each add_X call creates its own
 * _EProjectDoc_SinkHelper holding one delegate, advises it, and keeps it with its cookie in one
 * list shared by all events. Each remove_X call unadvises and drops the first sink whose matching
 * delegate equals the handler. Every add and remove method locks on the provider instance, so they
 * run one at a time.
 */
namespace MSProject
{
    using System;
    using System.Runtime.InteropServices;
    using System.Collections;
    using ComTypes = System.Runtime.InteropServices.ComTypes;

    internal sealed partial class _EProjectDoc_EventProvider : MSProject._EProjectDoc_Event, System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and never cleared, so Init can look the connection point up
        /// again after a full teardown.
        /// </summary>
        private ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One list holds the sinks of all eight events mixed together. It is null before the first
        /// add and after the last removal.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// A null value means "not connected": every add method tests this field to decide whether
        /// Init must run first.
        /// </summary>
        private ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Runs only from the add methods, under the lock, when m_ConnectionPoint is null. If
        /// FindConnectionPoint throws, both fields keep their previous values and the add that
        /// called it fails.
        /// </summary>
        private void Init()
        {
            ComTypes.IConnectionPoint tmp;

            // This is the fixed interface ID asked of the container, the same for all eight
            // events. It is not derived from anything here.
            Guid guid = new Guid("f81dd3c0-5089-11cf-a49d-00aa00574c74");

            this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out tmp);
            this.m_ConnectionPoint = ((ComTypes.IConnectionPoint)(tmp));
            // A fresh empty list is made each time the connection point is looked up, so the list
            // and the connection point are created and dropped together.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Each call makes a new sink with its own Advise. Adding the same handler twice therefore
        /// creates two sinks, the handler runs twice per event, and two removes are needed to
        /// detach it fully.
        /// </summary>
        public void add_Open(MSProject._EProjectDoc_OpenEventHandler handler)
        {
            // Locks on this instance. All sixteen add and remove methods use the same monitor, and
            // the finally block releases it even if Init or Advise throws.
            System.Threading.Monitor.Enter(this);
            try
            {
                // The connection point is null on first use and again after the last subscription
                // was removed. Either way Init rebuilds both the connection point and the list.
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                // The sink is added to the list only after Advise returns. If Advise throws,
                // nothing is recorded. The delegate is set after Advise, so an event arriving in
                // between finds a null field and is ignored by the sink.
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_OpenDelegate = handler;
                // The sink stays in the list so the remove method can find it by delegate and get
                // its cookie back.
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Scans the shared list and detaches at most one sink per call. If the list is null or no
        /// sink matches, the call returns without effect.
        /// </summary>
        public void remove_Open(MSProject._EProjectDoc_OpenEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // A null list means nothing is subscribed: Init has not run yet, or the last sink
                // was already removed.
                if ((this.m_aEventSinkHelpers != null))
                {
                    // The count is taken before any removal. The loop stops right after removing,
                    // so the stale count is never used to index the shortened list.
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    // With an empty list the do-while body would index element 0, so this check
                    // skips the loop instead.
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Only sinks whose Open field is set can match, so a BeforeClose sink
                            // holding the same delegate object is left alone. Delegate.Equals
                            // compares target and method, so a new delegate made from the same
                            // method and object still matches the stored one.
                            if (((sink.m_OpenDelegate != null) 
                                        && ((Delegate)sink.m_OpenDelegate).Equals(((Delegate)handler))))
                            {
                                // The sink leaves the list before Unadvise is called. The cookie
                                // used comes from the sink that Advise returned it for.
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // numSinks is the count before removal, so 1 means the list is now
                                // empty. Example: with Open and Calculate subscribed, removing
                                // Open sees 2 and keeps the connection point; removing Calculate
                                // afterwards sees 1 and tears down.
                                if ((numSinks == 1))
                                {
                                    // After the connection point is released and both fields are
                                    // set to null, the next add on any event runs Init again.
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                // Stops at the first match, so a duplicate subscription of the
                                // same handler stays until another remove call.
                                break;
                            }

                            // Moves to the next sink only when the current one did not match.
                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                // Released in finally so an exception from Unadvise or ReleaseComObject does not
                // leave the monitor held.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, but the handler goes into m_BeforeCloseDelegate, so only
        /// BeforeClose calls reach it.
        /// </summary>
        public void add_BeforeClose(MSProject._EProjectDoc_BeforeCloseEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_BeforeCloseDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching only sinks whose BeforeClose field is set.
        /// </summary>
        public void remove_BeforeClose(MSProject._EProjectDoc_BeforeCloseEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_BeforeCloseDelegate != null) 
                                        && ((Delegate)sink.m_BeforeCloseDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, storing the handler in m_BeforeSaveDelegate.
        /// </summary>
        public void add_BeforeSave(MSProject._EProjectDoc_BeforeSaveEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_BeforeSaveDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching on m_BeforeSaveDelegate. It also releases the
        /// connection point when the removed sink was the last of any kind.
        /// </summary>
        public void remove_BeforeSave(MSProject._EProjectDoc_BeforeSaveEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_BeforeSaveDelegate != null) 
                                        && ((Delegate)sink.m_BeforeSaveDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, storing the handler in m_BeforePrintDelegate.
        /// </summary>
        public void add_BeforePrint(MSProject._EProjectDoc_BeforePrintEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_BeforePrintDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching on m_BeforePrintDelegate.
        /// </summary>
        public void remove_BeforePrint(MSProject._EProjectDoc_BeforePrintEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_BeforePrintDelegate != null) 
                                        && ((Delegate)sink.m_BeforePrintDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, storing the handler in m_CalculateDelegate.
        /// </summary>
        public void add_Calculate(MSProject._EProjectDoc_CalculateEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_CalculateDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching on m_CalculateDelegate.
        /// </summary>
        public void remove_Calculate(MSProject._EProjectDoc_CalculateEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_CalculateDelegate != null) 
                                        && ((Delegate)sink.m_CalculateDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, storing the handler in m_ChangeDelegate.
        /// </summary>
        public void add_Change(MSProject._EProjectDoc_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching on m_ChangeDelegate.
        /// </summary>
        public void remove_Change(MSProject._EProjectDoc_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_ChangeDelegate != null) 
                                        && ((Delegate)sink.m_ChangeDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, storing the handler in m_ActivateDelegate.
        /// </summary>
        public void add_Activate(MSProject._EProjectDoc_ActivateEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_ActivateDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching on m_ActivateDelegate.
        /// </summary>
        public void remove_Activate(MSProject._EProjectDoc_ActivateEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_ActivateDelegate != null) 
                                        && ((Delegate)sink.m_ActivateDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Open, storing the handler in m_DeactivateDelegate.
        /// </summary>
        public void add_Deactivate(MSProject._EProjectDoc_DeactivateEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }

                MSProject._EProjectDoc_SinkHelper sink = new MSProject._EProjectDoc_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sink, out cookie);
                sink.m_dwCookie = cookie;
                sink.m_DeactivateDelegate = handler;
                this.m_aEventSinkHelpers.Add(sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same scan as remove_Open, matching on m_DeactivateDelegate.
        /// </summary>
        public void remove_Deactivate(MSProject._EProjectDoc_DeactivateEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int numSinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < numSinks))
                    {
                        do
                        {
                            MSProject._EProjectDoc_SinkHelper sink = ((MSProject._EProjectDoc_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sink.m_DeactivateDelegate != null) 
                                        && ((Delegate)sink.m_DeactivateDelegate).Equals(((Delegate)handler))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                if ((numSinks == 1))
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }

                                break;
                            }

                            index = (index + 1);
                        }
                        while ((index < numSinks));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// No COM call happens here; the lookup waits until the first add. The cast throws
        /// InvalidCastException if sender does not implement IConnectionPointContainer.
        /// </summary>
        public _EProjectDoc_EventProvider(System.Object sender)
        {
            this.m_ConnectionPointContainer = ((ComTypes.IConnectionPointContainer)(sender));
        }

        /// <summary>
        /// Runs the finalization logic directly, then tells the garbage collector not to run it
        /// again.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            // Coming after Finalize, this keeps the runtime from finalizing the object a second
            // time once Dispose has done the work.
            System.GC.SuppressFinalize(this);
        }
    }
}
