' Shows a work order's details in read-only text boxes. The constructor only stores the order, and
' CargarDatos must be called afterwards to fill the form. CargarDatos reloads the laboratory,
' patient and dentist through Servicios.Fachada by their ids, then formats their fields into the
' boxes. The currency symbol is picked by comparing against a loaded currency list, and any error
' is shown in a message box.
Imports Dominio

Public Class IUInfoTrabajo
    ''' <summary>
    ''' Set once by the constructor. CargarDatos then replaces its laboratory, patient and dentist
    ''' with freshly loaded objects.
    ''' </summary>
    Private mTrabajo As Trabajo

    Public Sub New(ByVal untrabajo As Trabajo)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.mTrabajo = untrabajo
    End Sub
    Public Sub CargarDatos()
        Try
            Cursor = Cursors.WaitCursor
            ' When no order was passed in, the boxes stay empty but the cursor is still reset.
            If Not mTrabajo Is Nothing Then
                'Cargamos el laboratorio
                Me.mTrabajo.PLaboratorio = Servicios.Fachada.instancia.CargarLaboratorioXid(Me.mTrabajo.PLaboratorio.PIdLaboratorio)
                'Cargamos al Paciente
                Me.mTrabajo.PPaciente = Servicios.Fachada.instancia.CargarPacienteXId(Me.mTrabajo.PPaciente.PIdPaciente)
                'Cargamos al odontológo
                Me.mTrabajo.POdontologo = Servicios.Fachada.instancia.CargarOdontologoXId(Me.mTrabajo.POdontologo.PIdOdontologo)

                Me.txtLaboratorio.Text = Me.mTrabajo.PLaboratorio.PNombre + " - Telefono:" + Me.mTrabajo.PLaboratorio.PTelefono
                Me.txtPaciente.Text = Me.mTrabajo.PPaciente.ToString + " - Telefono:" + Me.mTrabajo.PPaciente.PTelefono
                Me.txtFechaentrega.Text = Me.mTrabajo.PEntregaPrometida.ToShortDateString
                Me.TxtDescripcion.Text = Me.mTrabajo.PDescripcion
                Me.TxtOdontologo.Text = Me.mTrabajo.POdontologo.PNombre
                'Verificamos en que moneda ha sido cargado el precio

                Dim arraclaMonedas As ArrayList = Servicios.Fachada.instancia.CargarMonedas

                Dim PenSoles As Moneda = CType(arraclaMonedas.Item(0), Moneda)
                Dim enDolares As Moneda = CType(arraclaMonedas.Item(1), Moneda)
                ' The currency list is read by position. If item 0's id matches the order's
                ' currency, its symbol is used, and any other id falls back to item 1's symbol.
                If PenSoles.PIdMoneda = Me.mTrabajo.PMoneda.PIdMoneda Then
                    Me.txtMoneda.Text = PenSoles.PSimbolo + " " + Me.mTrabajo.PCosto.ToString
                Else
                    Me.txtMoneda.Text = enDolares.PSimbolo + " " + Me.mTrabajo.PCosto.ToString
                End If
                'Mostramos el estado actual del trabajo
                Me.txtEstado.Text = Me.mTrabajo.PEstado
                ' The boolean payment flag is shown as "SI" or "NO".
                If Me.mTrabajo.PPago Then
                    Me.txtPago.Text = "SI"
                Else
                    Me.txtPago.Text = "NO"
                End If

            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here too, so a failed load does not leave the wait cursor
            ' showing.
            Cursor = Cursors.Default
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
End Class
