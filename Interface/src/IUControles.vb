Imports Dominio
Imports Servicios

''' <summary>
''' Sección Controles: los pacientes cuyo próximo control cae entre DtpFechaDesde y DtpFechaHasta.
''' "Dar cita" abre IUABMCita con este formulario, que al guardar corre el próximo control y
''' actualiza o quita el renglón seleccionado (la celda 5 es la fecha del próximo control).
''' </summary>
Public Class IUControles

    ''' <summary>
    ''' Nothing para un gestor, que elige el odontólogo en cboOdontologos.
    ''' </summary>
    Private unOdontologo As Odontologo
    Private listaPacientes As New ArrayList
    Private listaControles As New ArrayList
    Public ControlSeleccionado As Dominio.Control

    Public Sub New(ByVal unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.unOdontologo = unOdontologo

    End Sub

    Public Sub CargarDatos()
        Try
            Me.Cursor = Cursors.WaitCursor
            If unOdontologo Is Nothing Then
                cboOdontologos.Items.AddRange(Fachada.instancia.CargarOdontologos.ToArray)
            Else
                GrpOdontologos.Visible = False
            End If
            listaPacientes = Fachada.instancia.CargarPacientes
            'Por defecto los controles del próximo mes
            DtpFechaDesde.Value = Date.Today
            DtpFechaHasta.Value = Date.Today.AddMonths(1)
            CargarControles()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Sub CargarControles()
        listaControles = Fachada.instancia.CargarControlesEntreFechas(DtpFechaDesde.Value, DtpFechaHasta.Value)
        DGVControles.Rows.Clear()
        For Each unControl As Dominio.Control In listaControles
            'El control trae solo el id del paciente
            unControl.PUnPaciente = Fachada.instancia.BuscarPacienteEnLista(listaPacientes, unControl.PUnPaciente.PIdPaciente)
            If Not unControl.PUnPaciente Is Nothing Then
                AgregarFila(DGVControles, unControl.PIdControl, unControl.PUnPaciente.ToString, unControl.PUnPaciente.PTelefono, unControl.PUnPaciente.PCelular, unControl.PCada, unControl.PFechaProximo.ToShortDateString)
            End If
        Next
        limpiarDatosPaciente()
    End Sub

    Public Sub limpiarDatosPaciente()
        ControlSeleccionado = Nothing
        DGVControles.ClearSelection()
        txtNombre.Text = ""
        txtTelefono.Text = ""
        txtCelular.Text = ""
        txtMail.Text = ""
        txtDireccion.Text = ""
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            CargarControles()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub DGVControles_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVControles.SelectionChanged
        If DGVControles.SelectedRows.Count > 0 Then
            For Each unControl As Dominio.Control In listaControles
                If unControl.PIdControl = CInt(DGVControles.SelectedRows(0).Cells(0).Value) Then
                    ControlSeleccionado = unControl
                End If
            Next
            txtNombre.Text = ControlSeleccionado.PUnPaciente.ToString
            txtTelefono.Text = ControlSeleccionado.PUnPaciente.PTelefono
            txtCelular.Text = ControlSeleccionado.PUnPaciente.PCelular
            txtMail.Text = ControlSeleccionado.PUnPaciente.PMail
            txtDireccion.Text = ControlSeleccionado.PUnPaciente.PDireccion
        End If
    End Sub

    Private Sub btnDarCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDarCita.Click
        Try
            If ControlSeleccionado Is Nothing Then
                Throw New Exception("Seleccione un paciente.")
            End If
            Dim od As Odontologo = unOdontologo
            If od Is Nothing Then
                od = cboOdontologos.SelectedItem
            End If
            If od Is Nothing Then
                Throw New Exception("Seleccione un odontólogo.")
            End If
            ' Como en la ficha del paciente, los horarios se cargan antes de abrir la cita.
            od.PHorarios = Fachada.instancia.CargarHorariosXOdontologo(od.PIdOdontologo)
            Dim IUCita As New IUABMCita(IUABMCita.ALTA, od, ControlSeleccionado.PUnPaciente, ControlSeleccionado.PFechaProximo, "", 30, Me)
            IUCita.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
