namespace MSProject
{
    using System.Runtime.InteropServices;

    internal sealed partial class _EProjectDoc_EventProvider
    {
        /// <summary>
        /// The teardown that Dispose runs: unadvises every sink still attached and releases the
        /// connection point, so that a later add_ call connects again.
        /// </summary>
        public void Finalize()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint != null))
                {
                    foreach (MSProject._EProjectDoc_SinkHelper sink in this.m_aEventSinkHelpers)
                    {
                        this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    }

                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
