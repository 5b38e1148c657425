namespace MSProject
{
   using System.Threading;
   using System.Runtime.InteropServices;

   internal sealed partial class _EProjectApp_EventProvider
   {
      /// <summary>
      /// The teardown that Dispose runs: unadvises every sink still attached and releases the
      /// connection point, so that a later add connects again.
      /// </summary>
      public void Finalize()
      {
         Monitor.Enter(this);
         try 
         {
            if (m_ConnectionPoint != null)
            {
               foreach (_EProjectApp_SinkHelper pSink in m_aEventSinkHelpers)
               {
                  m_ConnectionPoint.Unadvise(pSink.m_dwCookie);
               }
               Marshal.ReleaseComObject(m_ConnectionPoint);
               m_ConnectionPoint = null;
               m_aEventSinkHelpers = null;
            }
         }
         finally 
         {
            Monitor.Exit(this);
         }
      }
   }
}
