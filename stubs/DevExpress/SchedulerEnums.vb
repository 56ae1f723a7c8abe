' Stand-in for the enums and option classes of DevExpress.XtraScheduler (DevExpress WinForms suite): no
' package registry serves DevExpress. Only the values Interface's designers and code name; the options
' are kept, only ActiveViewType and the views' times change what the scheduler stand-in shows.
Namespace DevExpress.XtraScheduler

    Public Enum SchedulerViewType
        Day
        Week
        Month
        Timeline
        WorkWeek
    End Enum

    Public Enum AppointmentStatusType
        Free
        Tentative
        Busy
        OutOfOffice
        Custom
    End Enum

    Public Enum AllowDisplayAppointmentForm
        Auto
        Always
        Never
    End Enum

    Public Enum AppointmentConflictsMode
        Allowed
        Forbidden
        Custom
    End Enum

    Public Enum AppointmentStatusDisplayType
        Never
        Time
        Bounds
    End Enum

    Public Enum AppointmentTimeVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ColorSavingType
        OleColor
        ArgbColor
        Color
    End Enum

    Public Enum DateSavingType
        LocalTime
        Utc
    End Enum

    Public Enum DragDropMode
        Standard
        Manual
    End Enum

    Public Enum FirstDayOfWeek
        SystemDefault
        Sunday
        Monday
        Tuesday
        Wednesday
        Thursday
        Friday
        Saturday
    End Enum

    Public Enum HeaderImageAlign
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum HeaderImageSizeMode
        Normal
        CenterImage
        StretchImage
        ZoomImage
    End Enum

    Public Enum NavigationButtonVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum RecurrentAppointmentAction
        Ask
        Cancel
        Series
        Occurrence
    End Enum

    Public Enum RemindersFormDefaultAction
        DismissAll
        SnoozeAll
        Custom
    End Enum

    Public Enum ResourceNavigatorVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum SchedulerGroupType
        None
        [Date]
        Resource
    End Enum

    Public Enum ToolTipVisibility
        Standard
        Always
        Never
    End Enum

    Public Enum UpdateSelectionDurationAction
        AlwaysKeep
        AlwaysUpdate
    End Enum

    Public Enum UsedAppointmentType
        All
        None
        Recurring
        NonRecurring
        Custom
    End Enum

    ''' <summary>
    ''' The option classes here are plain auto-properties with no change notification, unlike
    ''' DevExpress's scheduler options, which raise change events when a property is set.
    ''' </summary>
    Public Class SchedulerOptionsBehavior
        Public Property RecurrentAppointmentDeleteAction As RecurrentAppointmentAction = RecurrentAppointmentAction.Ask
        Public Property RecurrentAppointmentEditAction As RecurrentAppointmentAction = RecurrentAppointmentAction.Ask
        Public Property RemindersFormDefaultAction As RemindersFormDefaultAction = RemindersFormDefaultAction.DismissAll
    End Class

    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentConflicts As AppointmentConflictsMode = AppointmentConflictsMode.Allowed
        Public Property AllowAppointmentCopy As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDrag As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentEdit As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentResize As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowInplaceEditor As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowDisplayAppointmentForm As AllowDisplayAppointmentForm = AllowDisplayAppointmentForm.Auto
    End Class

    Public Class SchedulerOptionsPrint
        Public Property PrintStyle As Printing.SchedulerPrintStyleKind = Printing.SchedulerPrintStyleKind.Default
    End Class

    Public Class NavigationButtonOptions
        Public Property Visibility As NavigationButtonVisibility = NavigationButtonVisibility.Auto
    End Class

    Public Class ResourceHeaderOptions
        Public Property ImageAlign As HeaderImageAlign = HeaderImageAlign.Left
        Public Property ImageSizeMode As HeaderImageSizeMode = HeaderImageSizeMode.Normal
    End Class

    Public Class SchedulerOptionsView
        Public Property FirstDayOfWeek As FirstDayOfWeek = FirstDayOfWeek.SystemDefault
        Public ReadOnly Property NavigationButtons As New NavigationButtonOptions
        Public ReadOnly Property ResourceHeaders As New ResourceHeaderOptions
        Public Property ToolTipVisibility As ToolTipVisibility = ToolTipVisibility.Standard
    End Class

    Public Class ResourceNavigator
        Public Property Visibility As ResourceNavigatorVisibility = ResourceNavigatorVisibility.Auto
    End Class

    Public Class AppointmentDisplayOptions
        Public Property AllDayAppointmentsStatusDisplayType As AppointmentStatusDisplayType = AppointmentStatusDisplayType.Never
        Public Property StartTimeVisibility As AppointmentTimeVisibility = AppointmentTimeVisibility.Auto
        Public Property EndTimeVisibility As AppointmentTimeVisibility = AppointmentTimeVisibility.Auto
    End Class

    Public Class SelectionBehaviorOptions
        Public Property UpdateSelectionDurationAction As UpdateSelectionDurationAction = UpdateSelectionDurationAction.AlwaysKeep
    End Class

    ''' <summary>Intervalo de tiempo (inicio y fin) de la selección del scheduler.</summary>
    Public Class TimeInterval
        Public Sub New(ByVal inicio As DateTime, ByVal fin As DateTime)
            Me.Start = inicio
            Me.End = fin
        End Sub

        Public Property Start As DateTime
        Public Property [End] As DateTime

        ''' <summary>
        ''' Duration here is read-only and always derived as End minus Start, so a start of 9:00 and
        ''' an end of 10:30 give 1:30; DevExpress's TimeInterval also lets Duration be set, which
        ''' moves End.
        ''' </summary>
        Public ReadOnly Property Duration As TimeSpan
            Get
                Return Me.End - Me.Start
            End Get
        End Property
    End Class

    ''' <summary>Franja horaria visible de una vista de días.</summary>
    Public Class TimeOfDayInterval
        Public Sub New(ByVal inicio As TimeSpan, ByVal fin As TimeSpan)
            Me.Start = inicio
            Me.End = fin
        End Sub

        Public Property Start As TimeSpan
        Public Property [End] As TimeSpan
    End Class

    ''' <summary>Regla de horas de una vista de días.</summary>
    Public Class TimeRuler
        Public Property ShowMinutes As Boolean
        Public Property Caption As String = ""
    End Class

End Namespace
