#pragma warning disable 1591

namespace MSProject
{
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Defines the appearance of the bar, as an area chart or as a step.
    /// </summary>
    [Guid("492B45C0-922E-11CF-982C-00AA00322803")]
    public enum PjResourceGraphStyle
    {
        
        /// <summary>
        /// Display as a bar.
        /// </summary>
        pjBar = 0,
        
        /// <summary>
        /// Display as an area.
        /// </summary>
        pjArea = 1,
        
        /// <summary>
        /// Display as a step.
        /// </summary>
        pjStep = 2,
        
        /// <summary>
        /// Display as a graph.
        /// </summary>
        pjLineGraph = 3,
        
        /// <summary>
        /// Display as a step line.
        /// </summary>
        pjStepLine = 4,
        
        /// <summary>
        /// Do not display at all.
        /// </summary>
        pjDoNotShow = 5,
    }
    
    /// <summary>
    /// Defines the scale for a resource timescaled data request.
    /// </summary>
    [Guid("8CAA8FB0-0119-11D0-8205-00AA004428A2")]
    public enum PjResourceTimescaledData
    {
        /// <summary>
        /// Scheduled work.
        /// </summary>
        pjResourceTimescaledWork = 13,
        
        pjResourceTimescaledRegularWork = 38,
        
        pjResourceTimescaledOvertimeWork = 16,
        
        /// <summary>
        /// Actual work.
        /// </summary>
        pjResourceTimescaledActualWork = 14,
        
        pjResourceTimescaledActualOvertimeWork = 39,
        
        pjResourceTimescaledCumulativeWork = 41,
        
        /// <summary>
        /// Baseline work.
        /// </summary>
        pjResourceTimescaledBaselineWork = 15,
        
        pjResourceTimescaledOverallocation = 42,
        
        pjResourceTimescaledPercentAllocation = 43,
        
        pjResourceTimescaledPeakUnits = 26,
        
        pjResourceTimescaledRemainingAvailability = 44,
        
        /// <summary>
        /// Scheduled cost.
        /// </summary>
        pjResourceTimescaledCost = 12,
        
        /// <summary>
        /// Actual cost.
        /// </summary>
        pjResourceTimescaledActualCost = 11,
        
        /// <summary>
        /// Baseline cost.
        /// </summary>
        pjResourceTimescaledBaselineCost = 17,
        
        pjResourceTimescaledCumulativeCost = 50,
        
        pjResourceTimescaledBCWS = 51,
        
        pjResourceTimescaledBCWP = 52,
        
        pjResourceTimescaledACWP = 53,
        
        pjResourceTimescaledSV = 54,
        
        pjResourceTimescaledCV = 268,
        
        pjResourceTimescaledWorkAvailability = 45,
        
        /// <summary>
        /// Unit availability.
        /// </summary>
        pjResourceTimescaledUnitAvailability = 4,
    }
    
    /// <summary>
    /// Defines a list of resource types.
    /// </summary>
    [Guid("0228AF86-6E03-11D2-820F-00C04FB6F3DB")]
    public enum PjResourceTypes
    {
        
        /// <summary>
        /// Work.
        /// </summary>
        pjResourceTypeWork = 0,
        
        /// <summary>
        /// Material.
        /// </summary>
        pjResourceTypeMaterial = 1,
    }
    
    /// <summary>
    /// Defines the row size constant for the columns.
    /// </summary>
    [Guid("884629FE-0C0F-11D3-89DA-00C04F68FE38")]
    public enum PjRowColSize
    {
        
        /// <summary>
        /// The column width is set to display the longest entry in the column.
        /// </summary>
        pjSizeBestFit = 0,
        
        /// <summary>
        /// The column width is fixed.
        /// </summary>
        pjSizeFixed = 1,
    }
    
    /// <summary>
    /// Defines the fields that can be saved as baseline fields.
    /// </summary>
    [Guid("31205000-922F-11CF-982C-00AA00322803")]
    public enum PjSaveBaselineFrom
    {
        
        pjCopyCurrent = 0,
        
        pjCopyBaseline = 1,
        
        /// <summary>
        /// Start / Finish1
        /// </summary>
        pjCopyStart_Finish1 = 2,
        
        /// <summary>
        /// Start / Finish2
        /// </summary>
        pjCopyStart_Finish2 = 3,
        
        /// <summary>
        /// Start / Finish3
        /// </summary>
        pjCopyStart_Finish3 = 4,
        
