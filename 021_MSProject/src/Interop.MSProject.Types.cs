#pragma warning disable 1591

[assembly: System.Runtime.CompilerServices.InternalsVisibleTo("SytaVan.Tests")]

namespace MSProject
{
    using System.Runtime.InteropServices;

    // Microsoft Project's types that the other files name: only as parameter and property types,
    // so they are declared without members.
    public interface Application { }
    public interface Project { }
    public interface Task { }
    public interface Resource { }
    public interface Assignment { }
    public interface Pane { }
    public interface Period { }
    public interface WeekDays { }
    public interface PayRates { }
    public interface Shift { }
    public interface Month { }
    public interface Months { }

    public enum PjField { }
    public enum PjAssignmentField { }

    /// <summary>
    /// File format of SaveAs; pjMPP, Microsoft Project's own, is the default.
    /// </summary>
    public enum PjFileFormat
    {
        pjMPP = 0,
    }

    /// <summary>
    /// Events of the application, bridged from its connection point by _EProjectApp_EventProvider.
    /// </summary>
    [ComVisible(false)]
    [ComEventInterface(typeof(_EProjectApp), typeof(_EProjectApp_EventProvider))]
    public interface _EProjectApp_Event { }

    /// <summary>
    /// Events of a project document, bridged from its connection point by _EProjectDoc_EventProvider.
    /// </summary>
    [ComVisible(false)]
    [ComEventInterface(typeof(_EProjectDoc), typeof(_EProjectDoc_EventProvider))]
    public interface _EProjectDoc_Event { }
}
