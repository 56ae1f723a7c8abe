' Stand-in for DevExpress.XtraScheduler.DateNavigator of the DevExpress WinForms suite: no package registry
' serves DevExpress. A MonthCalendar linked to a SchedulerControl: picking a date moves the scheduler there,
' and it shows the scheduler's visible days.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraScheduler

    Public Class DateNavigator
        Inherits MonthCalendar
        Implements ISupportInitialize

        Private elScheduler As SchedulerControl
        Private sincronizando As Boolean

        Public Sub New()
            MaxSelectionCount = 42
        End Sub

        Public ReadOnly Property AppearanceCalendar As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property AppearanceWeekNumber As New AppearanceObject
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles = XtraEditors.Controls.BorderStyles.Default
        Public Property ButtonsStyle As XtraEditors.Controls.BorderStyles = XtraEditors.Controls.BorderStyles.Default
        Public Property HotDate As Nullable(Of DateTime)
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property WeekNumberRule As XtraEditors.Controls.WeekNumberRule = XtraEditors.Controls.WeekNumberRule.Default

        Public Property ShowTodayButton As Boolean
            Get
                Return ShowToday
            End Get
            Set(ByVal value As Boolean)
                ShowToday = value
            End Set
        End Property

        Public Property SchedulerControl As SchedulerControl
            Get
                Return elScheduler
            End Get
            Set(ByVal value As SchedulerControl)
                If elScheduler IsNot Nothing Then RemoveHandler elScheduler.VisibleIntervalChanged, AddressOf AlCambiarScheduler
                elScheduler = value
                If elScheduler IsNot Nothing Then
                    AddHandler elScheduler.VisibleIntervalChanged, AddressOf AlCambiarScheduler
                    AlCambiarScheduler(elScheduler, EventArgs.Empty)
                End If
            End Set
        End Property

        ''' <summary>Marca los días que muestra el scheduler.</summary>
        Private Sub AlCambiarScheduler(ByVal sender As Object, ByVal e As EventArgs)
            If sincronizando Then Exit Sub
            sincronizando = True
            Try
                Dim dias As List(Of DateTime) = elScheduler.DiasVisibles()
                If elScheduler.ActiveViewType = SchedulerViewType.Month Then
                    SetSelectionRange(elScheduler.Start, elScheduler.Start)
                Else
                    SetSelectionRange(dias(0), dias(dias.Count - 1))
                End If
            Finally
                sincronizando = False
            End Try
        End Sub

        ''' <summary>El día elegido pasa a ser el inicio del scheduler.</summary>
        Protected Overrides Sub OnDateChanged(ByVal drevent As DateRangeEventArgs)
            MyBase.OnDateChanged(drevent)
            If sincronizando OrElse elScheduler Is Nothing Then Exit Sub
            sincronizando = True
            Try
                elScheduler.Start = drevent.Start
            Finally
                sincronizando = False
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