        /// <summary>
        /// Start / Finish4
        /// </summary>
        pjCopyStart_Finish4 = 5,
        
        /// <summary>
        /// Start / Finish5
        /// </summary>
        pjCopyStart_Finish5 = 6,
        
        /// <summary>
        /// Start / Finish6
        /// </summary>
        pjCopyStart_Finish6 = 7,
        
        /// <summary>
        /// Start / Finish7
        /// </summary>
        pjCopyStart_Finish7 = 8,
        
        /// <summary>
        /// Start / Finish8
        /// </summary>
        pjCopyStart_Finish8 = 9,
        
        /// <summary>
        /// Start / Finish9
        /// </summary>
        pjCopyStart_Finish9 = 10,
        
        /// <summary>
        /// Start / Finish10
        /// </summary>
        pjCopyStart_Finish10 = 11,
    }
    
    /// <summary>
    /// Defines the baseline fields that can be saved as start and finish dates.
    /// </summary>
    [Guid("6FBF5C10-922F-11CF-982C-00AA00322803")]
    public enum PjSaveBaselineTo
    {
        
        pjIntoBaseline = 0,
        
        /// <summary>
        /// Start / Finish1
        /// </summary>
        pjIntoStart_Finish1 = 1,
        
        /// <summary>
        /// Start / Finish2
        /// </summary>
        pjIntoStart_Finish2 = 2,
        
        /// <summary>
        /// Start / Finish3
        /// </summary>
        pjIntoStart_Finish3 = 3,
        
        /// <summary>
        /// Start / Finish4
        /// </summary>
        pjIntoStart_Finish4 = 4,
        
        /// <summary>
        /// Start / Finish5
        /// </summary>
        pjIntoStart_Finish5 = 5,
        
        /// <summary>
        /// Start / Finish6
        /// </summary>
        pjIntoStart_Finish6 = 6,
        
        /// <summary>
        /// Start / Finish7
        /// </summary>
        pjIntoStart_Finish7 = 7,
        
        /// <summary>
        /// Start / Finish8
        /// </summary>
        pjIntoStart_Finish8 = 8,
        
        /// <summary>
        /// Start / Finish9
        /// </summary>
        pjIntoStart_Finish9 = 9,
        
        /// <summary>
        /// Start / Finish10
        /// </summary>
        pjIntoStart_Finish10 = 10,
    }
    
    /// <summary>
    /// Defines constants indicating if an operation should be performed automatically, if the user should be
    /// prompted before proceeding, or if the operation should not be performed at all.
    /// </summary>
    [Guid("B8EBEA20-922E-11CF-982C-00AA00322803")]
    public enum PjSaveType
    {
        
        /// <summary>
        /// Do not perform the requested operation.
        /// </summary>
        pjDoNotSave = 0,
        
        /// <summary>
        /// Perform the requested operation.
        /// </summary>
        pjSave = 1,
        
        /// <summary>
        /// Prompt the user with the system dialog before taking any action.
        /// </summary>
        pjPromptSave = 2,
    }
    
    /// <summary>
    /// Defines the scheduling constraint for a project.
    /// </summary>
    [Guid("D9D2CD20-922F-11CF-982C-00AA00322803")]
    public enum PjScheduleProjectFrom
    {
        
        /// <summary>
        /// Schedule from the project start date.
        /// </summary>
        pjProjectStart = 1,
        
        /// <summary>
        /// Schedule from the project finish date.
        /// </summary>
        pjProjectFinish = 2,
    }
    
    /// <summary>
    /// Defines the shapes that can be put in the OptionsLayoutShape method.
    /// </summary>
    [Guid("75171E60-9230-11CF-982C-00AA00322803")]
    public enum PjShape
    {
        
        pjOLEObject = 1,
        
        pjLine = 2,
        
        pjArrow = 3,
        
        pjRectangle = 4,
        
        pjEllipse = 5,
        
        pjArc = 6,
        
        pjPolygon = 7,
        
        pjTextBox = 8,
    }
    
