/*
 * Receives the application-level event calls that a COM event source makes through the
 * _EProjectApp interface and hands each one to a .NET delegate. Each of the fourteen event methods
 * checks its own delegate field and calls it only when that field is set, so an event with no
 * delegate returns without effect. In the methods that take a cancel flag, the flag is passed by
 * ref, so a value the delegate writes goes back to the COM caller.
 */
namespace MSProject
{
    using System.Runtime.InteropServices;

    using ComTypes = System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// FHidden hides the class in an exported type library, and ClassInterfaceType.None stops a
    /// class interface from being generated, so COM reaches the object only through _EProjectApp.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _EProjectApp_SinkHelper : _EProjectApp
    {
        /// <summary>
        /// All fourteen delegate fields start null and are public, so whoever builds the sink sets
        /// the ones it wants. A method whose field is still null returns without doing anything.
        /// </summary>
        public _EProjectApp_NewProjectEventHandler m_NewProjectDelegate = null;
        public _EProjectApp_ProjectBeforeTaskDeleteEventHandler m_ProjectBeforeTaskDeleteDelegate = null;
        public _EProjectApp_ProjectBeforeResourceDeleteEventHandler m_ProjectBeforeResourceDeleteDelegate = null;
        public _EProjectApp_ProjectBeforeAssignmentDeleteEventHandler m_ProjectBeforeAssignmentDeleteDelegate = null;
        public _EProjectApp_ProjectBeforeTaskChangeEventHandler m_ProjectBeforeTaskChangeDelegate = null;
        public _EProjectApp_ProjectBeforeResourceChangeEventHandler m_ProjectBeforeResourceChangeDelegate = null;
        public _EProjectApp_ProjectBeforeAssignmentChangeEventHandler m_ProjectBeforeAssignmentChangeDelegate = null;
        public _EProjectApp_ProjectBeforeTaskNewEventHandler m_ProjectBeforeTaskNewDelegate = null;
        public _EProjectApp_ProjectBeforeResourceNewEventHandler m_ProjectBeforeResourceNewDelegate = null;
        public _EProjectApp_ProjectBeforeAssignmentNewEventHandler m_ProjectBeforeAssignmentNewDelegate = null;
        public _EProjectApp_ProjectBeforeCloseEventHandler m_ProjectBeforeCloseDelegate = null;
        public _EProjectApp_ProjectBeforePrintEventHandler m_ProjectBeforePrintDelegate = null;
        public _EProjectApp_ProjectBeforeSaveEventHandler m_ProjectBeforeSaveDelegate = null;
        public _EProjectApp_ProjectCalculateEventHandler m_ProjectCalculateDelegate = null;
        /// <summary>
        /// Holds the connection cookie for this sink. It is public so the code that advises the
        /// sink can store the cookie here and read it back for Unadvise. The class itself only sets
        /// it to 0.
        /// </summary>
        public int m_dwCookie = 0;

        /// <summary>
        /// The constructor is internal, so only code in the same assembly can create a sink.
        /// </summary>
        internal _EProjectApp_SinkHelper()
        {
        }

        public void NewProject(MSProject.Project project)
        {
            // The null check keeps a call for an event with no handler from throwing
            // NullReferenceException.
            if ((this.m_NewProjectDelegate != null))
            {
                (this.m_NewProjectDelegate)(project);
            }
        }

        /// <summary>
        /// Because cancel is passed by ref, setting it to true in the delegate is seen by the COM
        /// caller. With no delegate the caller's value comes back unchanged.
        /// </summary>
        public void ProjectBeforeTaskDelete(MSProject.Task task, ref bool cancel)
        {
            if ((this.m_ProjectBeforeTaskDeleteDelegate != null))
            {
                (this.m_ProjectBeforeTaskDeleteDelegate)(task, ref cancel);
            }
        }

        public void ProjectBeforeResourceDelete(MSProject.Resource resource, ref bool cancel)
        {
            if ((this.m_ProjectBeforeResourceDeleteDelegate != null))
            {
                (this.m_ProjectBeforeResourceDeleteDelegate)(resource, ref cancel);
            }
        }

        public void ProjectBeforeAssignmentDelete(MSProject.Assignment assignment, ref bool cancel)
        {
            if ((this.m_ProjectBeforeAssignmentDeleteDelegate != null))
            {
                (this.m_ProjectBeforeAssignmentDeleteDelegate)(assignment, ref cancel);
            }
        }

        /// <summary>
        /// The task, field and newValue are passed on as they are. The helper does not check
        /// newValue against the field.
        /// </summary>
        public void ProjectBeforeTaskChange(MSProject.Task task, MSProject.PjField field, object newValue, ref bool cancel)
        {
            if ((this.m_ProjectBeforeTaskChangeDelegate != null))
            {
                (this.m_ProjectBeforeTaskChangeDelegate)(task, field, newValue, ref cancel);
            }
        }

        public void ProjectBeforeResourceChange(MSProject.Resource resource, MSProject.PjField field, object newValue, ref bool cancel)
        {
            if ((this.m_ProjectBeforeResourceChangeDelegate != null))
            {
                (this.m_ProjectBeforeResourceChangeDelegate)(resource, field, newValue, ref cancel);
            }
        }

        /// <summary>
        /// Assignment changes are keyed by PjAssignmentField, not the PjField used for tasks and
        /// resources.
        /// </summary>
        public void ProjectBeforeAssignmentChange(MSProject.Assignment assignment, MSProject.PjAssignmentField field, object newValue, ref bool cancel)
        {
            if ((this.m_ProjectBeforeAssignmentChangeDelegate != null))
            {
                (this.m_ProjectBeforeAssignmentChangeDelegate)(assignment, field, newValue, ref cancel);
            }
        }

        public void ProjectBeforeTaskNew(MSProject.Project project, ref bool cancel)
        {
            if ((this.m_ProjectBeforeTaskNewDelegate != null))
            {
                (this.m_ProjectBeforeTaskNewDelegate)(project, ref cancel);
            }
        }

        public void ProjectBeforeResourceNew(MSProject.Project project, ref bool cancel)
        {
            if ((this.m_ProjectBeforeResourceNewDelegate != null))
            {
                (this.m_ProjectBeforeResourceNewDelegate)(project, ref cancel);
            }
        }

        public void ProjectBeforeAssignmentNew(MSProject.Project project, ref bool cancel)
        {
            if ((this.m_ProjectBeforeAssignmentNewDelegate != null))
            {
                (this.m_ProjectBeforeAssignmentNewDelegate)(project, ref cancel);
            }
        }

        public void ProjectBeforeClose(MSProject.Project project, ref bool cancel)
        {
            if ((this.m_ProjectBeforeCloseDelegate != null))
            {
                (this.m_ProjectBeforeCloseDelegate)(project, ref cancel);
            }
        }

        public void ProjectBeforePrint(MSProject.Project project, ref bool cancel)
        {
            if ((this.m_ProjectBeforePrintDelegate != null))
            {
                (this.m_ProjectBeforePrintDelegate)(project, ref cancel);
            }
        }

        /// <summary>
        /// saveAsUi is passed by value, so only cancel can carry a result back.
        /// </summary>
        public void ProjectBeforeSave(MSProject.Project project, bool saveAsUi, ref bool cancel)
        {
            if ((this.m_ProjectBeforeSaveDelegate != null))
            {
                (this.m_ProjectBeforeSaveDelegate)(project, saveAsUi, ref cancel);
            }
        }

        /// <summary>
        /// Like NewProject, this event has no cancel flag and returns nothing to the caller.
        /// </summary>
        public void ProjectCalculate(MSProject.Project project)
        {
            if ((this.m_ProjectCalculateDelegate != null))
            {
                (this.m_ProjectCalculateDelegate)(project);
            }
        }
    }
}
