' Stand-in for DevExpress.XtraScheduler.DateNavigator of the DevExpress WinForms suite: no package registry
' serves DevExpress. A small month calendar linked to a SchedulerControl: clicking a day moves the scheduler
' there, the arrows change the month, and the scheduler's visible days are shown marked.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Utils

Namespace DevExpress.XtraScheduler

    Public Class DateNavigator
        Inherits Control
        Implements ISupportInitialize

        Private Const AltoCabecera As Integer = 20
        Private elScheduler As SchedulerControl
        Private elMes As New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' The appearance, border, button-style and LookAndFeel settings are only stored; drawing
        ''' uses fixed colours and the control font, whereas DevExpress paints the calendar with
        ''' them.
        ''' </summary>
        Public ReadOnly Property AppearanceCalendar As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property AppearanceWeekNumber As New AppearanceObject
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles = XtraEditors.Controls.BorderStyles.Default
        Public Property ButtonsStyle As XtraEditors.Controls.BorderStyles = XtraEditors.Controls.BorderStyles.Default
        Public Property HotDate As Nullable(Of DateTime)
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' ShowTodayButton, ShowWeekNumbers and WeekNumberRule change nothing here: no Today button
        ''' or week-number column is drawn, unlike DevExpress.
        ''' </summary>
        Public Property ShowTodayButton As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property WeekNumberRule As XtraEditors.Controls.WeekNumberRule = XtraEditors.Controls.WeekNumberRule.Default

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

        ''' <summary>Muestra el mes del inicio del scheduler.</summary>
        Private Sub AlCambiarScheduler(ByVal sender As Object, ByVal e As EventArgs)
            elMes = New DateTime(elScheduler.Start.Year, elScheduler.Start.Month, 1)
            Invalidate()
        End Sub

        Private Function PrimerDia() As DateTime
            Dim primero As DayOfWeek = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
            Return elMes.AddDays(-((7 + elMes.DayOfWeek - primero) Mod 7))
        End Function

        Private Function Celda(ByVal i As Integer) As Rectangle
            Dim ancho As Integer = ClientSize.Width \ 7
            Dim alto As Integer = Math.Max((ClientSize.Height - 2 * AltoCabecera) \ 6, 1)
            Return New Rectangle((i Mod 7) * ancho, 2 * AltoCabecera + (i \ 7) * alto, ancho, alto)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim visibles As New List(Of DateTime)
            If elScheduler IsNot Nothing Then
                If elScheduler.ActiveViewType = SchedulerViewType.Month Then visibles.Add(elScheduler.Start) Else visibles = elScheduler.DiasVisibles()
            End If
            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                Dim cabecera As New Rectangle(0, 0, ClientSize.Width, AltoCabecera)
                g.FillRectangle(Brushes.LightSteelBlue, cabecera)
                g.DrawString("<", Font, Brushes.Black, New Rectangle(0, 0, AltoCabecera, AltoCabecera), f)
                g.DrawString(">", Font, Brushes.Black, New Rectangle(ClientSize.Width - AltoCabecera, 0, AltoCabecera, AltoCabecera), f)
                g.DrawString(elMes.ToString("MMMM yyyy"), Font, Brushes.Black, cabecera, f)
                Dim inicio As DateTime = PrimerDia()
                For c As Integer = 0 To 6
                    Dim r As New Rectangle(Celda(c).X, AltoCabecera, Celda(c).Width, AltoCabecera)
                    g.DrawString(inicio.AddDays(c).ToString("ddd").Substring(0, 2), Font, Brushes.Gray, r, f)
                Next
                For i As Integer = 0 To 41
                    Dim d As DateTime = inicio.AddDays(i)
                    Dim r As Rectangle = Celda(i)
                    If visibles.Contains(d) Then g.FillRectangle(Brushes.LightBlue, r)
                    If d = DateTime.Today Then g.DrawRectangle(Pens.Red, r.X, r.Y, r.Width - 1, r.Height - 1)
                    g.DrawString(d.Day.ToString, Font, If(d.Month = elMes.Month, Brushes.Black, Brushes.Silver), r, f)
                Next
            End Using
            g.DrawRectangle(Pens.Gray, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
        End Sub

        ''' <summary>Las flechas cambian el mes; un día pasa a ser el inicio del scheduler.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Exit Sub
            If e.Y < AltoCabecera Then
                If e.X < AltoCabecera Then elMes = elMes.AddMonths(-1)
                If e.X > ClientSize.Width - AltoCabecera Then elMes = elMes.AddMonths(1)
                Invalidate()
                Exit Sub
            End If
            For i As Integer = 0 To 41
                If Celda(i).Contains(e.Location) Then
                    If elScheduler IsNot Nothing Then elScheduler.Start = PrimerDia().AddDays(i)
                    Invalidate()
                    Exit For
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
