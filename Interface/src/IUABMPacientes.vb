' Windows form that registers a new patient. On load it fills the agreement and dentist combo
' boxes from the Servicios.Fachada instance. On save it builds a Paciente from every input field,
' stores it through the same facade and closes. The form that opened it, an IUABMCita or an
' IUGestionPaciente, then gets the new patient added to and selected in its cboPacientes list.
Imports Dominio

Public Class IUABMPacientes
    ''' <summary>
    ''' Each constructor sets at most one of iuABMCita and iuGetionClientes, and the other stays
    ''' Nothing; guardar checks both before touching them.
    ''' </summary>
    Dim iuABMCita As IUABMCita
    Dim iuGetionClientes As IUGestionPaciente
    Dim unOdontologo As Odontologo

    ''' <summary>
    ''' With this constructor no caller form is notified after saving, and no dentist is
    ''' preselected.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Public Sub New(ByVal iuABMCita As IUABMCita, ByVal unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.iuABMCita = iuABMCita

        Me.unOdontologo = unOdontologo
    End Sub

    Public Sub New(ByVal iuGetionClientes As IUGestionPaciente, ByVal unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.iuGetionClientes = iuGetionClientes
        Me.unOdontologo = unOdontologo
    End Sub

    Sub CargarConvenios()

        Try
            Me.Cursor = Cursors.WaitCursor
            CboConvenio.Items.Clear()
            CboConvenio.Items.AddRange(Servicios.Fachada.instancia.CargarConvenios().ToArray)
            ' If the list is empty nothing is selected, so guardar later reads a Nothing convenio.
            If CboConvenio.Items.Count > 0 Then
                CboConvenio.SelectedIndex = 0
            End If
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("No se pudo cargar los convenios " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Sub CargarOdontologos()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboOdontologos.Items.Clear()
            cboOdontologos.Items.AddRange(Servicios.Fachada.instancia.CargarOdontologos().ToArray)
            If (unOdontologo IsNot Nothing) Then
                ' The dentist passed to the constructor is preselected only after the list is
                ' filled, because clearing the items would discard the selection.
                cboOdontologos.SelectedItem = unOdontologo
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("No se pudo cargar los odontólogos " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Sub guardar()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim unConvenio As Convenio = CType(CboConvenio.SelectedItem, Convenio)
            ' This local hides the field, so the patient gets whichever dentist the user left
            ' selected, not necessarily the one passed in.
            Dim unOdontologo As Odontologo = CType(Me.cboOdontologos.SelectedItem, Odontologo)

            Dim nuevoPaciente = New Paciente(txtNombre.Text, txtApellido.Text, txtCi.Text, txtCelular.Text, txtdireccion.Text, txtTelefono.Text, txtMail.Text, DTPFechaNac.Value, txtAlteracionesSistemicas.Text, txtTomaM.Text, txtAlteracuinesM.Text, TxtAlteracionesA.Text, txtExamenExtrabucal.Text, txtEstadoGP.Text, _
                                             txtEstadoO.Text, txtProtesis.Text, unConvenio, chkEnviarSMS.Checked, txtPin.Text, txtNroRX.Text, unOdontologo, txtPadre.Text, txtMadre.Text, TxtContactoPadre.Text, TxtContactoMadre.Text, txtInfoAdicional.Text)
            ' Every new patient starts with the fixed text "Sin foto" as its photo value.
            nuevoPaciente.PFoto = "Sin foto"
            Servicios.Fachada.instancia.GuardarPaciente(nuevoPaciente)

            Me.Cursor = Cursors.Default
            MsgBox("El paciente se ingresó correctamente.", MsgBoxStyle.Information)
            ' The same in-memory object is added to the caller's list, so it appears there without
            ' reloading from the facade.
            If (Me.iuABMCita IsNot Nothing) Then
                iuABMCita.cboPacientes.Items.Add(nuevoPaciente)
                iuABMCita.cboPacientes.SelectedItem = nuevoPaciente
            End If
            If (iuGetionClientes IsNot Nothing) Then
                iuGetionClientes.cboPacientes.Items.Add(nuevoPaciente)
                iuGetionClientes.cboPacientes.SelectedItem = nuevoPaciente
            End If
            ' The form closes only when saving succeeded; on an exception it stays open with the
            ' input intact.
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub


    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        guardar()

    End Sub


    Private Sub IUABMPacientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each loader catches its own errors, so a failure loading agreements still lets dentists
        ' load.
        CargarConvenios()
        CargarOdontologos()
    End Sub

    Private Sub txtPin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPin.KeyPress
        ' Only numeric characters and Backspace reach the PIN box. For example, typing "a" is
        ' discarded.
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub
End Class
