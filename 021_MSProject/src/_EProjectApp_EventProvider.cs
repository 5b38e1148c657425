/*
 * Connects .NET delegates to a COM connection point, one COM subscription per handler. The
 * constructor only stores the container object. The first add_ call runs Init, which looks up the
 * connection point for the event interface and creates the list of sink helpers. Each add_ method
 * advises a new sink that holds its delegate and cookie. Each remove_ method unadvises the first
 * sink whose matching delegate field equals the argument; when that was the last sink, it releases
 * the connection point and nulls both fields so a later add_ starts again from Init. All add_ and
 * remove_ calls lock on the provider instance, which serialises access to the three shared fields.
 */
namespace MSProject
{
   using System;
   using System.Threading;
   using System.Runtime.InteropServices;
   using System.Collections;
   
   internal sealed partial class _EProjectApp_EventProvider : _EProjectApp_Event, System.IDisposable
   {
      /// <summary>
      /// Set once by the constructor and never cleared, so Init can look up the connection point
      /// again after it has been released.
      /// </summary>
      private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer
               m_ConnectionPointContainer;
      /// <summary>
      /// Holds one sink helper per successful add_ call, in the order they were added. It is null
      /// before the first add_ and again after the last matching remove_. Init creates it together
      /// with m_ConnectionPoint, and the last removal clears both.
      /// </summary>
      private ArrayList m_aEventSinkHelpers;
      /// <summary>
      /// Every sink, whatever delegate it carries, is advised on this one connection point.
      /// </summary>
      private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
            
      /// <summary>
      /// Called by an add_ method only while the lock is held and m_ConnectionPoint is null. It
      /// asks the container for the connection point whose interface ID is built from the 16-byte
      /// array, then starts an empty sink list. If FindConnectionPoint throws, neither field is
      /// assigned, and the exception reaches the add_ caller after its finally block releases the
      /// lock.
      /// </summary>
      private void Init()
      {
         System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
         Guid IID__EProjectApp_Event = new Guid(new byte[] {0xD0,0x97,0x75,0x7B,0x9F,0x0C, 
												            0xD0,0x11,0x8C,0x43,0x00,0xA0,0xC9,0x04,0xDC,0xD4});
         // The ID is passed by ref, and the connection point comes back through the out parameter.
         m_ConnectionPointContainer.FindConnectionPoint(ref IID__EProjectApp_Event, 
                                                        out pCP);
         m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)pCP;

         m_aEventSinkHelpers = new ArrayList();
      }
            
      /// <summary>
      /// The cast happens here, so an object that does not implement IConnectionPointContainer
      /// fails at construction with InvalidCastException. Nothing is connected until the first add_
      /// call.
      /// </summary>
      public _EProjectApp_EventProvider(object pContainer)
      {
         m_ConnectionPointContainer = 
            (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)pContainer;
      }
   
