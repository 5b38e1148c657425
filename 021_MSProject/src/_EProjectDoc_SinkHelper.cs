/*
 * Receives the document-level event calls that a COM source makes through _EProjectDoc and
 * forwards each one to a .NET delegate. _EProjectDoc_EventProvider creates one sink per added
 * handler. It sets exactly one delegate field and, after Advise, the cookie, then finds the sink
 * again by that field on removal. None of the eight methods carries a cancel flag: each only
 * passes the project on.
 */
namespace MSProject
{
    using System.Runtime.InteropServices;

    using ComTypes = System.Runtime.InteropServices.ComTypes;

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _EProjectDoc_SinkHelper : _EProjectDoc
    {
        /// <summary>
        /// For a sink made by the provider, only one of these eight fields is set. Calls from the
        /// COM source for the other seven events reach this sink too and end at their null checks.
        /// </summary>
        public _EProjectDoc_OpenEventHandler m_OpenDelegate = null;
        public _EProjectDoc_BeforeCloseEventHandler m_BeforeCloseDelegate = null;
        public _EProjectDoc_BeforeSaveEventHandler m_BeforeSaveDelegate = null;
        public _EProjectDoc_BeforePrintEventHandler m_BeforePrintDelegate = null;
        public _EProjectDoc_CalculateEventHandler m_CalculateDelegate = null;
        public _EProjectDoc_ChangeEventHandler m_ChangeDelegate = null;
        public _EProjectDoc_ActivateEventHandler m_ActivateDelegate = null;
        public _EProjectDoc_DeactivateEventHandler m_DeactivateDelegate = null;
        /// <summary>
        /// Set by the provider from the cookie Advise returns, and passed back to Unadvise when the
        /// sink is removed.
        /// </summary>
        public int m_dwCookie = 0;

        /// <summary>
        /// Internal, so sinks can only be created in this assembly, as the provider's add methods
        /// do.
        /// </summary>
        internal _EProjectDoc_SinkHelper()
        {
        }

        public void Open(MSProject.Project project)
        {
            if ((this.m_OpenDelegate != null))
            {
                (this.m_OpenDelegate)(project);
            }
        }

        /// <summary>
        /// Unlike the application-level ProjectBeforeClose, this event gives the handler no cancel
        /// flag, so it cannot stop the close.
        /// </summary>
        public void BeforeClose(MSProject.Project project)
        {
            if ((this.m_BeforeCloseDelegate != null))
            {
                (this.m_BeforeCloseDelegate)(project);
            }
        }

        public void BeforeSave(MSProject.Project project)
        {
            if ((this.m_BeforeSaveDelegate != null))
            {
                (this.m_BeforeSaveDelegate)(project);
            }
        }

        public void BeforePrint(MSProject.Project project)
        {
            if ((this.m_BeforePrintDelegate != null))
            {
                (this.m_BeforePrintDelegate)(project);
            }
        }

        public void Calculate(MSProject.Project project)
        {
            if ((this.m_CalculateDelegate != null))
            {
                (this.m_CalculateDelegate)(project);
            }
        }

        /// <summary>
        /// Only the project is passed; nothing tells the handler which field changed.
        /// </summary>
        public void Change(MSProject.Project project)
        {
            if ((this.m_ChangeDelegate != null))
            {
                (this.m_ChangeDelegate)(project);
            }
        }

        public void Activate(MSProject.Project project)
        {
            if ((this.m_ActivateDelegate != null))
            {
                (this.m_ActivateDelegate)(project);
            }
        }

        public void Deactivate(MSProject.Project project)
        {
            if ((this.m_DeactivateDelegate != null))
            {
                (this.m_DeactivateDelegate)(project);
            }
        }
    }
}
