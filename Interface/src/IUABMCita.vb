' Runs a form for booking a new patient appointment with a dentist or editing an existing one; the
' mode comes from the operacion string passed to each constructor. On load the form fills the
' colour and patient lists, collapses the search panel and prefills the selection fields for the
' chosen mode. The search button asks Fachada for free times from a start hour in steps of the
' chosen interval and lists them in a grid. Clicking a row copies its time, the interval and the
' search date into the selection fields. Saving builds a CitaPaciente from those fields, then
' either stores it as new or updates the record that has the original id. A new booking opened
' from a controls form also pushes that control's next date forward and updates the controls
' form's grid.
Imports Dominio
Imports Servicios
Public Class IUABMCita

    ''' <summary>
    ''' ALTA and MODIFICACION are the only values compared against operacion; with any other string,
    ''' neither Load nor Save runs a mode branch.
    ''' </summary>
    Public Shared ALTA As String = "Alta"
    Public Shared MODIFICACION As String = "Modificacion"
    ''' <summary>
    ''' Preselected patient: the constructors for new bookings set it, and edit mode reloads it from
    ''' the appointment.
    ''' </summary>
    Private unPaciente As Paciente
    Private unOdontologo As Dominio.Odontologo
    Private operacion As String
    ''' <summary>
    ''' Set only by the edit constructor, or by Save in ALTA mode; edit mode reads its id, times,
    ''' date, notes and colour.
    ''' </summary>
    Private unaCita As Dominio.Cita
    Private horaDesde As String
    Private intervalo As Integer
    Private fecha As Date
    ''' <summary>
    ''' Set only by the constructor that takes an IUControles; while it is Nothing, saving leaves
    ''' controls untouched.
    ''' </summary>
    Private formControles As IUControles

    ''' <summary>
    ''' Edit constructor: horaDesde, intervalo and fecha keep their defaults, so only the
    ''' MODIFICACION branch of cargarIniciales has data to show.
    ''' </summary>
    Public Sub New(ByVal operacion As String, ByVal unaCita As Dominio.Cita, ByVal unOdontologo As Dominio.Odontologo)
        InitializeComponent()
        Me.operacion = operacion
        Me.unaCita = unaCita
        Me.unOdontologo = unOdontologo
    End Sub
    ''' <summary>
    ''' Constructor for a new booking at a given date and start time, with no controls form.
    ''' </summary>
    Public Sub New(ByVal operacion As String, ByVal unOdontologo As Dominio.Odontologo, ByVal unPaciente As Dominio.Paciente, ByVal fecha As Date, ByVal horaDesde As String, ByVal intevalo As Integer)
        InitializeComponent()
        Me.unPaciente = unPaciente
        Me.operacion = operacion
        Me.unOdontologo = unOdontologo
        Me.horaDesde = horaDesde
        Me.intervalo = intevalo
        Me.fecha = fecha

    End Sub

    ''' <summary>
    ''' Same as the previous constructor, but also keeps the controls form whose selected control is
    ''' advanced after saving.
    ''' </summary>
    Public Sub New(ByVal operacion As String, ByVal unOdontologo As Dominio.Odontologo, ByVal unPaciente As Dominio.Paciente, ByVal fecha As Date, ByVal horaDesde As String, ByVal intevalo As Integer, ByVal iucontroles As IUControles)
        InitializeComponent()
        Me.unPaciente = unPaciente
        Me.operacion = operacion
        Me.unOdontologo = unOdontologo
        Me.horaDesde = horaDesde
        Me.intervalo = intevalo
        Me.fecha = fecha
        Me.formControles = iucontroles
    End Sub

    ''' <summary>
    ''' Colours and patients are loaded before cargarIniciales because that method selects entries
    ''' by index and by item. Any exception stops the remaining steps and is shown in a message box.
    ''' </summary>
    Private Sub IUABMCita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CargarComboColores()
            MinimizarGrupo()
            CargarPacientes()
            cargarIniciales()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cargarIniciales()
        'Se carga a partir de de acuerdo a la menor hora laboral del día del odontólogo
        txtAPartirDe.Text = Fachada.instancia.cargarMenorHoraDesdeLaboralXOdongologo(unOdontologo, dtpFecha.Value)
        ' In ALTA mode the colour defaults to index 1, which DrawItem paints PaleGreen.
        If (operacion = ALTA) Then
            dtpFechaSeleccionada.Value = Me.fecha
            ' Only the four standard durations are applied; any other interval leaves both combos
            ' at their designer values.
            If (intervalo = 15 Or intervalo = 30 Or intervalo = 45 Or intervalo = 60) Then
                cboDuraccionSeleccionada.Text = intervalo
                cboIntervalos.Text = intervalo
            End If
            If (IsDate(horaDesde)) Then
                txtHoraSeleccionada.Text = horaDesde
            End If
            ' Setting SelectedItem only takes effect if the list holds an item equal to
            ' unPaciente.
            If Not unPaciente Is Nothing Then
                cboPacientes.SelectedItem = unPaciente
            End If
            cboColor.SelectedIndex = 1
        ElseIf (operacion = MODIFICACION) Then
            If Not Me.unaCita Is Nothing Then
                ' The cast assumes the appointment is a CitaPaciente; any other Cita raises an
                ' exception, which Load catches and shows.
                unPaciente = Fachada.instancia.CargarPacienteXId(CType(unaCita, CitaPaciente).PUnPaciente.PIdPaciente)
                If Not unPaciente Is Nothing Then
                    cboPacientes.SelectedItem = unPaciente
                End If

                txtHoraSeleccionada.Text = unaCita.PHoraDesde
                ' Duration in minutes, for example 09:00 to 09:45 gives 45. It is added as an item
                ' so a non-standard length can still be displayed.
                Dim duraccion As Long = DateDiff(DateInterval.Minute, CDate(unaCita.PHoraDesde), CDate(unaCita.PHoraHasta))
                cboDuraccionSeleccionada.Items.Add(duraccion)
                cboDuraccionSeleccionada.Text = duraccion
                cboIntervalos.Text = duraccion
                dtpFechaSeleccionada.Value = unaCita.PFecha
                txtObservaciones.Text = unaCita.PObservaciones
                ' PColor is stored as the colour index, so it must fall within the six entries
                ' added by CargarComboColores.
                cboColor.SelectedIndex = unaCita.PColor
            End If
        End If
    End Sub
    Public Sub CargarPacientes()
        Try
            ' AddRange appends to the list, so each further call adds the patients again unless
            ' the list is cleared first.
            Me.cboPacientes.Items.AddRange(Fachada.instancia.CargarPacientes.ToArray())
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub btnBuscarHorarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarHorarios.Click
        Try
            ' The grid is cleared first, so an invalid hour or an empty result leaves it empty.
            Me.dgvHora.Rows.Clear()
            Dim desde As String
            Dim intervalo As Integer
            If Not IsDate(Me.txtAPartirDe.Text) Then
                Throw New Exception("Ingrese la hora correctamente.")
            Else

                ' CInt throws if the interval text is not numeric; the catch below reports it like
                ' the other errors.
                intervalo = CInt(Me.cboIntervalos.Text)
                desde = Fachada.instancia.AjustarYRedondiarHorarios(Me.txtAPartirDe.Text)
                ' The search uses the search date picker, not the selection date picker.
                Dim horarios As ArrayList = Fachada.instancia.CargarHorariosDisponibles(unOdontologo, Me.dtpFecha.Value, desde, intervalo)
                ' An empty result is raised as an exception so its message appears through the
                ' same catch.
                If horarios.Count = 0 Then
                    Throw New Exception("No hay horarios disponibles.")
                Else
                    ' One row per free time; the first cell holds the string that the click
                    ' handler reads back.
                    For Each hora As String In horarios
                        Me.dgvHora.Rows.Add(hora)
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim pacienteSeleccionado As Paciente
            ' SelectedItem is Nothing when no patient is chosen, and it is passed on as is.
            pacienteSeleccionado = Me.cboPacientes.SelectedItem
            '*********** HORAS***********************************

            If Not IsDate(Me.txtHoraSeleccionada.Text) Then
                Throw New Exception("Seleccione una hora.")
            Else
                Dim duraccion As Integer = CInt(Me.cboDuraccionSeleccionada.Text)
                Dim horaDesde As String = Fachada.instancia.AjustarYRedondiarHorarios(Me.txtHoraSeleccionada.Text)
                ' End time is the start plus the duration, for example 10:30 + 45 gives 11:15.
                ' Only the time of day is kept, so 23:30 + 60 gives 00:30.
                Dim horaHasta As String = CDate(horaDesde).AddMinutes(duraccion).ToString("HH:mm")
                If (operacion = ALTA) Then

                    ' The creation date and time are stamped from the current clock.
                    unaCita = New CitaPaciente(Me.dtpFechaSeleccionada.Value, horaDesde, horaHasta, Date.Today, Now.ToString("HH:mm"), pacienteSeleccionado, unOdontologo, txtObservaciones.Text, cboColor.SelectedIndex)
                    Fachada.instancia.GuardarCita(unaCita)
                    If Not formControles Is Nothing Then ' si hay un control y se seleccionooa la cita de control 
                        ' The control's next date moves forward by PCada months, for example 15
                        ' March with PCada 6 becomes 15 September.
                        formControles.ControlSeleccionado.PFechaProximo = formControles.ControlSeleccionado.PFechaProximo.AddMonths(formControles.ControlSeleccionado.PCada)
                        Fachada.instancia.ModificarControl(formControles.ControlSeleccionado)
                        'si cambio la fecha proximo solo actualizar la tabla de lo contrario solo elimino la fila seleccionada
                        If Not (formControles.ControlSeleccionado.PFechaProximo >= formControles.DtpFechaDesde.Value.ToShortDateString And formControles.ControlSeleccionado.PFechaProximo <= formControles.DtpFechaHasta.Value.ToShortDateString) Then
                            ' The row is removed when the new date falls outside the controls
                            ' form's date range; this needs a selected row in DGVControles.
                            formControles.DGVControles.Rows.RemoveAt(formControles.DGVControles.SelectedRows(0).Index)
                            formControles.limpiarDatosPaciente()
                        Else
                            ' Otherwise the row stays and column 5 shows the new next date.
                            formControles.DGVControles.SelectedRows(0).Cells(5).Value = formControles.ControlSeleccionado.PFechaProximo.ToShortDateString()
                        End If

                    End If

                    Me.Cursor = Cursors.Default
                    Me.Close()
                ElseIf (operacion = MODIFICACION) Then
                    'CASO DE LA MODIFICACION
                    Dim unaCitaNueva As Cita = Nothing
                    unaCitaNueva = New CitaPaciente(Me.dtpFechaSeleccionada.Value, horaDesde, horaHasta, Date.Today, Now.ToString("HH:mm"), pacienteSeleccionado, unOdontologo, txtObservaciones.Text, cboColor.SelectedIndex)
                    ' Keeping the original id makes the update apply to the existing record
                    ' instead of creating another one.
                    unaCitaNueva.PIdCita = unaCita.PIdCita
                    Fachada.instancia.ModificarCita(unaCitaNueva)
                    Me.Cursor = Cursors.Default
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub dgvHora_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvHora.CellClick
        ' Mono raises CellClick at mouse-down, before the grid moves the selection to the clicked row
        ' (Windows raises it after): the click is handled once the selection has moved.
        Me.BeginInvoke(New DataGridViewCellEventHandler(AddressOf dgvHora_ClicTrasLaSeleccion), sender, e)
    End Sub

    ''' <summary>
    ''' Reads the grid's current selection rather than e's row. The interval and search date are
    ''' copied too, so the saved appointment matches the listed slot.
    ''' </summary>
    Private Sub dgvHora_ClicTrasLaSeleccion(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If Me.dgvHora.SelectedCells.Count > 0 Then
            Me.txtHoraSeleccionada.Text = Fachada.instancia.AjustarYRedondiarHorarios(Me.dgvHora.SelectedCells(0).Value.ToString())
            Me.cboDuraccionSeleccionada.Text = Me.cboIntervalos.Text
            Me.dtpFechaSeleccionada.Value = Me.dtpFecha.Value
        Else
            ' An empty hour makes Save refuse with its "select an hour" message.
            Me.txtHoraSeleccionada.Text = ""
        End If
    End Sub

    Private Sub btnMaximizarMinimizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaximizarMinimizar.Click
        ' The button's text doubles as the panel state: "+" means collapsed.
        If btnMaximizarMinimizar.Text = "+" Then
            MaximizarGrupo()
        Else
            MinimizarGrupo()
        End If

    End Sub
    ''' <summary>
    ''' Fixed pixel layout: the group heights, top position and form height must change together or
    ''' the groups overlap.
    ''' </summary>
    Private Sub MaximizarGrupo()
        grpBusquedas.Height = 217
        btnMaximizarMinimizar.Text = "-"
        grpHorasSeleccionadas.Top = 278
        Me.Height = 460
    End Sub
    Private Sub MinimizarGrupo()
        btnMaximizarMinimizar.Text = "+"
        grpBusquedas.Height = 36
        grpHorasSeleccionadas.Top = 100
        Me.Height = 285
    End Sub

    ''' <summary>
    ''' Listed times depend on the interval, so they are dropped until the next search.
    ''' </summary>
    Private Sub cboIntervalos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIntervalos.SelectedIndexChanged
        Me.dgvHora.Rows.Clear()
    End Sub

    Private Sub btnCrearPaciente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrearPaciente.Click
        ' The patient form gets this form and the dentist; ShowDialog blocks until that form
        ' closes.
        Dim iuPacientes As New [Interface].IUABMPacientes(Me, Me.unOdontologo)
        iuPacientes.ShowDialog()
    End Sub

    ''' <summary>
    ''' Item order is significant: the selected index is saved as PColor and mapped to brushes by
    ''' position in cboColor_DrawItem.
    ''' </summary>
    Private Sub CargarComboColores()
        'copiados del momento de conocer el color - equals

        Me.cboColor.Items.Clear()
        Me.cboColor.Items.Add("Celeste")
        Me.cboColor.Items.Add("Verde Claro")
        Me.cboColor.Items.Add("Salmon")
        Me.cboColor.Items.Add("Naranja")
        Me.cboColor.Items.Add("Amarillo")
        Me.cboColor.Items.Add("orquidea")
    End Sub

    Private Sub cboColor_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cboColor.DrawItem
        ' Only a colour block is painted, with no text; index -1 (no item) matches no case and
        ' draws nothing.
        Select Case e.Index
            Case 0
                e.Graphics.FillRectangle(Brushes.LightSteelBlue, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 1
                e.Graphics.FillRectangle(Brushes.PaleGreen, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 2
                e.Graphics.FillRectangle(Brushes.Salmon, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 3
                e.Graphics.FillRectangle(Brushes.Orange, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 4
                e.Graphics.FillRectangle(Brushes.Yellow, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 5
                e.Graphics.FillRectangle(Brushes.Orchid, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)

        End Select
    End Sub
End Class
