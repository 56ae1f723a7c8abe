Partial Class IUAgenda
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim LayoutPrintStyle2 As DevExpress.XtraScheduler.Printing.DailyPrintStyle = New DevExpress.XtraScheduler.Printing.DailyPrintStyle
        Dim LayoutPrintStyle3 As DevExpress.XtraScheduler.Printing.WeeklyPrintStyle = New DevExpress.XtraScheduler.Printing.WeeklyPrintStyle
        Dim LayoutPrintStyle4 As DevExpress.XtraScheduler.Printing.MonthlyPrintStyle = New DevExpress.XtraScheduler.Printing.MonthlyPrintStyle
        Dim TriFoldPrintStyle1 As DevExpress.XtraScheduler.Printing.TriFoldPrintStyle = New DevExpress.XtraScheduler.Printing.TriFoldPrintStyle
        Dim CalendarDetailsPrintStyle1 As DevExpress.XtraScheduler.Printing.CalendarDetailsPrintStyle = New DevExpress.XtraScheduler.Printing.CalendarDetailsPrintStyle
        Dim MemoPrintStyle1 As DevExpress.XtraScheduler.Printing.MemoPrintStyle = New DevExpress.XtraScheduler.Printing.MemoPrintStyle
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUAgenda))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SCControlCalendario = New DevExpress.XtraScheduler.SchedulerControl
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.btnNuevaCita = New DevExpress.XtraEditors.SimpleButton
        Me.DateNavigator1 = New DevExpress.XtraScheduler.DateNavigator
        Me.btnDay = New DevExpress.XtraEditors.SimpleButton
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnNuevoEvento = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblOdontologos = New System.Windows.Forms.Label
        Me.cboOdontologos = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dgvHorariosOdontologos = New System.Windows.Forms.DataGridView
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCargarTodaAgenda = New DevExpress.XtraEditors.SimpleButton
        Me.Btnimprimir = New DevExpress.XtraEditors.SimpleButton
        CType(Me.SCControlCalendario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvHorariosOdontologos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SCControlCalendario
        '
        Me.SCControlCalendario.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
        Me.SCControlCalendario.Appearance.AlternateHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.AlternateHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.AlternateHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.AlternateHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.Appointment.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.Appointment.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.Appointment.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.Appointment.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.Appointment.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.HeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.HeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.HeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.NavigationButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.NavigationButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.NavigationButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.NavigationButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.NavigationButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.NavigationButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.NavigationButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.NavigationButtonDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.NavigationButtonDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.NavigationButtonDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.NavigationButtonDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.NavigationButtonDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.ResourceHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.ResourceHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.ResourceHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Appearance.Selection.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Appearance.Selection.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Appearance.Selection.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Appearance.Selection.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Appearance.Selection.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Appearance.Selection.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SCControlCalendario.DragDropMode = DevExpress.XtraScheduler.DragDropMode.Standard
        Me.SCControlCalendario.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.None
        Me.SCControlCalendario.Location = New System.Drawing.Point(9, 10)
        Me.SCControlCalendario.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SCControlCalendario.Margin = New System.Windows.Forms.Padding(2)
        Me.SCControlCalendario.Name = "SCControlCalendario"
        Me.SCControlCalendario.OptionsBehavior.RecurrentAppointmentDeleteAction = DevExpress.XtraScheduler.RecurrentAppointmentAction.Cancel
        Me.SCControlCalendario.OptionsBehavior.RecurrentAppointmentEditAction = DevExpress.XtraScheduler.RecurrentAppointmentAction.Series
        Me.SCControlCalendario.OptionsBehavior.RemindersFormDefaultAction = DevExpress.XtraScheduler.RemindersFormDefaultAction.DismissAll
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentConflicts = DevExpress.XtraScheduler.AppointmentConflictsMode.Allowed
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentDragBetweenResources = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentEdit = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsCustomization.AllowDisplayAppointmentForm = DevExpress.XtraScheduler.AllowDisplayAppointmentForm.Auto
        Me.SCControlCalendario.OptionsCustomization.AllowInplaceEditor = DevExpress.XtraScheduler.UsedAppointmentType.Custom
        Me.SCControlCalendario.OptionsPrint.PrintStyle = DevExpress.XtraScheduler.Printing.SchedulerPrintStyleKind.[Default]
        Me.SCControlCalendario.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.SystemDefault
        Me.SCControlCalendario.OptionsView.NavigationButtons.Visibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Auto
        Me.SCControlCalendario.OptionsView.ResourceHeaders.ImageAlign = DevExpress.XtraScheduler.HeaderImageAlign.Left
        Me.SCControlCalendario.OptionsView.ResourceHeaders.ImageSizeMode = DevExpress.XtraScheduler.HeaderImageSizeMode.StretchImage
        Me.SCControlCalendario.OptionsView.ToolTipVisibility = DevExpress.XtraScheduler.ToolTipVisibility.Standard
        LayoutPrintStyle2.PrintAllAppointments = False
        LayoutPrintStyle2.PrintTime.End = System.TimeSpan.Parse("21:00:00")
        LayoutPrintStyle2.PrintTime.Start = System.TimeSpan.Parse("07:00:00")
        LayoutPrintStyle3.ArrangeDays = DevExpress.XtraScheduler.Printing.ArrangeDaysKind.TopToBottom
        LayoutPrintStyle3.Layout = DevExpress.XtraScheduler.Printing.PageLayout.OnePage
        LayoutPrintStyle4.Layout = DevExpress.XtraScheduler.Printing.PageLayout.OnePage
        TriFoldPrintStyle1.LeftSection = DevExpress.XtraScheduler.Printing.PrintStyleSectionKind.DailyCalendar
        TriFoldPrintStyle1.MiddleSection = DevExpress.XtraScheduler.Printing.PrintStyleSectionKind.WeeklyCalendar
        TriFoldPrintStyle1.RightSection = DevExpress.XtraScheduler.Printing.PrintStyleSectionKind.MonthlyCalendar
        CalendarDetailsPrintStyle1.StartNewPagePeriod = DevExpress.XtraScheduler.Printing.PeriodKind.Day
        Me.SCControlCalendario.PrintStyles.Add(LayoutPrintStyle2)
        Me.SCControlCalendario.PrintStyles.Add(LayoutPrintStyle3)
        Me.SCControlCalendario.PrintStyles.Add(LayoutPrintStyle4)
        Me.SCControlCalendario.PrintStyles.Add(TriFoldPrintStyle1)
        Me.SCControlCalendario.PrintStyles.Add(CalendarDetailsPrintStyle1)
        Me.SCControlCalendario.PrintStyles.Add(MemoPrintStyle1)
        Me.SCControlCalendario.ResourceNavigator.Visibility = DevExpress.XtraScheduler.ResourceNavigatorVisibility.Never
        Me.SCControlCalendario.Size = New System.Drawing.Size(738, 618)
        Me.SCControlCalendario.Start = New Date(2012, 4, 23, 0, 0, 0, 0)
        Me.SCControlCalendario.Storage = Me.SchedulerStorage1
        Me.SCControlCalendario.TabIndex = 0
        Me.SCControlCalendario.Text = "SchedulerControl1"
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayArea.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayArea.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayArea.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayAreaSeparator.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayAreaSeparator.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayAreaSeparator.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayAreaSeparator.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayAreaSeparator.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AllDayAreaSeparator.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.AlternateHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.Appointment.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Appointment.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Appointment.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Appointment.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Appointment.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.HeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButtonDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButtonDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButtonDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButtonDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.NavigationButtonDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.ResourceHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.SelectedAllDayArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.SelectedAllDayArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.SelectedAllDayArea.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.SelectedAllDayArea.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.SelectedAllDayArea.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.SelectedAllDayArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Selection.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.Selection.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Selection.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Selection.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Selection.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.Selection.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRuler.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRuler.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRuler.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRuler.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRuler.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRuler.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerHourLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerHourLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerHourLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerHourLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerHourLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerHourLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowArea.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowArea.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowArea.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.DayView.Appearance.TimeRulerNowLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.DayView.AppointmentDisplayOptions.AllDayAppointmentsStatusDisplayType = DevExpress.XtraScheduler.AppointmentStatusDisplayType.Never
        Me.SCControlCalendario.Views.DayView.AppointmentDisplayOptions.EndTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.DayView.AppointmentDisplayOptions.StartTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.DayView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Auto
        TimeRuler1.ShowMinutes = True
        Me.SCControlCalendario.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.SCControlCalendario.Views.DayView.TimeScale = System.TimeSpan.Parse("00:15:00")
        Me.SCControlCalendario.Views.MonthView.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.Appointment.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Appointment.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Appointment.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Appointment.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Appointment.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.CellHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.HeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButtonDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButtonDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButtonDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButtonDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.NavigationButtonDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.ResourceHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Selection.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.Selection.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Selection.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Selection.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Selection.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.Selection.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.MonthView.Appearance.TodayCellHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.MonthView.AppointmentDisplayOptions.EndTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.MonthView.AppointmentDisplayOptions.StartTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.MonthView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Auto
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.AlternateHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.Appointment.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Appointment.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Appointment.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Appointment.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Appointment.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.HeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButtonDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButtonDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButtonDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButtonDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.NavigationButtonDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.ResourceHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Selection.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.TimelineView.Appearance.Selection.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Selection.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Selection.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Selection.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.TimelineView.Appearance.Selection.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.TimelineView.AppointmentDisplayOptions.EndTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.TimelineView.AppointmentDisplayOptions.StartTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.TimelineView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Auto
        Me.SCControlCalendario.Views.TimelineView.OptionsSelectionBehavior.UpdateSelectionDurationAction = DevExpress.XtraScheduler.UpdateSelectionDurationAction.AlwaysKeep
        Me.SCControlCalendario.Views.WeekView.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.Appointment.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Appointment.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Appointment.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Appointment.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Appointment.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.CellHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.HeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButtonDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButtonDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButtonDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButtonDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.NavigationButtonDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Selection.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.Selection.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Selection.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Selection.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Selection.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.Selection.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WeekView.Appearance.TodayCellHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WeekView.AppointmentDisplayOptions.EndTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.WeekView.AppointmentDisplayOptions.StartTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.WeekView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Auto
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayArea.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayArea.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayArea.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayAreaSeparator.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayAreaSeparator.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayAreaSeparator.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayAreaSeparator.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayAreaSeparator.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AllDayAreaSeparator.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.AlternateHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Appointment.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Appointment.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Appointment.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Appointment.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Appointment.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Appointment.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.HeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButtonDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButtonDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButtonDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButtonDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.NavigationButtonDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaptionLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.ResourceHeaderCaptionLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.SelectedAllDayArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.SelectedAllDayArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.SelectedAllDayArea.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.SelectedAllDayArea.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.SelectedAllDayArea.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.SelectedAllDayArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Selection.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Selection.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Selection.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Selection.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Selection.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.Selection.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRuler.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRuler.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRuler.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRuler.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRuler.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRuler.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerHourLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerHourLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerHourLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerHourLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerHourLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerHourLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowArea.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowArea.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowArea.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowArea.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.Appearance.TimeRulerNowLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SCControlCalendario.Views.WorkWeekView.AppointmentDisplayOptions.AllDayAppointmentsStatusDisplayType = DevExpress.XtraScheduler.AppointmentStatusDisplayType.Never
        Me.SCControlCalendario.Views.WorkWeekView.AppointmentDisplayOptions.EndTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.WorkWeekView.AppointmentDisplayOptions.StartTimeVisibility = DevExpress.XtraScheduler.AppointmentTimeVisibility.Auto
        Me.SCControlCalendario.Views.WorkWeekView.NavigationButtonVisibility = DevExpress.XtraScheduler.NavigationButtonVisibility.Auto
        Me.SCControlCalendario.Views.WorkWeekView.ShowFullWeek = True
        TimeRuler2.ShowMinutes = True
        Me.SCControlCalendario.Views.WorkWeekView.TimeRulers.Add(TimeRuler2)
        Me.SCControlCalendario.Views.WorkWeekView.TimeScale = System.TimeSpan.Parse("00:15:00")
        '
        'SchedulerStorage1
        '
        Me.SchedulerStorage1.Appointments.DateSaving = DevExpress.XtraScheduler.DateSavingType.LocalTime
        Me.SchedulerStorage1.Resources.ColorSaving = DevExpress.XtraScheduler.ColorSavingType.OleColor
        '
        'btnNuevaCita
        '
        Me.btnNuevaCita.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnNuevaCita.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaCita.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnNuevaCita.Appearance.Options.UseFont = True
        Me.btnNuevaCita.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnNuevaCita.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnNuevaCita.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnNuevaCita.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnNuevaCita.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnNuevaCita.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnNuevaCita.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNuevaCita.Image = CType(resources.GetObject("btnNuevaCita.Image"), System.Drawing.Image)
        Me.btnNuevaCita.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnNuevaCita.Location = New System.Drawing.Point(3, 74)
        Me.btnNuevaCita.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnNuevaCita.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNuevaCita.Name = "btnNuevaCita"
        Me.btnNuevaCita.Size = New System.Drawing.Size(93, 31)
        Me.btnNuevaCita.TabIndex = 1
        Me.btnNuevaCita.Text = "Nueva cita"
        Me.btnNuevaCita.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'DateNavigator1
        '
        Me.DateNavigator1.AppearanceCalendar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.DateNavigator1.AppearanceCalendar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.DateNavigator1.AppearanceCalendar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.DateNavigator1.AppearanceCalendar.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.DateNavigator1.AppearanceCalendar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.DateNavigator1.AppearanceCalendar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.DateNavigator1.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.DateNavigator1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.DateNavigator1.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.DateNavigator1.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.DateNavigator1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.DateNavigator1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.DateNavigator1.AppearanceWeekNumber.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.DateNavigator1.AppearanceWeekNumber.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.DateNavigator1.AppearanceWeekNumber.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.DateNavigator1.AppearanceWeekNumber.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.DateNavigator1.AppearanceWeekNumber.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.DateNavigator1.AppearanceWeekNumber.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.DateNavigator1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.DateNavigator1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.DateNavigator1.HotDate = Nothing
        Me.DateNavigator1.Location = New System.Drawing.Point(748, 11)
        Me.DateNavigator1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.DateNavigator1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.SchedulerControl = Me.SCControlCalendario
        Me.DateNavigator1.ShowTodayButton = False
        Me.DateNavigator1.ShowWeekNumbers = False
        Me.DateNavigator1.Size = New System.Drawing.Size(203, 143)
        Me.DateNavigator1.TabIndex = 2
        Me.DateNavigator1.WeekNumberRule = DevExpress.XtraEditors.Controls.WeekNumberRule.[Default]
        '
        'btnDay
        '
        Me.btnDay.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnDay.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDay.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnDay.Appearance.Options.UseFont = True
        Me.btnDay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnDay.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnDay.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnDay.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnDay.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnDay.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnDay.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDay.Image = CType(resources.GetObject("btnDay.Image"), System.Drawing.Image)
        Me.btnDay.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnDay.Location = New System.Drawing.Point(54, 25)
        Me.btnDay.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnDay.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDay.Name = "btnDay"
        Me.btnDay.Size = New System.Drawing.Size(93, 30)
        Me.btnDay.TabIndex = 3
        Me.btnDay.Text = "Día"
        Me.btnDay.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnSemana
        '
        Me.btnSemana.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnSemana.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemana.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnSemana.Appearance.Options.UseFont = True
        Me.btnSemana.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnSemana.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnSemana.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnSemana.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnSemana.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSemana.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnSemana.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSemana.Image = CType(resources.GetObject("btnSemana.Image"), System.Drawing.Image)
        Me.btnSemana.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnSemana.Location = New System.Drawing.Point(54, 59)
        Me.btnSemana.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnSemana.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSemana.Name = "btnSemana"
        Me.btnSemana.Size = New System.Drawing.Size(93, 30)
        Me.btnSemana.TabIndex = 4
        Me.btnSemana.Text = "Semana"
        Me.btnSemana.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnMes
        '
        Me.btnMes.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnMes.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMes.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnMes.Appearance.Options.UseFont = True
        Me.btnMes.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnMes.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnMes.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnMes.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnMes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnMes.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMes.Image = CType(resources.GetObject("btnMes.Image"), System.Drawing.Image)
        Me.btnMes.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnMes.Location = New System.Drawing.Point(54, 93)
        Me.btnMes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnMes.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMes.Name = "btnMes"
        Me.btnMes.Size = New System.Drawing.Size(93, 31)
        Me.btnMes.TabIndex = 5
        Me.btnMes.Text = "Mes"
        Me.btnMes.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDay)
        Me.GroupBox1.Controls.Add(Me.btnMes)
        Me.GroupBox1.Controls.Add(Me.btnSemana)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(748, 276)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(203, 137)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vistas"
        '
        'btnNuevoEvento
        '
        Me.btnNuevoEvento.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnNuevoEvento.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevoEvento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnNuevoEvento.Appearance.Options.UseFont = True
        Me.btnNuevoEvento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnNuevoEvento.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnNuevoEvento.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnNuevoEvento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnNuevoEvento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnNuevoEvento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnNuevoEvento.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNuevoEvento.Image = CType(resources.GetObject("btnNuevoEvento.Image"), System.Drawing.Image)
        Me.btnNuevoEvento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnNuevoEvento.Location = New System.Drawing.Point(100, 74)
        Me.btnNuevoEvento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnNuevoEvento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNuevoEvento.Name = "btnNuevoEvento"
        Me.btnNuevoEvento.Size = New System.Drawing.Size(98, 31)
        Me.btnNuevoEvento.TabIndex = 7
        Me.btnNuevoEvento.Text = "Nuevo evento"
        Me.btnNuevoEvento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblOdontologos)
        Me.GroupBox2.Controls.Add(Me.cboOdontologos)
        Me.GroupBox2.Controls.Add(Me.btnNuevoEvento)
        Me.GroupBox2.Controls.Add(Me.btnNuevaCita)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox2.Location = New System.Drawing.Point(748, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(203, 119)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nuevo"
        '
        'lblOdontologos
        '
        Me.lblOdontologos.AutoSize = True
        Me.lblOdontologos.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdontologos.Location = New System.Drawing.Point(5, 24)
        Me.lblOdontologos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblOdontologos.Name = "lblOdontologos"
        Me.lblOdontologos.Size = New System.Drawing.Size(68, 15)
        Me.lblOdontologos.TabIndex = 14
        Me.lblOdontologos.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOdontologos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOdontologos.FormattingEnabled = True
        Me.cboOdontologos.Location = New System.Drawing.Point(8, 41)
        Me.cboOdontologos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(187, 25)
        Me.cboOdontologos.TabIndex = 13
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dgvHorariosOdontologos)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox3.Location = New System.Drawing.Point(747, 415)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(203, 216)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Horarios del odontólogo"
        '
        'dgvHorariosOdontologos
        '
        Me.dgvHorariosOdontologos.AllowUserToAddRows = False
        Me.dgvHorariosOdontologos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvHorariosOdontologos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvHorariosOdontologos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHorariosOdontologos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column6, Me.Column7, Me.Column8})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvHorariosOdontologos.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvHorariosOdontologos.Location = New System.Drawing.Point(4, 24)
        Me.dgvHorariosOdontologos.MultiSelect = False
        Me.dgvHorariosOdontologos.Name = "dgvHorariosOdontologos"
        Me.dgvHorariosOdontologos.ReadOnly = True
        Me.dgvHorariosOdontologos.RowHeadersVisible = False
        Me.dgvHorariosOdontologos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHorariosOdontologos.Size = New System.Drawing.Size(195, 187)
        Me.dgvHorariosOdontologos.TabIndex = 5
        '
        'Column10
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column10.HeaderText = "IdHorario"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Visible = False
        Me.Column10.Width = 65
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column6.HeaderText = "Día"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column7
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column7.HeaderText = "Desde"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 50
        '
        'Column8
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column8.HeaderText = "Hasta"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 47
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "userVerde3.ico")
        Me.ImageList1.Images.SetKeyName(1, "userRojo3.ico")
        Me.ImageList1.Images.SetKeyName(2, "userAzul3.ico")
        Me.ImageList1.Images.SetKeyName(3, "mas1.ico")
        Me.ImageList1.Images.SetKeyName(4, "Menos.ico")
        Me.ImageList1.Images.SetKeyName(5, "Reloj.ico")
        Me.ImageList1.Images.SetKeyName(6, "Evento.ico")
        Me.ImageList1.Images.SetKeyName(7, "Mod.ico")
        Me.ImageList1.Images.SetKeyName(8, "Print1.ico")
        Me.ImageList1.Images.SetKeyName(9, "Refresh.ico")
        '
        'btnCargarTodaAgenda
        '
        Me.btnCargarTodaAgenda.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnCargarTodaAgenda.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCargarTodaAgenda.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnCargarTodaAgenda.Appearance.Options.UseFont = True
        Me.btnCargarTodaAgenda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnCargarTodaAgenda.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnCargarTodaAgenda.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnCargarTodaAgenda.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnCargarTodaAgenda.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnCargarTodaAgenda.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnCargarTodaAgenda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCargarTodaAgenda.Image = CType(resources.GetObject("btnCargarTodaAgenda.Image"), System.Drawing.Image)
        Me.btnCargarTodaAgenda.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnCargarTodaAgenda.Location = New System.Drawing.Point(925, 128)
        Me.btnCargarTodaAgenda.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnCargarTodaAgenda.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCargarTodaAgenda.Name = "btnCargarTodaAgenda"
        Me.btnCargarTodaAgenda.Size = New System.Drawing.Size(24, 24)
        Me.btnCargarTodaAgenda.TabIndex = 10
        Me.btnCargarTodaAgenda.Text = "Cargar toda la agenda"
        Me.btnCargarTodaAgenda.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'Btnimprimir
        '
        Me.Btnimprimir.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.Btnimprimir.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btnimprimir.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Btnimprimir.Appearance.Options.UseFont = True
        Me.Btnimprimir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Btnimprimir.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Btnimprimir.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Btnimprimir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Btnimprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.Btnimprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.Btnimprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Btnimprimir.Image = CType(resources.GetObject("Btnimprimir.Image"), System.Drawing.Image)
        Me.Btnimprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.Btnimprimir.Location = New System.Drawing.Point(925, 102)
        Me.Btnimprimir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Btnimprimir.Margin = New System.Windows.Forms.Padding(2)
        Me.Btnimprimir.Name = "Btnimprimir"
        Me.Btnimprimir.Size = New System.Drawing.Size(24, 24)
        Me.Btnimprimir.TabIndex = 45
        Me.Btnimprimir.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'IUAgenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(Me.Btnimprimir)
        Me.Controls.Add(Me.btnCargarTodaAgenda)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DateNavigator1)
        Me.Controls.Add(Me.SCControlCalendario)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "IUAgenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "iucon"
        CType(Me.SCControlCalendario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgvHorariosOdontologos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
