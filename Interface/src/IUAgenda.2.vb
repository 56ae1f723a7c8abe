Imports Dominio
Imports Servicios
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils.Menu

Partial Public Class IUAgenda
    Inherits System.Windows.Forms.Form

#Region "Menú Control Calendario"
    ''' <summary>
    ''' Rebuilds the scheduler's built-in context menu. The item count tells the menus apart: 5 gets
    ''' the create, print and reload items, 10 or 12 is emptied, and any other count is taken as an
    ''' appointment's menu.
    ''' </summary>
    Private Sub SCControlCalendario_PreparePopupMenu(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PreparePopupMenuEventArgs) Handles SCControlCalendario.PreparePopupMenu
        Try
            ' Removal runs from the highest index down so each RemoveAt still points at an
            ' original item; ascending order would shift the later items into the freed slots.
            If (CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Count = 5) Then
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(4)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(3)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(2)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(1)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(0)

                Dim itemNuevaCita As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Nueva cita ", New EventHandler(AddressOf Me.MenuItemNuevaCita_Click), ImageList1.Images(5))
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(itemNuevaCita)
                Dim itemNuevoEvento As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Nuevo evento ", New EventHandler(AddressOf Me.MenuItemNuevoEvento_Click), ImageList1.Images(6))
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(itemNuevoEvento)

                '********************************** SECCION IMPRIMIR
                Dim itemImprimir As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Imprimir ", New EventHandler(AddressOf Me.MenuItemImprimir_Click), ImageList1.Images(8))
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(itemImprimir)
                Dim itemActualizar As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Actualizar ", New EventHandler(AddressOf Me.MenuItemActualizar_Click), ImageList1.Images(9))
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(itemActualizar)

                Exit Sub
            End If

            ' Menus of 10 or 12 items are cleared and nothing is added, so they show no entries.
            If (CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Count = 10) Then
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(9)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(8)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(7)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(6)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(5)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(4)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(3)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(2)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(1)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(0)
                Exit Sub
            End If

            If (CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Count = 12) Then
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(11)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(10)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(9)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(8)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(7)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(6)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(5)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(4)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(3)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(2)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(1)
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(0)
                Exit Sub
            End If

            ' This path expects at least six items, or seven when no dentist is selected. Fewer
            ' raises an exception that the Catch shows as a message.
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(5)
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(4)
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(3)
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(2)
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(1)
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(0)

            ' With no dentist, the seventh original item is also dropped and no edit, delete or
            ' attendance entries are added, because their handlers need unOdontologo.
            If unOdontologo Is Nothing Then
                CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.RemoveAt(0)
                Exit Sub
            End If

            Dim itemModificarCita As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Modificar ", New EventHandler(AddressOf Me.MenuItemModificarCita_Click), ImageList1.Images(7))
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(itemModificarCita)
            Dim itemEliminarCita As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Eliminar ", New EventHandler(AddressOf Me.MenuItemEliminarCita_Click), ImageList1.Images(4))
            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(itemEliminarCita)

            '********************************** SECCION ASISTENCIA
            If Me.SCControlCalendario.SelectedAppointments(0).CustomFields("Asistencia").ToString = "3" Then
                Exit Sub
            End If
            ' Not reached when Asistencia is "3". The three items below only ever write 0, 1 or 2.
            ' Like the check above, it reads SelectedAppointments(0), so it relies on an
            ' appointment being selected when this menu opens.
            Dim menuAsistencia As DevExpress.Utils.Menu.DXSubMenuItem = New DevExpress.Utils.Menu.DXSubMenuItem("Asistencia ")
            menuAsistencia.BeginGroup = True

            Dim itemFalto As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Faltó", New EventHandler(AddressOf Me.MenuItemFalto_Click), ImageList1.Images(1))
            menuAsistencia.Items.Add(itemFalto)
            Dim itemFaltoSinAviso As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Faltó sin aviso", New EventHandler(AddressOf Me.MenuItemFaltoSinAviso_Click), ImageList1.Images(2))
            menuAsistencia.Items.Add(itemFaltoSinAviso)
            Dim itemAsistio As DevExpress.Utils.Menu.DXMenuItem = New DevExpress.Utils.Menu.DXMenuItem("Asistió ", New EventHandler(AddressOf Me.MenuItemMarcarAsistio_Click), ImageList1.Images(0))
            menuAsistencia.Items.Add(itemAsistio)

            CType(e.Menu, DevExpress.Utils.Menu.DXPopupMenu).Items.Add(menuAsistencia)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (unOdontologo Is Nothing) Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            Me.SCControlCalendario.ShowPrintPreview()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (unOdontologo Is Nothing) Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            If (MsgBox("¿Desea cargar toda la agenda? Esta operación puede tardar unos segundos.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes) Then
                ' CargarAgenda(True) loads the whole agenda, which the prompt warns can take
                ' seconds. The Catch also resets the cursor, because an exception skips the reset
                ' after the load.
                Me.Cursor = Cursors.WaitCursor
                CargarAgenda(True)
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    Private Sub MenuItemFalto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim idCita As Integer = CType((Me.SCControlCalendario.SelectedAppointments(0)).CustomFields("IdCita"), Integer)

            ' The local Asistencia value is written only after the facade call returns, so a
            ' failed save leaves the calendar showing the old status.
            Fachada.instancia.MarcarAsistencia(idCita, Cita.FALTO)
            Me.SCControlCalendario.SelectedAppointments(0).CustomFields("Asistencia") = 1
            ' Redraws the appointment so the new Asistencia value shows without reloading the
            ' agenda.
            Me.SchedulerStorage1.RefreshData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemFaltoSinAviso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim idCita As Integer = CType((Me.SCControlCalendario.SelectedAppointments(0)).CustomFields("IdCita"), Integer)

            Fachada.instancia.MarcarAsistencia(idCita, Cita.FALTOSINAVISO)
            Me.SCControlCalendario.SelectedAppointments(0).CustomFields("Asistencia") = 2
            Me.SchedulerStorage1.RefreshData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemMarcarAsistio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Same order as the other attendance handlers: store first, then Asistencia = 0
            ' locally, then redraw.
            Dim idCita As Integer = CType((Me.SCControlCalendario.SelectedAppointments(0)).CustomFields("IdCita"), Integer)

            Fachada.instancia.MarcarAsistencia(idCita, Cita.ASISTIO)
            Me.SCControlCalendario.SelectedAppointments(0).CustomFields("Asistencia") = 0
            Me.SchedulerStorage1.RefreshData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemNuevaCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If (unOdontologo Is Nothing) Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            ' Se verifica que esté seleccionado un rango de horas
            Dim horaInicio As DateTime = Me.SCControlCalendario.SelectedInterval.Start
            Dim horaFin As DateTime = Me.SCControlCalendario.SelectedInterval.End
            ' Both ends are rounded before the length is measured, so a selection whose ends round
            ' to the same time gives 0 and is rejected below.
            Dim horaDesde As String = Fachada.instancia.AjustarYRedondiarHorarios(horaInicio.ToString("HH:mm"))
            Dim horaHasta As String = Fachada.instancia.AjustarYRedondiarHorarios(horaFin.ToString("HH:mm"))
            ' CType of an "HH:mm" string gives a time on a fixed default date, so only the time of
            ' day counts. For example, "09:00" to "09:45" gives 45. The day comes from horaInicio.
            Dim duracion As Long = DateDiff(DateInterval.Minute, CType(horaDesde, Date), CType(horaHasta, Date))
            If (duracion = 0) Then
                Throw New Exception("Seleccione un rango de horas correctamente.")
            End If

            Dim IUABMCita As New IUABMCita(IUABMCita.ALTA, unOdontologo, Nothing, horaInicio, horaDesde, duracion)
            IUABMCita.ShowDialog()
            ' Reloads after the dialog closes whatever its result, so the calendar always matches
            ' what is stored.
            CargarAgenda(False)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemNuevoEvento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If unOdontologo Is Nothing Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            Dim horaInicio As DateTime = Me.SCControlCalendario.SelectedInterval.Start
            Dim horaFin As DateTime = Me.SCControlCalendario.SelectedInterval.End
            Dim horaDesde As String = Fachada.instancia.AjustarYRedondiarHorarios(horaInicio.ToString("HH:mm"))
            Dim horaHasta As String = Fachada.instancia.AjustarYRedondiarHorarios(horaFin.ToString("HH:mm"))
            ' Events take the rounded end time as a string rather than a minute count.
            Dim IUABMEvento As New IUABMEvento(IUABMEvento.ALTA, unOdontologo, horaInicio, horaDesde, horaHasta)
            IUABMEvento.ShowDialog()
            CargarAgenda(False)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemModificarCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If unOdontologo Is Nothing Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            Dim idCita As Integer = CType((Me.SCControlCalendario.SelectedAppointments(0)).CustomFields("IdCita"), Integer)
            Dim unaCita As Cita = Fachada.instancia.CargarCitaXId(idCita)

            ' A CitaPaciente opens the appointment form and any other Cita opens the event form.
            ' If no Cita is found for the id, nothing opens.
            If Not unaCita Is Nothing Then
                If TypeOf unaCita Is CitaPaciente Then
                    Dim IUABMCita As New IUABMCita(IUABMCita.MODIFICACION, unaCita, unOdontologo)
                    IUABMCita.ShowDialog()
                    CargarAgenda(False)
                Else
                    Dim IUABMEvento As New IUABMEvento(IUABMEvento.MODIFICACION, unaCita, unOdontologo)
                    IUABMEvento.ShowDialog()
                    CargarAgenda(False)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub MenuItemEliminarCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If unOdontologo Is Nothing Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            If (MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes) Then
                ' The id is read only after the user confirms, so a cancel touches neither the
                ' selection nor the store.
                Dim idCita As Integer = CType((Me.SCControlCalendario.SelectedAppointments(0)).CustomFields("IdCita"), Integer)
                Dim unaCita As Cita = Fachada.instancia.CargarCitaXId(idCita)
                Fachada.instancia.EliminarCita(unaCita)
                CargarAgenda(False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
#End Region

#Region "Control calendario eventos"
    Private Sub SCControlCalendario_AppointmentDrop(ByVal sender As System.Object, ByVal e As AppointmentDragEventArgs) Handles SCControlCalendario.AppointmentDrop
        Try
            Me.Cursor = Cursors.WaitCursor

            'Obtenemos las citas origen y destino, así como los datos para comprobar si las fechas y las horas son iguales.
            Dim appointment As Appointment = e.EditedAppointment
            Dim sourceAppointment As Appointment = e.SourceAppointment
            ' Converting through the short date and time strings drops the finer parts, so dates
            ' compare by day and times by the short time format, usually minutes.
            Dim FechaModificada As Date = appointment.Start.ToShortDateString
            Dim FechaVieja As Date = sourceAppointment.Start.ToShortDateString
            Dim HoraInicioModificada As DateTime = appointment.Start.ToShortTimeString
            Dim HoraFinModificada As DateTime = appointment.End.ToShortTimeString
            Dim HoraInicioVieja As DateTime = sourceAppointment.Start.ToShortTimeString
            Dim HoraFinVieja As DateTime = sourceAppointment.End.ToShortTimeString

            ' Saves only when the start, end or day changed, so a drop in the same slot does not
            ' call the store.
            If Not HoraInicioVieja = HoraInicioModificada Or Not HoraFinVieja = HoraFinModificada Or Not FechaVieja.ToShortDateString = FechaModificada.ToShortDateString Then
                Dim horaDesde As String = Fachada.instancia.AjustarYRedondiarHorarios(HoraInicioModificada.ToString("HH:mm"))
                Dim horaHasta As String = Fachada.instancia.AjustarYRedondiarHorarios(HoraFinModificada.ToString("HH:mm"))
                Dim cita As Cita = Fachada.instancia.CargarCitaXId(CType(appointment.CustomFields("IdCita"), Integer))
                cita.PFecha = FechaModificada
                cita.PHoraDesde = horaDesde
                cita.PHoraHasta = horaHasta
                ' The moved item is saved under the dentist being viewed.
                cita.PUnOdontologo = unOdontologo
                Fachada.instancia.ModificarCita(cita)
            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' On failure, Start, End and ResourceId are copied back from the source so the
            ' calendar matches the stored appointment.
            e.EditedAppointment.Start = e.SourceAppointment.Start
            e.EditedAppointment.End = e.SourceAppointment.End
            e.EditedAppointment.ResourceId = e.SourceAppointment.ResourceId
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub SCControlCalendario_AppointmentResized(ByVal sender As System.Object, ByVal e As AppointmentResizeEventArgs) Handles SCControlCalendario.AppointmentResized
        Try
            Me.Cursor = Cursors.WaitCursor

            'Obtenemos las citas origen y destino, así como los datos para comprobar si las fechas, las horas y la duración son iguales
            Dim appointment As Appointment = e.EditedAppointment
            Dim sourceAppointment As Appointment = e.SourceAppointment
            Dim HoraInicioModificada As DateTime = appointment.Start.ToShortTimeString
            Dim HoraFinModificada As DateTime = appointment.End.ToShortTimeString
            ' Despite the names, HoraInicioVieja and HoraFinVieja come from the edited
            ' appointment, and the comparison is against the source.
            Dim HoraInicioVieja As DateTime = appointment.Start.ToShortTimeString
            Dim HoraFinVieja As DateTime = appointment.End.ToShortTimeString
            Dim HoraInicioSource As DateTime = sourceAppointment.Start.ToShortTimeString
            Dim HoraFinSource As DateTime = sourceAppointment.End.ToShortTimeString

            ' A resize changes only the hours, so PFecha is left as stored.
            If Not HoraInicioSource = HoraInicioVieja Or Not HoraFinSource = HoraFinVieja Then
                Dim horaDesde As String = Fachada.instancia.AjustarYRedondiarHorarios(HoraInicioVieja.ToString("HH:mm"))
                Dim horaHasta As String = Fachada.instancia.AjustarYRedondiarHorarios(HoraFinVieja.ToString("HH:mm"))
                Dim cita As Cita = Fachada.instancia.CargarCitaXId(CType(appointment.CustomFields("IdCita"), Integer))
                cita.PHoraDesde = horaDesde
                cita.PHoraHasta = horaHasta
                cita.PUnOdontologo = unOdontologo
                Fachada.instancia.ModificarCita(cita)
            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' On failure the edited appointment is put back to the source values, as after a drop.
            e.EditedAppointment.Start = e.SourceAppointment.Start
            e.EditedAppointment.End = e.SourceAppointment.End
            e.EditedAppointment.ResourceId = e.SourceAppointment.ResourceId
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the scheduler's own edit form with the clinic's dialogs. e.Handled = True keeps the
    ''' built-in form from opening after them.
    ''' </summary>
    Private Sub SCControlCalendario_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As AppointmentFormEventArgs) Handles SCControlCalendario.EditAppointmentFormShowing
        Try
            If unOdontologo Is Nothing Then
                Throw New Exception("Seleccione un odontólogo.")
            End If

            ' Exactly one selected appointment means edit it. Any other count creates a new
            ' appointment from the selected interval.
            If Me.SCControlCalendario.SelectedAppointments.Count = 1 Then
                ' Si se seleccionó una cita
                Dim idCita As Integer = CType((Me.SCControlCalendario.SelectedAppointments(0)).CustomFields("IdCita"), Integer)
                Dim unaCita As Cita = Fachada.instancia.CargarCitaXId(idCita)

                If TypeOf unaCita Is CitaPaciente Then
                    Dim IUABMCita As New IUABMCita(IUABMCita.MODIFICACION, unaCita, unOdontologo)
                    IUABMCita.ShowDialog()
                    CargarAgenda(False)
                Else
                    Dim IUABMEvento As New IUABMEvento(IUABMEvento.MODIFICACION, unaCita, unOdontologo)
                    IUABMEvento.ShowDialog()
                    CargarAgenda(False)
                End If
                e.Handled = True
            Else
                ' Si no seleccionó ninguna cita, se creará una nueva
                ' Se verifica que esté seleccionado un rango de horas
                Dim horaInicio As DateTime = Me.SCControlCalendario.SelectedInterval.Start
                Dim horaFin As DateTime = Me.SCControlCalendario.SelectedInterval.End
                Dim horaDesde As String = Fachada.instancia.AjustarYRedondiarHorarios(horaInicio.ToString("HH:mm"))
                Dim horaHasta As String = Fachada.instancia.AjustarYRedondiarHorarios(horaFin.ToString("HH:mm"))
                Dim duracion As Long = DateDiff(DateInterval.Minute, CType(horaDesde, Date), CType(horaHasta, Date))
                If duracion = 0 Then
                    Throw New Exception("Seleccione un rango de horas correctamente.")
                End If

                Dim IUABMCita As New IUABMCita(IUABMCita.ALTA, unOdontologo, Nothing, horaInicio, horaDesde, duracion)
                IUABMCita.ShowDialog()
                CargarAgenda(False)
                e.Handled = True
            End If

        Catch ex As Exception
            ' DialogResult.None plus Handled keeps the built-in form closed when validation or
            ' loading fails.
            e.DialogResult = DialogResult.None
            e.Handled = True
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
#End Region

#Region "Eventos botones agenda"
    Private Sub btnDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDay.Click
        SCControlCalendario.ActiveViewType = SchedulerViewType.Day
    End Sub

    Private Sub btnSemana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSemana.Click
        SCControlCalendario.ActiveViewType = SchedulerViewType.WorkWeek
        ' TimeSpan(days, hours, minutes, seconds): the work week view shows 07:00 to 21:00. This
        ' is set again on every click, and only for that view.
        Dim horaInicio As New TimeSpan(0, 7, 0, 0)
        Dim horaFin As New TimeSpan(0, 21, 0, 0)

        'hora limite de visibilidad
        CType(SCControlCalendario.Views.WorkWeekView, DayView).VisibleTime.Start = horaInicio
        CType(SCControlCalendario.Views.WorkWeekView, DayView).VisibleTime.End = horaFin
    End Sub

    Private Sub btnMes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMes.Click
        SCControlCalendario.ActiveViewType = SchedulerViewType.Month
    End Sub
#End Region

#Region "Cargar odontologos y datos"
    Private Sub cboOdontologos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdontologos.SelectedIndexChanged
        ' Se verifica que el cboOdontologos haya cargado sus datos antes de que se ejecute el evento
        If bandera Then
            unOdontologo = CType(cboOdontologos.SelectedItem, Odontologo)
            ' The dentist's schedules are loaded before the agenda and the schedule data are
            ' refreshed, so both use the new dentist.
            unOdontologo.PHorarios = Fachada.instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo)
            CargarAgenda(False)
            CargarDatosHorariosOdontologo()
        End If
    End Sub
#End Region

End Class
