' Shows a dentist's appointments and events in a DevExpress day-view scheduler and opens the forms
' that create new ones. On load the form sets the visible hours, then CargarConfiguracionInicial
' decides by user type whether to fix the dentist and load the agenda at once or only fill the
' dentist list. CargarAgenda rebuilds the storage's field mappings, colour labels and attendance
' statuses before binding the "AGENDA" table. Both creation buttons reload the agenda after their
' modal dialog closes, so any new entry appears without further action.
Imports DevExpress.XtraScheduler
Imports Dominio
Imports Servicios

Partial Public Class IUAgenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Becomes True only at the end of the Load handler, after the initial configuration has run.
    ''' </summary>
    Private bandera As Boolean = False

    Public Sub New(unUsuario As Usuario, unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Me.unUsuario = unUsuario

        Me.unOdontologo = unOdontologo

    End Sub

    Private Sub IUCita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim startTime As New TimeSpan(0, 7, 0, 0) 'start visible time 7am

        Dim endTime As New TimeSpan(0, 21, 0, 0) 'end visible time 9pm

        SCControlCalendario.Views.DayView.VisibleTime.Start = startTime
        SCControlCalendario.Views.DayView.VisibleTime.End = endTime

        ' Opens the calendar on today's date, so today's appointments are the first ones shown.
        SCControlCalendario.Start = DateTime.Today

        ' Must follow the view setup, because for a dentist user this call already binds the
        ' appointment data.
        CargarConfiguracionInicial()

        bandera = True

    End Sub

    Public Sub CargarConfiguracionInicial()

        Try

            ' A dentist sees only their own agenda, so the combo holds that single dentist and is
            ' locked. A manager gets the full list and no agenda until one is chosen. Any other
            ' user type leaves the combo empty.
            If unUsuario.PTipoUsuario.PNombre = TipoUsuario.ODONTOLOGO Then

                ' With no dentist passed in, the dentist branch does nothing and the combo stays
                ' empty.
                If Not unOdontologo Is Nothing Then
                    Me.cboOdontologos.Items.Add(Me.unOdontologo)
                    Me.cboOdontologos.SelectedItem = Me.unOdontologo
                    Me.cboOdontologos.Enabled = False

                    CargarAgenda(False)

                    CargarDatosHorariosOdontologo()
                End If

            ElseIf unUsuario.PTipoUsuario.PNombre = TipoUsuario.GESTOR Then

                Me.cboOdontologos.Items.Clear()
                Me.cboOdontologos.Items.AddRange(Fachada.instancia.CargarOdontologos.ToArray)

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the scheduler storage from scratch on every call, so repeated reloads never
    ''' accumulate duplicate mappings, labels or statuses. The flag is passed straight to the data
    ''' call that selects the appointments. With no dentist selected, nothing is loaded.
    ''' </summary>
    Public Sub CargarAgenda(ByVal todaLaAgenda As Boolean)

        Try

            Me.Cursor = Cursors.WaitCursor

            If Not unOdontologo Is Nothing Then

                Dim dtsCitas As New DataSet

                dtsCitas = Fachada.instancia.CargarCitasParaAgenda(unOdontologo, todaLaAgenda)

                Dim fieldSubject As New AppointmentCustomFieldMapping("Texto", "Texto")
                Dim fieldDESDE As New AppointmentCustomFieldMapping("FechaDesde", "FechaDesde")
                Dim fieldHASTA As New AppointmentCustomFieldMapping("FechaHasta", "FechaHasta")
                Dim fieldID As New AppointmentCustomFieldMapping("IdCita", "IdCita")
                Dim fieldAsistencia As New AppointmentCustomFieldMapping("Asistencia", "Asistencia")

                ' Each mapping's first argument is the custom field name and the second is the
                ' column it reads.
                SchedulerStorage1.Appointments.CustomFieldMappings.Clear()
                SchedulerStorage1.Appointments.CustomFieldMappings.Add(fieldID)
                SchedulerStorage1.Appointments.CustomFieldMappings.Add(fieldSubject)
                SchedulerStorage1.Appointments.CustomFieldMappings.Add(fieldDesde)
                SchedulerStorage1.Appointments.CustomFieldMappings.Add(fieldHasta)
                SchedulerStorage1.Appointments.CustomFieldMappings.Add(fieldAsistencia)

                ' The Color column is read as an index into this list: 0 gives light steel blue
                ' and 5 gives orchid.
                SchedulerStorage1.Appointments.Labels.Clear()

                SchedulerStorage1.Appointments.Labels.Add(New AppointmentLabel(Color.LightSteelBlue, "IdCita", "IdCita"))
                SchedulerStorage1.Appointments.Labels.Add(New AppointmentLabel(Color.PaleGreen, "IdCita", "IdCita"))
                SchedulerStorage1.Appointments.Labels.Add(New AppointmentLabel(Color.Salmon, "IdCita", "IdCita"))
                SchedulerStorage1.Appointments.Labels.Add(New AppointmentLabel(Color.Orange, "IdCita", "IdCita"))
                SchedulerStorage1.Appointments.Labels.Add(New AppointmentLabel(Color.Yellow, "IdCita", "IdCita"))
                SchedulerStorage1.Appointments.Labels.Add(New AppointmentLabel(Color.Orchid, "IdCita", "IdCita"))

                ' The Asistencia column is read as an index into these statuses. For example, 1
                ' shows red "Faltó" and 3 marks the entry as a free-time event.
                SchedulerStorage1.Appointments.Statuses.Clear()

                SchedulerStorage1.Appointments.Statuses.Add(New AppointmentStatus(AppointmentStatusType.Custom, Color.Green, "Asistencia", "Asistió"))
                SchedulerStorage1.Appointments.Statuses.Add(New AppointmentStatus(AppointmentStatusType.Custom, Color.Red, "Asistencia", "Faltó"))
                SchedulerStorage1.Appointments.Statuses.Add(New AppointmentStatus(AppointmentStatusType.Custom, Color.Blue, "Asistencia", "Faltó sin aviso"))
                SchedulerStorage1.Appointments.Statuses.Add(New AppointmentStatus(AppointmentStatusType.Free, "Asistencia", "Evento"))

                SchedulerStorage1.Appointments.Mappings.Start = "FechaDesde"
                SchedulerStorage1.Appointments.Mappings.End = "FechaHasta"
                SchedulerStorage1.Appointments.Mappings.Subject = "Texto"
                SchedulerStorage1.Appointments.Mappings.Label = "Color"
                SchedulerStorage1.Appointments.Mappings.Status = "Asistencia"

                ' If the data set comes back with no tables, the previous data source stays bound.
                If dtsCitas.Tables.Count > 0 Then
                    SchedulerStorage1.Appointments.DataSource = dtsCitas
                    SchedulerStorage1.Appointments.DataMember = "AGENDA"
                End If

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Restores the cursor on failure too, otherwise the wait cursor would remain after the
            ' message.
            Me.Cursor = Cursors.Default

            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub btnNuevaCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaCita.Click

        Try

            If unOdontologo Is Nothing Then

                Throw New Exception("Seleccione un odontólogo.")

            End If

            ' Opens the new-appointment form in add mode for the selected dentist, dated today.
            Dim nuevaCita As New IUABMCita(IUABMCita.ALTA, Me.unOdontologo, Nothing, DateTime.Today, "", 15)

            nuevaCita.ShowDialog()

            ' Reloads whether the dialog saved anything or was cancelled.
            CargarAgenda(False)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub btnNuevoEvento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevoEvento.Click

        Try

            If unOdontologo Is Nothing Then

                Throw New Exception("Seleccione un odontólogo.")

            End If

            ' Reuses the appointment form's ALTA constant to open the event form in add mode.
            Dim nuevoEvento As New IUABMEvento(IUABMCita.ALTA, Me.unOdontologo, DateTime.Today, "", "")

            nuevoEvento.ShowDialog()

            CargarAgenda(False)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
