' Stand-in for the views of DevExpress.XtraScheduler.SchedulerControl (DayView, WorkWeekView, WeekView,
' MonthView, TimelineView) of the DevExpress WinForms suite: no package registry serves DevExpress. The
' scheduler stand-in reads VisibleTime, TimeScale and ShowFullWeek to lay out its day grid; the rest is kept.
Imports DevExpress.Utils

Namespace DevExpress.XtraScheduler

    ''' <summary>Apariencias con nombre de un scheduler y de sus vistas (sólo se guardan).</summary>
    Public Class SchedulerAppearance
        Public ReadOnly Property AllDayArea As New AppearanceObject
        Public ReadOnly Property AllDayAreaSeparator As New AppearanceObject
        Public ReadOnly Property AlternateHeaderCaption As New AppearanceObject
        Public ReadOnly Property AlternateHeaderCaptionLine As New AppearanceObject
        Public ReadOnly Property Appointment As New AppearanceObject
        Public ReadOnly Property CellHeaderCaption As New AppearanceObject
        Public ReadOnly Property CellHeaderCaptionLine As New AppearanceObject
        Public ReadOnly Property HeaderCaption As New AppearanceObject
        Public ReadOnly Property HeaderCaptionLine As New AppearanceObject
        Public ReadOnly Property NavigationButton As New AppearanceObject
        Public ReadOnly Property NavigationButtonDisabled As New AppearanceObject
        Public ReadOnly Property ResourceHeaderCaption As New AppearanceObject
        Public ReadOnly Property ResourceHeaderCaptionLine As New AppearanceObject
        Public ReadOnly Property SelectedAllDayArea As New AppearanceObject
        Public ReadOnly Property Selection As New AppearanceObject
        Public ReadOnly Property TimeRuler As New AppearanceObject
        Public ReadOnly Property TimeRulerHourLine As New AppearanceObject
        Public ReadOnly Property TimeRulerLine As New AppearanceObject
        Public ReadOnly Property TimeRulerNowArea As New AppearanceObject
        Public ReadOnly Property TimeRulerNowLine As New AppearanceObject
        Public ReadOnly Property TodayCellHeaderCaption As New AppearanceObject
        Public ReadOnly Property TodayCellHeaderCaptionLine As New AppearanceObject
    End Class

    Public MustInherit Class SchedulerViewBase
        Public ReadOnly Property Appearance As New SchedulerAppearance
        Public ReadOnly Property AppointmentDisplayOptions As New AppointmentDisplayOptions
        Public Property NavigationButtonVisibility As NavigationButtonVisibility = NavigationButtonVisibility.Auto
    End Class

    Public Class TimeRulerCollection
        Inherits System.Collections.ObjectModel.Collection(Of TimeRuler)
    End Class

    Public Class DayView
        Inherits SchedulerViewBase

        ''' <summary>
        ''' Unlike the DevExpress DayView, whose VisibleTime can be assigned a new interval, this
        ''' stub's property cannot be assigned, so it always keeps the interval created here, which
        ''' spans the whole day.
        ''' </summary>
        Public ReadOnly Property VisibleTime As New TimeOfDayInterval(TimeSpan.Zero, TimeSpan.FromDays(1))
        Public Property TimeScale As TimeSpan = TimeSpan.FromMinutes(30)
        Public ReadOnly Property TimeRulers As New TimeRulerCollection
    End Class

    Public Class WorkWeekView
        Inherits DayView

        Public Property ShowFullWeek As Boolean
    End Class

    Public Class WeekView
        Inherits SchedulerViewBase
    End Class

    Public Class MonthView
        Inherits WeekView
    End Class

    Public Class TimelineView
        Inherits SchedulerViewBase

        Public ReadOnly Property OptionsSelectionBehavior As New SelectionBehaviorOptions
    End Class

    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New DayView
        Public ReadOnly Property WorkWeekView As New WorkWeekView
        Public ReadOnly Property WeekView As New WeekView
        Public ReadOnly Property MonthView As New MonthView
        Public ReadOnly Property TimelineView As New TimelineView
    End Class

End Namespace
