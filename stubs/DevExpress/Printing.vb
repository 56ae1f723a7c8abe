' Stand-in for DevExpress.XtraScheduler.Printing (print styles and their enums) of the DevExpress WinForms
' suite: no package registry serves DevExpress. The styles are only kept; the scheduler stand-in's
' ShowPrintPreview prints the plain list of what it shows.
Namespace DevExpress.XtraScheduler.Printing

    Public Enum SchedulerPrintStyleKind
        [Default]
        Daily
        Weekly
        Monthly
        TriFold
        CalendarDetails
        Memo
    End Enum

    Public Enum ArrangeDaysKind
        TopToBottom
        LeftToRight
    End Enum

    Public Enum PageLayout
        OnePage
        TwoPages
    End Enum

    Public Enum PeriodKind
        Day
        Week
        Month
    End Enum

    Public Enum PrintStyleSectionKind
        DailyCalendar
        WeeklyCalendar
        MonthlyCalendar
        TaskPad
        NotesBlank
        NotesLined
    End Enum

    ''' <summary>
    ''' These print styles only hold their settings; nothing here prints with them, while DevExpress
    ''' lays out its printed pages by the chosen style.
    ''' </summary>
    Public MustInherit Class SchedulerPrintStyle
        Public Property DisplayName As String = ""
    End Class

    Public Class DailyPrintStyle
        Inherits SchedulerPrintStyle

        Public Property PrintAllAppointments As Boolean = True
        Public ReadOnly Property PrintTime As New TimeOfDayInterval(TimeSpan.Zero, TimeSpan.FromDays(1))
    End Class

    Public Class WeeklyPrintStyle
        Inherits SchedulerPrintStyle

        Public Property ArrangeDays As ArrangeDaysKind = ArrangeDaysKind.TopToBottom
        Public Property Layout As PageLayout = PageLayout.OnePage
    End Class

    Public Class MonthlyPrintStyle
        Inherits SchedulerPrintStyle

        Public Property Layout As PageLayout = PageLayout.OnePage
    End Class

    Public Class TriFoldPrintStyle
        Inherits SchedulerPrintStyle

        Public Property LeftSection As PrintStyleSectionKind = PrintStyleSectionKind.DailyCalendar
        Public Property MiddleSection As PrintStyleSectionKind = PrintStyleSectionKind.WeeklyCalendar
        Public Property RightSection As PrintStyleSectionKind = PrintStyleSectionKind.MonthlyCalendar
    End Class

    Public Class CalendarDetailsPrintStyle
        Inherits SchedulerPrintStyle

        Public Property StartNewPagePeriod As PeriodKind = PeriodKind.Day
    End Class

    Public Class MemoPrintStyle
        Inherits SchedulerPrintStyle
    End Class

    Public Class SchedulerPrintStyleCollection
        Inherits System.Collections.ObjectModel.Collection(Of SchedulerPrintStyle)
    End Class

End Namespace