    /// <summary>
    /// Defines the subscribe constants for a project.
    /// </summary>
    [Guid("E466AEE0-9230-11CF-982C-00AA00322803")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum PjSubscribeAction
    {
        
        /// <summary>
        /// Disable updates from the publishing project.
        /// </summary>
        pjCancelSubscribe = 1,
        
        /// <summary>
        /// Update the subscriber with changes from the publisher.
        /// </summary>
        pjUpdateSubscriber = 2,
    }
    
    /// <summary>
    /// Defines the publish and subscribe format constants for a project.
    /// </summary>
    [Guid("17095A70-9231-11CF-982C-00AA00322803")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum PjSubscribeFormat
    {
        
        /// <summary>
        /// Subscribe to the selected data in text format.
        /// </summary>
        pjSubscribeToText = 1,
        
        /// <summary>
        /// Subscribe to the selected data in picture format.
        /// </summary>
        pjSubscribeToPicture = 2,
    }
    
    /// <summary>
    /// Defines how the summary task calculates the value of its field.
    /// </summary>
    [Guid("2D69D27E-0A57-11D3-8C21-00C04F72F323")]
    public enum PjSummaryCalc
    {
        
        pjCalcNone = 10,
        
        pjCalcFormula = 11,
        
        pjCalcRollupAverage = 4,
        
        pjCalcRollupAverageFirstSublevel = 5,
        
        pjCalcRollupCountAll = 2,
        
        pjCalcRollupCountFirstSublevel = 6,
        
        pjCalcRollupCountNonsummaries = 7,
        
        pjCalcRollupMax = 0,
        
        pjCalcRollupMin = 1,
        
        pjCalcRollupAnd = 1,
        
        pjCalcRollupOr = 0,
        
        pjCalcRollupSum = 3,
    }
    
    /// <summary>
    /// Defines the constraint for the task calculation.
    /// </summary>
    [Guid("ADB236E0-119D-11D0-A533-00A0C904DE55")]
    public enum PjTaskFixedType
    {
        
        /// <summary>
        /// Calculate the TaskFixedUnits field and duration from work and assignment units.
        /// </summary>
        pjFixedUnits = 0,
        
        /// <summary>
        /// Calculate the TaskFixedDur field and duration from work and assignment units.
        /// </summary>
        pjFixedDuration = 1,
        
        /// <summary>
        /// Calculate the TaskFixedWork field and duration from work and assignment units.
        /// </summary>
        pjFixedWork = 2,
    }
    
    /// <summary>
    /// Defines constants that identify task link type.
    /// </summary>
    [Guid("4F795040-9231-11CF-982C-00AA00322803")]
    public enum PjTaskLinkType
    {
        
        /// <summary>
        /// Finish-to-finish link.
        /// </summary>
        pjFinishToFinish = 0,
        
        /// <summary>
        /// Finish-to-start link.
        /// </summary>
        pjFinishToStart = 1,
        
        /// <summary>
        /// Start-to-finish link.
        /// </summary>
        pjStartToFinish = 2,
        
        /// <summary>
        /// Start-to-start link.
        /// </summary>
        pjStartToStart = 3,
    }
    
    /// <summary>
    /// Defines the scale for task timescaled data.
    /// </summary>
    [Guid("203B6610-0118-11D0-8205-00AA004428A2")]
    public enum PjTaskTimescaledData
    {
        
        /// <summary>
        /// Work.
        /// </summary>
        pjTaskTimescaledWork = 0,
        
        pjTaskTimescaledRegularWork = 166,
        
        pjTaskTimescaledOvertimeWork = 163,
        
        /// <summary>
        /// Actual work.
        /// </summary>
        pjTaskTimescaledActualWork = 2,
        
        pjTaskTimescaledActualOvertimeWork = 164,
        
        pjTaskTimescaledCumulativeWork = 176,
        
        /// <summary>
        /// Baseline work.
        /// </summary>
        pjTaskTimescaledBaselineWork = 1,
        
        pjTaskTimescaledOverallocation = 167,
        
        /// <summary>
        /// Cost.
        /// </summary>
        pjTaskTimescaledCost = 5,
        
        /// <summary>
        /// Fixed cost.
        /// </summary>
        pjTaskTimescaledFixedCost = 8,
        
        /// <summary>
        /// Actual cost.
        /// </summary>
        pjTaskTimescaledActualCost = 7,
        
        /// <summary>
        /// Baseline cost.
        /// </summary>
        pjTaskTimescaledBaselineCost = 6,
        
        pjTaskTimescaledCumulativeCost = 177,
        
        pjTaskTimescaledBCWS = 12,
        
        pjTaskTimescaledBCWP = 11,
        
        pjTaskTimescaledACWP = 120,
        
        pjTaskTimescaledSV = 13,
        
        pjTaskTimescaledCV = 83,
        
        pjTaskTimescaledPercentComplete = 32,
        
        pjTaskTimescaledCumulativePercentComplete = 240,
    }
    
    /// <summary>
    /// Defines how work values display in the team status pane.
    /// </summary>
    [Guid("24812930-860E-11D0-B6DC-00A0C904DE5C")]
    public enum PjTeamStatusCompletedWork
    {
        
        /// <summary>
        /// Total completed work for entire period.
        /// </summary>
        pjTotalForEntirePeriod = 0,
        
        /// <summary>
        /// Breakdown completed work by day.
        /// </summary>
        pjBrokenDownByDay = 1,
        
        /// <summary>
        /// Breakdown completed work by week.
        /// </summary>
        pjBrokenDownByWeek = 2,
    }
    
    /// <summary>
    /// Defines the text data origin.
    /// </summary>
    [Guid("B1CE2D80-7F02-11D0-930B-00A0C9044F54")]
    public enum PjTextFileOrigin
    {
        
        pjTextOriginWin = 0,
        
        pjTextOriginDOS = 1,
        
        pjTextOriginMac = 2,
        
        pjTextOriginUnicode = 3,
    }
    
    /// <summary>
    /// Defines constants specific to each view that identify the region to which you want to apply text styles.
    /// </summary>
    [Guid("669BA740-923B-11CF-982C-00AA00322803")]
    public enum PjTextItem
    {
        
        /// <summary>
        /// All tasks.
        /// </summary>
        pjAll = 0,
        
        /// <summary>
        /// Non-critical tasks.
        /// </summary>
        pjNoncritical = 1,
        
        /// <summary>
        /// Critical tasks.
        /// </summary>
        pjCritical = 2,
        
        /// <summary>
        /// Milestones.
        /// </summary>
        pjMilestone = 3,
        
        /// <summary>
        /// Summary tasks.
        /// </summary>
        pjSummary = 4,
        
        /// <summary>
        /// Project summary bar.
        /// </summary>
        pjProjectSummary = 5,
        
        /// <summary>
        /// Marked tasks.
        /// </summary>
        pjMarked = 6,
        
        /// <summary>
        /// Highlighted tasks.
        /// </summary>
        pjTaskFilterHighlight = 7,
        
        /// <summary>
        /// Rows.
        /// </summary>
        pjTaskRowColumnTitles = 8,
        
        /// <summary>
        /// Major timescale.
        /// </summary>
        pjGanttMajorTimescale = 9,
        
        /// <summary>
        /// Minor timescale.
        /// </summary>
        pjGanttMinorTimescale = 10,
        
        /// <summary>
        /// External tasks.
        /// </summary>
        pjGanttExternalTask = 16,
        
        pjBarTextLeft = 11,
        
        pjBarTextRight = 12,
        
        pjBarTextTop = 13,
        
        pjBarTextBottom = 14,
        
        pjBarTextInside = 15,
        
        pjCalendarMonthlyTitles = 8,
        
        pjCalendarExternalTask = 17,
        
        pjDailyTitles = 9,
        
        pjWeeklyTitles = 10,
        
        pjMonthPreviews = 11,
        
        pjDateBoxTopRight = 12,
        
        pjDateBoxTopLeft = 13,
        
        pjDateBoxBottomRight = 14,
        
        pjDateBoxBottomLeft = 15,
        
        pjTaskSheetExternalTask = 9,
        
        pjTaskUsageExternalTask = 11,
        
        /// <summary>
        /// Allocated resources.
        /// </summary>
        pjAllocated = 1,
        
        /// <summary>
        /// Overallocated resources.
        /// </summary>
        pjOverallocated = 2,
        
        pjGraphMajorTimescale = 3,
        
        pjGraphMinorTimescale = 4,
        
        pjTickLabels = 5,
        
        pjLegendLabels = 6,
        
        /// <summary>
        /// Highlighted resources.
        /// </summary>
        pjResourceFilterHighlight = 3,
        
        pjResourceRowColumnTitles = 4,
        
        pjTaskUsageAssignmentRow = 9,
        
        pjTaskMajorTimescale = 10,
        
        pjTaskMinorTimescale = 11,
        
        pjResourceUsageAssignmentRow = 5,
        
        pjResourceMajorTimescale = 6,
        
        pjResourceMinorTimescale = 7,
    }
    
    /// <summary>
    /// Defines the timescale unit.
    /// </summary>
    [Guid("39A7D7B0-923C-11CF-982C-001100322803")]
    public enum PjTimescaleUnit
    {
        
        pjTimescaleYears = 0,
        
        /// <summary>
        /// Timescale in quarters.
        /// </summary>
        pjTimescaleQuarters = 1,
        
        /// <summary>
        /// Timescale in months.
        /// </summary>
        pjTimescaleMonths = 2,
        
        /// <summary>
        /// Timescale in weeks.
        /// </summary>
        pjTimescaleWeeks = 3,
        
        /// <summary>
        /// Timescale in days.
        /// </summary>
        pjTimescaleDays = 4,
        
        /// <summary>
        /// Timescale in hours.
        /// </summary>
        pjTimescaleHours = 5,
        
        /// <summary>
        /// Timescale in minutes.
        /// </summary>
        pjTimescaleMinutes = 6,
        
        pjTimescaleThirdsOfMonths = 7,
        
        pjTimescaleHalfYears = 8,
        
        /// <summary>
        /// No timescale.
        /// </summary>
        pjTimescaleNone = 255,
    }
    
    /// <summary>
    /// Defines a list of timescaled data available for a PjTimescaledData method.
    /// </summary>
    [Guid("0AF8C240-923C-11CF-982C-00AA00322803")]
    public enum PjTimescaledData
    {
        
        /// <summary>
        /// Task or resource work.
        /// </summary>
        pjWork = 0,
        
        /// <summary>
        /// Task or resource cost.
        /// </summary>
        pjCost = 1,
        
        /// <summary>
        /// Cumulative work.
        /// </summary>
        pjCumulativeWork = 2,
        
        /// <summary>
        /// Cumulative cost.
        /// </summary>
        pjCumulativeCost = 3,
        
        /// <summary>
        /// Actual work.
        /// </summary>
        pjActualWork = 4,
        
        /// <summary>
        /// Actual overtime work.
        /// </summary>
        pjActualOvertimeWork = 5,
        
        /// <summary>
        /// Overtime work,
        /// </summary>
        pjOvertimeWork = 6,
        
        /// <summary>
        /// Baseline work.
        /// </summary>
        pjBaselineWork = 7,
        
        /// <summary>
        /// Overallocated work or cost.
        /// </summary>
        pjOverallocation = 8,
        
        /// <summary>
        /// Fixed cost.
        /// </summary>
        pjFixedCost = 9,
        
        /// <summary>
        /// Actual cost.
        /// </summary>
        pjActualCost = 10,
        
        /// <summary>
        /// Baseline cost.
        /// </summary>
        pjBaselineCost = 11,
        
        /// <summary>
        /// Regular work.
        /// </summary>
        pjRegularWork = 12,
        
        pjBCWS = 13,
        
        pjBCWP = 14,
        
        pjACWP = 15,
        
        pjSV = 16,
        
        pjCV = 17,
        
        pjPercentAllocation = 18,
        
        pjPeakUnits = 19,
        
        pjRemainingAvailability = 20,
        
        pjPctComplete = 21,
        
        pjCumPctComplete = 22,
        
        pjAllTaskRows = 23,
        
        pjAllResourceRows = 23,
        
        pjAllAssignmentRows = 24,
        
        pjUnitAvailability = 25,
        
        pjWorkAvailability = 26,
    }
    
    /// <summary>
    /// Defines constants that identify the various desired actions for toolbars.
    /// </summary>
    [Guid("7A4B6120-923C-11CF-982C-00AA00322803")]
    public enum PjToolbarAction
    {
        
        /// <summary>
        /// Toggle the visibility of the specified toolbar.
        /// </summary>
        pjToggle = 1,
        
        /// <summary>
        /// Delete the specified toolbar.
        /// </summary>
        pjDelete = 2,
        
        /// <summary>
        /// Reset the toolbar to its original state.
        /// </summary>
        pjReset = 2,
        
        /// <summary>
        /// Create a new toolbar.
        /// </summary>
        pjNew = 3,
        
        /// <summary>
        /// Copy toolbar buttons into an existing one.
        /// </summary>
        pjCopy = 4,
        
        /// <summary>
        /// Rename a toolbar.
        /// </summary>
        pjRename = 5,
        
        /// <summary>
        /// Show a toolbar.
        /// </summary>
        pjShow = 6,
        
        /// <summary>
        /// Hide a toolbar.
        /// </summary>
        pjHide = 7,
    }
    
    /// <summary>
    /// Defines the units of time.
    /// </summary>
    [Guid("C1CC3430-923C-11CF-982C-00AA00322803")]
    public enum PjUnit
    {
        
        /// <summary>
        /// Minute.
        /// </summary>
        pjMinute = 3,
        
        /// <summary>
        /// Hour.
        /// </summary>
        pjHour = 5,
        
        /// <summary>
        /// Day.
        /// </summary>
        pjDay = 7,
        
        /// <summary>
        /// Week.
        /// </summary>
        pjWeek = 9,
        
        /// <summary>
        /// Month.
        /// </summary>
        pjMonthUnit = 11,
    }
    
    /// <summary>
    /// Defines the value list type.
    /// </summary>
    [Guid("247EC60E-0C07-11D3-8C21-00C04F72F323")]
    public enum PjValueListItem
    {
        
        /// <summary>
        /// Value.
        /// </summary>
        pjValueListValue = 0,
        
        /// <summary>
        /// Description.
        /// </summary>
        pjValueListDescription = 1,
        
        /// <summary>
        /// Phonetics.
        /// </summary>
        pjValueListPhonetics = 2,
    }
    
    /// <summary>
    /// Defines vertical alignment constants.
    /// </summary>
    [Guid("79FB9EDC-A5C2-11D2-8BFC-00C04F72F323")]
    public enum PjVerticalAlignment
    {
        
        /// <summary>
        /// Align text to the top.
        /// </summary>
        pjTop = 0,
        
        /// <summary>
        /// Align text to the middle.
        /// </summary>
        pjMiddle = 1,
        
        /// <summary>
        /// Align text to the bottom.
        /// </summary>
        pjBottom = 2,
    }
    
    /// <summary>
    /// Defines the screen to be displayed.
    /// </summary>
    [Guid("115C05A0-9230-11CF-982C-00AA00322803")]
    public enum PjViewScreen
    {
        
        pjGantt = 1,
        
        pjNetworkDiagram = 2,
        
        pjRelationshipDiagram = 3,
        
        pjTaskForm = 4,
        
        pjTaskSheet = 5,
        
        pjResourceForm = 6,
        
        pjResourceSheet = 7,
        
        pjResourceGraph = 8,
        
        pjTaskDetailsForm = 10,
        
        pjTaskNameForm = 11,
        
        pjResourceNameForm = 12,
        
        pjCalendar = 13,
        
        pjTaskUsage = 14,
        
        pjResourceUsage = 15,
    }
    
    /// <summary>
    /// Defines the numbering system to be applied to WBS nodes.
    /// </summary>
    [Guid("48479C48-5337-11D2-AE57-00C04FB6F701")]
    public enum PjWBSSequence
    {
        
        /// <summary>
        /// Ordered numbers.
        /// </summary>
        pjWBSOrderedNumbers = 0,
        
        /// <summary>
        /// Ordered upper-case letters.
        /// </summary>
        pjWBSOrderedUppercaseLetters = 1,
        
        /// <summary>
        /// Ordered lower-case letters.
        /// </summary>
        pjWBSOrderedLowercaseLetters = 2,
        
        /// <summary>
        /// Unordered characters.
        /// </summary>
        pjWBSUnorderedCharacters = 3,
    }
    
    /// <summary>
    /// Defines the constant for the week label.
    /// </summary>
    [Guid("3B76FB00-923D-11CF-982C-00AA00322803")]
    public enum PjWeekLabel
    {
        
        /// <summary>
        /// Start of week day (mm/dd).
        /// </summary>
        pjWeekLabelWeek_mm_dd = 17,
        
        /// <summary>
        /// Start of week day (mm/dd/yy).
        /// </summary>
        pjWeekLabelWeek_mm_dd_yy = 16,
        
        /// <summary>
        /// Start of week day (m/dd).
        /// </summary>
        pjWeekLabelWeek_m_dd = 89,
        
        /// <summary>
        /// Start of week day (mmm dd).
        /// </summary>
        pjWeekLabelWeek_mmm_dd = 15,
        
        /// <summary>
        /// Start of week day (mmm dd, yyyy).
        /// </summary>
        pjWeekLabelWeek_mmm_dd_yyy = 13,
        
        /// <summary>
        /// Start of week day (mmmm dd).
        /// </summary>
        pjWeekLabelWeek_mmmm_dd = 14,
        
        /// <summary>
        /// Start of week day (mmmm dd, yyyy).
        /// </summary>
        pjWeekLabelWeek_mmmm_dd_yyyy = 12,
        
        /// <summary>
        /// Start of week day (dd/mm).
        /// </summary>
        pjWeekLabelWeek_di_mm_dd = 92,
        
        /// <summary>
        /// Start of week day (dd/m).
        /// </summary>
        pjWeekLabelWeek_di_m_dd = 99,
        
        /// <summary>
        /// Start of week day (dd mmm).
        /// </summary>
        pjWeekLabelWeek_di_mmm_dd = 95,
        
        /// <summary>
        /// Start of week day (dd/mm/yy).
        /// </summary>
        pjWeekLabelWeek_ddi_mm_dd = 91,
        
        /// <summary>
        /// Start of week day (dd/m/yy).
        /// </summary>
        pjWeekLabelWeek_ddi_m_dd = 98,
        
        /// <summary>
        /// Start of week day (dd mmm yy).
        /// </summary>
        pjWeekLabelWeek_ddi_mmm_dd = 94,
        
        /// <summary>
        /// Start of week day (ddd,dd/mm).
        /// </summary>
        pjWeekLabelWeek_ddd_mm_dd = 90,
        
        /// <summary>
        /// Start of week day (ddd,dd/mm/yy).
        /// </summary>
        pjWeekLabelWeek_ddd_mm_dd_yy = 100,
        
        /// <summary>
        /// Start of week day (ddd dd).
        /// </summary>
        pjWeekLabelWeek_ddd_dd = 88,
        
        /// <summary>
        /// Start of week day (ddd ww).
        /// </summary>
        pjWeekLabelWeek_ddd_ww = 103,
        
        /// <summary>
        /// Start of week day (ddd dd/m).
        /// </summary>
        pjWeekLabelWeek_ddd_m_dd = 97,
        
        /// <summary>
        /// Start of week day (ddd dd mmm).
        /// </summary>
        pjWeekLabelWeek_ddd_mmm_dd = 93,
        
        /// <summary>
        /// Start of week day (ddd dd mmm, yyyy).
        /// </summary>
        pjWeekLabelWeek_ddd_mmm_dd_yyy = 101,
        
        /// <summary>
        /// Start of week day (ddd dd mmmm).
        /// </summary>
        pjWeekLabelWeek_ddd_mmmm_dd = 96,
        
        /// <summary>
        /// Start of week day (ddd dd mmmm, yyyy).
        /// </summary>
        pjWeekLabelWeek_ddd_mmmm_dd_yyy = 102,
        
        /// <summary>
        /// Start of week day (dd).
        /// </summary>
        pjWeekLabelWeekDayOfMonth_dd = 87,
        
        /// <summary>
        /// Week number from project finish (w).
        /// </summary>
        pjWeekLabelWeekFromEnd_ww = 68,
        
        /// <summary>
        /// Week number from project finish (ww).
        /// </summary>
        pjWeekLabelWeekFromEnd_Www = 67,
        
        /// <summary>
        /// Week number from project finish (Week ww).
        /// </summary>
        pjWeekLabelWeekFromEnd_Week_ww = 43,
        
        /// <summary>
        /// Week number from project start (w).
        /// </summary>
        pjWeekLabelWeekFromStart_ww = 70,
        
        /// <summary>
        /// Week number from project start (ww).
        /// </summary>
        pjWeekLabelWeekFromStart_Www = 69,
        
        /// <summary>
        /// Week number from project start (Week ww).
        /// </summary>
        pjWeekLabelWeekFromStart_Week_ww = 42,
        
        /// <summary>
        /// Week number, due date (dd/ww).
        /// </summary>
        pjWeekLabelWeekNumber_dd_ww = 104,
        
        /// <summary>
        /// Week number (ww).
        /// </summary>
        pjWeekLabelWeekNumber_ww = 50,
        
        /// <summary>
        /// Don't use week dates for week labels.
        /// </summary>
        pjWeekLabelNoDateFormat = 35,
    }
    
    /// <summary>
    /// Defines days of the week.
    /// </summary>
    [Guid("F0985230-923C-11CF-982C-00AA00322803")]
    public enum PjWeekday
    {
        
        /// <summary>
        /// Sunday.
        /// </summary>
        pjSunday = 1,
        
        /// <summary>
        /// Monday.
        /// </summary>
        pjMonday = 2,
        
        /// <summary>
        /// Tuesday.
        /// </summary>
        pjTuesday = 3,
        
        /// <summary>
        /// Wednesday.
        /// </summary>
        pjWednesday = 4,
        
        /// <summary>
        /// Thursday.
        /// </summary>
        pjThursday = 5,
        
        /// <summary>
        /// Friday.
        /// </summary>
        pjFriday = 6,
        
        /// <summary>
        /// Saturday.
        /// </summary>
        pjSaturday = 7,
    }
    
    /// <summary>
    /// Defines constants that determine the state of a window.
    /// </summary>
    [Guid("1DAC7BB0-923E-11CF-982C-00AA00322803")]
    public enum PjWindowState
    {
        
        /// <summary>
        /// Display the window at its previous size.
        /// </summary>
        pjNormal = 1,
        
        /// <summary>
        /// Minimize the window.
        /// </summary>
        pjMinimized = 2,
        
        /// <summary>
        /// Maximize the window.
        /// </summary>
        pjMaximized = 3,
    }
    
    /// <summary>
    /// Defines constants representing the work contour type.
    /// </summary>
    [Guid("08368D50-5222-11D0-B6D8-00A0C904DE5C")]
    public enum PjWorkContourType
    {
        
        pjFlat = 0,
        
        pjBackLoaded = 1,
        
        pjFrontLoaded = 2,
        
        pjDoublePeak = 3,
        
        pjEarlyPeak = 4,
        
        pjLatePeak = 5,
        
        pjBell = 6,
        
        pjTurtle = 7,
        
        pjContour = 8,
    }
    
    /// <summary>
    /// Defines the workgroup messages.
    /// </summary>
    [Guid("853FDD10-7AEE-11D0-A089-00A0C904DD26")]
    public enum PjWorkgroupMessages
    {
        
        pjDefaultMessages = 0,
        
        pjNoWorkgroupMessages = 1,
        
        pjWorkgroupViaEmail = 2,
        
        pjWorkgroupViaWeb = 3,
        
        pjWorkgroupViaEmailAndWeb = 4,
    }
    
    /// <summary>
    /// Defines constants representing a Yes/No/Automatic response.
    /// </summary>
    [Guid("4AC50900-1348-11D0-98E1-00AA0051E224")]
    public enum PjYesNoAutomatic
    {
        
        /// <summary>
        /// No.
        /// </summary>
        pjNo = 0,
        
        /// <summary>
        /// Yes.
        /// </summary>
        pjYes = 1,
        
        /// <summary>
        /// Automatic.
        /// </summary>
        pjAuto = 2,
    }
    
    [ComImport()]
    [Guid("1019A320-508A-11CF-A49D-00AA00574C74")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("MSProject._EProjectDoc\0\0")]
    [DefaultMember("Name")]
    public class ProjectClass : _IProjectDoc, Project, _EProjectDoc_Event
    {
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6003)]
        public virtual extern void SaveAs([Optional()] [MarshalAs(UnmanagedType.Struct)] object Name, 
                    [Optional()] [DefaultParameterValue(PjFileFormat.pjMPP)] PjFileFormat Format, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object Backup, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object ReadOnly, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object TaskInformation, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object Filtered, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object Table, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object UserID, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object DatabasePassWord, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object FormatID, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object Map, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object ClearBaseline, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object ClearActuals, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object ClearResourceRates, 
                    [Optional()] [MarshalAs(UnmanagedType.Struct)] object ClearFixedCosts);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern void Activate();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(78)]
        public virtual extern void LevelClearDates();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(79)]
        public virtual extern void AppendNotes([MarshalAs(UnmanagedType.BStr)] string Value);
    }
    
    [ComImport()]
    [Guid("00020B01-0000-0000-C000-000000000046")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface Projects : System.Collections.IEnumerable
    {
        
        [DispId(65524)]
        Application Application
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(65524)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(65523)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(65523)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        [DispId(65525)]
        int Count
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(65525)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(65526)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Project Add([Optional()] [MarshalAs(UnmanagedType.Struct)] object DisplayProjectInfo, 
                        [Optional()] [MarshalAs(UnmanagedType.Struct)] object Template, 
                        [Optional()] [MarshalAs(UnmanagedType.Struct)] object FileNewDialog);
        
        [DispId(0)]
        Project this[[In()] [MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshal" +
            "er, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f" +
            "7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
    }
}
