Imports Dominio
Imports Servicios

''' <summary>
''' Alta o modificación de un trabajo de laboratorio. Al guardar actualiza ListaTrabajos de
''' IUTrabajosLaboratorio y su grilla, ya que el llamador no recarga al cerrarse.
''' </summary>
Public Class IUABMTrabajo

    Private iu As IUTrabajosLaboratorio
    Private UnOdontologo As Odontologo
    Private unTrabajo As Trabajo
    ''' <summary>
    ''' Lo decide el constructor usado: con trabajo es modificación aunque el trabajo sea Nothing
    ''' (ningún renglón seleccionado), y entonces la Fachada pide seleccionar uno.
    ''' </summary>
    Private modificacion As Boolean = False
    Private listaMonedas As New ArrayList

    Public Sub New(ByVal iu As IUTrabajosLaboratorio, ByVal unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.iu = iu
        Me.UnOdontologo = unOdontologo
        Me.Text = "Nuevo trabajo"

    End Sub

    Public Sub New(ByVal iu As IUTrabajosLaboratorio, ByVal unOdontologo As Odontologo, ByVal unTrabajo As Trabajo)

        Me.New(iu, unOdontologo)
        Me.unTrabajo = unTrabajo
        Me.modificacion = True
        Me.Text = "Modificar trabajo"

    End Sub

    Private Sub IUABMTrabajo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Sub CargarDatos()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboLaboratorio.Items.AddRange(Fachada.instancia.CargarLaboratorios.ToArray)
            cboPaciente.Items.AddRange(Fachada.instancia.CargarPacientes.ToArray)
            cboEstado.Items.Add(Trabajo.PEENDIENTE)
            cboEstado.Items.Add(Trabajo.FINALIZADO)
            cboEstado.SelectedItem = Trabajo.PEENDIENTE
            'Monedas: la local en el índice 0 y la secundaria en el 1
            listaMonedas = Fachada.instancia.CargarMonedas
            optPesos.Text = CType(listaMonedas.Item(0), Moneda).PSimbolo
            optDolar.Text = CType(listaMonedas.Item(1), Moneda).PSimbolo
            'Sin odontólogo (gestor) se elige el odontólogo del trabajo
            If UnOdontologo Is Nothing Then
                cboOdontologo.Items.AddRange(Fachada.instancia.CargarOdontologos.ToArray)
                lblOdontologo.Visible = True
                cboOdontologo.Visible = True
            End If
            If Not unTrabajo Is Nothing Then
                CargarDatosTrabajo()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    'Muestra los datos del trabajo a modificar
    Private Sub CargarDatosTrabajo()
        For Each unLaboratorio As Laboratorio In cboLaboratorio.Items
            If unLaboratorio.PIdLaboratorio = unTrabajo.PLaboratorio.PIdLaboratorio Then
                cboLaboratorio.SelectedItem = unLaboratorio
            End If
        Next
        cboPaciente.SelectedItem = unTrabajo.PPaciente
        cboOdontologo.SelectedItem = unTrabajo.POdontologo
        txtDescripcion.Text = unTrabajo.PDescripcion
        txtCosto.Value = unTrabajo.PCosto
        If CType(listaMonedas.Item(0), Moneda).PIdMoneda = unTrabajo.PMoneda.PIdMoneda Then
            optPesos.Checked = True
        Else
            optDolar.Checked = True
        End If
        dtpFecha.Value = unTrabajo.PFecha
        dtpEntregaPrometida.Value = unTrabajo.PEntregaPrometida
        cboEstado.SelectedItem = unTrabajo.PEstado
        chkPago.Checked = unTrabajo.PPago
    End Sub

    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim unaMoneda As Moneda
            If optPesos.Checked Then
                unaMoneda = listaMonedas.Item(0)
            Else
                unaMoneda = listaMonedas.Item(1)
            End If
            Dim od As Odontologo = UnOdontologo
            If od Is Nothing Then
                od = cboOdontologo.SelectedItem
            End If
            Dim trabajoNuevo As New Trabajo(cboLaboratorio.SelectedItem, cboPaciente.SelectedItem, txtDescripcion.Text, txtCosto.Value, unaMoneda, dtpFecha.Value, dtpEntregaPrometida.Value, cboEstado.Text, chkPago.Checked, od)
            If Not modificacion Then
                Fachada.instancia.GuardarTrabajo(trabajoNuevo)
                iu.ListaTrabajos.Add(trabajoNuevo)
            ElseIf unTrabajo Is Nothing Then
                Fachada.instancia.ModificarTrabajo(Nothing, True)
            Else
                ' Con validación los movimientos del trabajo en la cuenta del laboratorio toman
                ' el costo y la moneda nuevos.
                trabajoNuevo.PIdTrabajo = unTrabajo.PIdTrabajo
                Fachada.instancia.ModificarTrabajo(trabajoNuevo, True)
                iu.ListaTrabajos(iu.ListaTrabajos.IndexOf(unTrabajo)) = trabajoNuevo
            End If
            iu.CargarDGVTrabajos()
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