      /// <summary>
      /// Each call adds a separate subscription, even for a delegate that was already added. Adding
      /// the same handler twice advises two sinks with two cookies, and it then takes two
      /// remove_NewProject calls to drop both.
      /// </summary>
      public void add_NewProject(_EProjectApp_NewProjectEventHandler 
         NewProjectDelegate)
      {
         // Monitor.Enter is reentrant for the same thread and blocks other threads. So the null
         // check, Init and the list update below cannot interleave with another add_ or remove_ on
         // this instance.
         Monitor.Enter(this);
         try 
         {
            // A null connection point means either no add_ has run yet or the last subscription
            // was removed. In both cases the sink list must be rebuilt as well.
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            // Advise registers the sink with the COM source and returns a cookie that identifies
            // this one connection. The cookie is kept on the sink because Unadvise needs it later.
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_NewProjectDelegate = NewProjectDelegate;
            // The sink joins the list only after Advise has returned. A throwing Advise therefore
            // leaves no entry behind, though the connection point found by Init stays set.
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            // Exit in the finally block releases the lock even when Init or Advise throws.
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Removes at most one subscription: the first, in add order, whose NewProject delegate
      /// equals the argument. Only that field of each sink is compared. Nothing happens when the
      /// list is null or no sink matches.
      /// </summary>
      public void remove_NewProject(_EProjectApp_NewProjectEventHandler 
         NewProjectDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               // cnt is read once, before any removal. The break after RemoveAt ends the loop
               // before the shifted list is indexed again. Because cnt keeps the count from before
               // the removal, the check below can tell whether the list has just become empty.
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  // Delegate Equals compares target and method, and for combined delegates the
                  // whole invocation list. So a new delegate created over the same method and
                  // target still matches the one that was added.
                  if ((pSink.m_NewProjectDelegate != null) && 
                      (pSink.m_NewProjectDelegate.Equals(NewProjectDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     // Since cnt predates RemoveAt, cnt == 1 means the list has just been emptied.
                     // With one subscription, cnt is 1 and the connection point is released. With
                     // three, cnt is 3 and the connection point stays for the remaining two.
                     if (cnt == 1)
                     {
                        // ReleaseComObject drops the runtime wrapper's reference. Nulling both
                        // fields then makes the next add_ run Init again and look the connection
                        // point up anew.
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Uses the same scheme as add_NewProject, storing the handler in the sink's
      /// ProjectBeforeTaskDelete field. That field alone is what remove_ProjectBeforeTaskDelete
      /// compares.
      /// </summary>
      public void add_ProjectBeforeTaskDelete(_EProjectApp_ProjectBeforeTaskDeleteEventHandler 
         ProjectBeforeTaskDeleteDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeTaskDeleteDelegate = ProjectBeforeTaskDeleteDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Each add_ method sets only its own delegate field on the sink it creates. So a handler
      /// registered through a different add_ method is never matched by this field comparison.
      /// </summary>
      public void remove_ProjectBeforeTaskDelete(_EProjectApp_ProjectBeforeTaskDeleteEventHandler 
         ProjectBeforeTaskDeleteDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeTaskDeleteDelegate != null) && 
                      (pSink.m_ProjectBeforeTaskDeleteDelegate.Equals(ProjectBeforeTaskDeleteDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Example: after add_ProjectBeforeTaskDelete(h1) and add_ProjectBeforeResourceDelete(h2),
      /// the list holds two sinks on the one connection point, each advised separately with its own
      /// cookie.
      /// </summary>
      public void add_ProjectBeforeResourceDelete(_EProjectApp_ProjectBeforeResourceDeleteEventHandler 
         ProjectBeforeResourceDeleteDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeResourceDeleteDelegate = ProjectBeforeResourceDeleteDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Continuing that example, removing h2 finds it at index 1 with cnt 2. Only h2's cookie is
      /// unadvised, and the connection point is kept for h1.
      /// </summary>
      public void remove_ProjectBeforeResourceDelete(_EProjectApp_ProjectBeforeResourceDeleteEventHandler 
         ProjectBeforeResourceDeleteDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeResourceDeleteDelegate != null) && 
                      (pSink.m_ProjectBeforeResourceDeleteDelegate.Equals(ProjectBeforeResourceDeleteDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// A null handler is still advised and listed. However, no remove_ call can match it later,
      /// because the matching test skips sinks whose field is null.
      /// </summary>
      public void add_ProjectBeforeAssignmentDelete(_EProjectApp_ProjectBeforeAssignmentDeleteEventHandler 
         ProjectBeforeAssignmentDeleteDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeAssignmentDeleteDelegate = ProjectBeforeAssignmentDeleteDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// The search runs in add order. With the same handler added twice, the earlier sink and its
      /// cookie are removed first.
      /// </summary>
      public void remove_ProjectBeforeAssignmentDelete(_EProjectApp_ProjectBeforeAssignmentDeleteEventHandler 
         ProjectBeforeAssignmentDeleteDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeAssignmentDeleteDelegate != null) && 
                      (pSink.m_ProjectBeforeAssignmentDeleteDelegate.Equals(ProjectBeforeAssignmentDeleteDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// The lock is taken on the provider instance itself. Any other code that locks this object
      /// therefore waits for these calls and can delay them.
      /// </summary>
      public void add_ProjectBeforeTaskChange(_EProjectApp_ProjectBeforeTaskChangeEventHandler 
         ProjectBeforeTaskChangeDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeTaskChangeDelegate = ProjectBeforeTaskChangeDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// When the list is null, as before the first add_ or after the last removal, the method
      /// returns without touching the connection point.
      /// </summary>
      public void remove_ProjectBeforeTaskChange(_EProjectApp_ProjectBeforeTaskChangeEventHandler 
         ProjectBeforeTaskChangeDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeTaskChangeDelegate != null) && 
                      (pSink.m_ProjectBeforeTaskChangeDelegate.Equals(ProjectBeforeTaskChangeDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Trace of a first call: the lock is taken, m_ConnectionPoint is null so Init fills both
      /// fields, Advise returns a cookie, and the sink is listed. A second call skips Init and
      /// reuses the connection point.
      /// </summary>
      public void add_ProjectBeforeResourceChange(_EProjectApp_ProjectBeforeResourceChangeEventHandler 
         ProjectBeforeResourceChangeDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeResourceChangeDelegate = ProjectBeforeResourceChangeDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Removing the only subscription: cnt is 1 and index 0 matches, so the list is emptied and
      /// the cookie unadvised. Then the connection point is released and both fields are set to
      /// null.
      /// </summary>
      public void remove_ProjectBeforeResourceChange(_EProjectApp_ProjectBeforeResourceChangeEventHandler 
         ProjectBeforeResourceChangeDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeResourceChangeDelegate != null) && 
                      (pSink.m_ProjectBeforeResourceChangeDelegate.Equals(ProjectBeforeResourceChangeDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// After a full removal, the nulled fields make this call run Init again. The new
      /// subscription goes onto a freshly looked-up connection point and a new list.
      /// </summary>
      public void add_ProjectBeforeAssignmentChange(_EProjectApp_ProjectBeforeAssignmentChangeEventHandler 
         ProjectBeforeAssignmentChangeDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeAssignmentChangeDelegate = ProjectBeforeAssignmentChangeDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Exceptions from Unadvise or ReleaseComObject propagate to the caller. The finally block
      /// still releases the lock.
      /// </summary>
      public void remove_ProjectBeforeAssignmentChange(_EProjectApp_ProjectBeforeAssignmentChangeEventHandler 
         ProjectBeforeAssignmentChangeDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeAssignmentChangeDelegate != null) && 
                      (pSink.m_ProjectBeforeAssignmentChangeDelegate.Equals(ProjectBeforeAssignmentChangeDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Each sink keeps its own cookie, but removal finds sinks by delegate, never by cookie. The
      /// caller must pass the same handler value it added.
      /// </summary>
      public void add_ProjectBeforeTaskNew(_EProjectApp_ProjectBeforeTaskNewEventHandler 
         ProjectBeforeTaskNewDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeTaskNewDelegate = ProjectBeforeTaskNewDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// The cast assumes each list entry is a _EProjectApp_SinkHelper, which holds for every entry
      /// that the add_ methods put in the list.
      /// </summary>
      public void remove_ProjectBeforeTaskNew(_EProjectApp_ProjectBeforeTaskNewEventHandler 
         ProjectBeforeTaskNewDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeTaskNewDelegate != null) && 
                      (pSink.m_ProjectBeforeTaskNewDelegate.Equals(ProjectBeforeTaskNewDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Subscriptions from every add_ method share one list. The connection point stays in use as
      /// long as any subscription of any kind remains.
      /// </summary>
      public void add_ProjectBeforeResourceNew(_EProjectApp_ProjectBeforeResourceNewEventHandler 
         ProjectBeforeResourceNewDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeResourceNewDelegate = ProjectBeforeResourceNewDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Example: with a ProjectBeforeTaskNew sink at index 0 and handler h at index 1, removing h
      /// sees cnt 2. It removes index 1 and unadvises its cookie, leaving one sink and the
      /// connection point in place.
      /// </summary>
      public void remove_ProjectBeforeResourceNew(_EProjectApp_ProjectBeforeResourceNewEventHandler 
         ProjectBeforeResourceNewDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeResourceNewDelegate != null) && 
                      (pSink.m_ProjectBeforeResourceNewDelegate.Equals(ProjectBeforeResourceNewDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// The list is an ArrayList, so entries are stored as object. This is why each remove_ method
      /// casts them back to the sink type.
      /// </summary>
      public void add_ProjectBeforeAssignmentNew(_EProjectApp_ProjectBeforeAssignmentNewEventHandler 
         ProjectBeforeAssignmentNewDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeAssignmentNewDelegate = ProjectBeforeAssignmentNewDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// A match with cnt == 1 means the single remaining sink was the one just removed. Releasing
      /// the connection point there never drops another listed subscription.
      /// </summary>
      public void remove_ProjectBeforeAssignmentNew(_EProjectApp_ProjectBeforeAssignmentNewEventHandler 
         ProjectBeforeAssignmentNewDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeAssignmentNewDelegate != null) && 
                      (pSink.m_ProjectBeforeAssignmentNewDelegate.Equals(ProjectBeforeAssignmentNewDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Apart from the list entry, the provider keeps no record of the sink; its cookie and
      /// delegate live on the sink itself.
      /// </summary>
      public void add_ProjectBeforeClose(_EProjectApp_ProjectBeforeCloseEventHandler 
         ProjectBeforeCloseDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeCloseDelegate = ProjectBeforeCloseDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Unadvise runs before ReleaseComObject, so the last cookie is handed back to the connection
      /// point while the wrapper is still referenced.
      /// </summary>
      public void remove_ProjectBeforeClose(_EProjectApp_ProjectBeforeCloseEventHandler 
         ProjectBeforeCloseDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeCloseDelegate != null) && 
                      (pSink.m_ProjectBeforeCloseDelegate.Equals(ProjectBeforeCloseDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// If two threads add at once, the first runs Init under the lock. The second then finds
      /// m_ConnectionPoint already set and advises on the same connection point.
      /// </summary>
      public void add_ProjectBeforePrint(_EProjectApp_ProjectBeforePrintEventHandler 
         ProjectBeforePrintDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforePrintDelegate = ProjectBeforePrintDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// A remove_ call never runs Init, so calling it before any add_ does not connect to the COM
      /// source.
      /// </summary>
      public void remove_ProjectBeforePrint(_EProjectApp_ProjectBeforePrintEventHandler 
         ProjectBeforePrintDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforePrintDelegate != null) && 
                      (pSink.m_ProjectBeforePrintDelegate.Equals(ProjectBeforePrintDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// Through the listed sink, the provider keeps a reference to the delegate and its target
      /// until the matching remove_ call takes the sink out of the list.
      /// </summary>
      public void add_ProjectBeforeSave(_EProjectApp_ProjectBeforeSaveEventHandler 
         ProjectBeforeSaveDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectBeforeSaveDelegate = ProjectBeforeSaveDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Matching is by delegate equality, so passing a different handler that merely does the same
      /// work removes nothing.
      /// </summary>
      public void remove_ProjectBeforeSave(_EProjectApp_ProjectBeforeSaveEventHandler 
         ProjectBeforeSaveDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectBeforeSaveDelegate != null) && 
                      (pSink.m_ProjectBeforeSaveDelegate.Equals(ProjectBeforeSaveDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }
      
      /// <summary>
      /// On success, every add_ method leaves both m_ConnectionPoint and m_aEventSinkHelpers
      /// non-null. The remove_ methods rely on this when they call Unadvise for a listed sink.
      /// </summary>
      public void add_ProjectCalculate(_EProjectApp_ProjectCalculateEventHandler 
         ProjectCalculateDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint == null)
            {
               Init();
            }
            _EProjectApp_SinkHelper pSink = new _EProjectApp_SinkHelper();
            Int32 cookie;
            m_ConnectionPoint.Advise(pSink, out cookie);
            pSink.m_dwCookie = cookie;
            pSink.m_ProjectCalculateDelegate = ProjectCalculateDelegate;
            m_aEventSinkHelpers.Add(pSink);
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }

      /// <summary>
      /// Example: with one handler added twice for Calculate and no other subscriptions, the first
      /// call sees cnt 2 and removes index 0. The second sees cnt 1, removes the last sink and also
      /// releases the connection point.
      /// </summary>
      public void remove_ProjectCalculate(_EProjectApp_ProjectCalculateEventHandler 
         ProjectCalculateDelegate)
      {
         Monitor.Enter(this);
         try 
         {
            if (m_aEventSinkHelpers != null)
            {
               for (int index = 0, cnt = m_aEventSinkHelpers.Count; 
                    index < cnt; index++)
               {
                  _EProjectApp_SinkHelper pSink = 
                     (_EProjectApp_SinkHelper)m_aEventSinkHelpers[index];
                  if ((pSink.m_ProjectCalculateDelegate != null) && 
                      (pSink.m_ProjectCalculateDelegate.Equals(ProjectCalculateDelegate)))
                  {
                     m_aEventSinkHelpers.RemoveAt(index);
                     m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
                     if (cnt == 1)
                     {
                        Marshal.ReleaseComObject(m_ConnectionPoint);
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
            Monitor.Exit(this);
         }
      }


      /// <summary>
      /// Calls Finalize directly, then tells the garbage collector not to run the finalizer again
      /// for this object.
      /// </summary>
      public void Dispose()
      {
         this.Finalize();
         GC.SuppressFinalize(this);
      }
   }

}
