' Drives the patient-management form. A patient picked in cboPacientes, or set through
' pPacienteSeleccionado, clears the fields and then loads only the data of the tab that is
' showing. Each tab change loads that tab again. The user type decides which dentists the combos
' offer. The convenio and dentist lists cached by CargarConvenios and CargarOdontologos fill the
' combos that LimpiardatosPaciente and CargarDatosPaciente rebuild. guardar writes the edited
' patient and its follow-up control through Servicios.Fachada and then reloads the patient list.
Imports Dominio

Partial Public Class IUGestionPaciente
    Inherits System.Windows.Forms.Form

    'variables imagenes
    Private UnIuInformes As New IUInformes
    Private ListaDientes As New ArrayList
    Private ListaCuotas As New ArrayList
    Private ListaFotos As New ArrayList
    Private listaMonedas As New ArrayList
    Private listaConvenios As New ArrayList
    Private ListaOdontologos As New ArrayList
    ''' <summary>
    ''' Starts at -1, which is outside any valid row index.
    ''' </summary>
    Private rowIndexSeleccionado As Integer = -1
    Private seleccionada As Boolean = False
    Private indexImg As Integer = 0

    Friend FotosParaGuardar As New ArrayList

    Private listasCitas As New System.Collections.ArrayList
    Private listaOdontolgos As New ArrayList

    ''' <summary>
    ''' Starts at -1, which is outside any valid row index.
    ''' </summary>
    Private rowIndexSeleccionadoCuota As Integer = -1
    Private SeleccionadaCuota As Boolean = False

    ''' <summary>
    ''' The dentist may be Nothing. CargarConfiguracionInicial and cargarDatos both check it before
    ''' using it.
    ''' </summary>
    Public Sub New(ByVal unUsuario As Usuario, ByVal unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Me.unUsuario = unUsuario
        Me.unOdontologo = unOdontologo
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    ''' <summary>
    ''' A dentist user gets a single fixed entry, their own, in both dentist combos. Those combos
    ''' are then disabled and their groups hidden. A gestor gets the full list from the facade.
    ''' Other user types leave the combos alone. The currencies load in every case, and any error,
    ''' including one from setMonedas, is shown in a message box.
    ''' </summary>
    Public Sub CargarConfiguracionInicial()
        Try
            If (unUsuario.PTipoUsuario.PNombre = TipoUsuario.ODONTOLOGO) Then
                If Not unOdontologo Is Nothing Then
                    cboOdontologos.Items.Add(unOdontologo)
                    cboOdontologos.SelectedItem = unOdontologo

                    cboOdontologos1.Items.Add(unOdontologo)
                    cboOdontologos1.SelectedItem = unOdontologo

                    cboOdontologos.Enabled = False
                    GrpOdontologos.Visible = False
                    cboOdontologos1.Enabled = False
                    GrpOdontologos1.Visible = False
                End If
            ElseIf (unUsuario.PTipoUsuario.PNombre = TipoUsuario.GESTOR) Then

                Dim listaOdontolgos As ArrayList = Servicios.Fachada.instancia.CargarOdontologos()
                cboOdontologos.Items.Clear()
                cboOdontologos1.Items.Clear()
                cboOdontologos.Items.AddRange(listaOdontolgos.ToArray)
                cboOdontologos1.Items.AddRange(listaOdontolgos.ToArray)
            End If
            listaMonedas = Servicios.Fachada.instancia.CargarMonedas()
            setMonedas()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub
    ''' <summary>
    ''' Needs at least two currencies in listaMonedas. Index 0 is the national one and index 1 the
    ''' extra one. With fewer entries, the indexing throws. For example, with symbols "$" and "U$S",
    ''' the grid header "debeL" becomes "Debe$" with no space, while the labels read "Saldo $".
    ''' </summary>
    Public Sub setMonedas()
        Dim simNacional As String = CType(listaMonedas(0), Moneda).PSimbolo
        Dim simExtra As String = CType(listaMonedas(1), Moneda).PSimbolo
        Label31.Text = "Saldo " + simNacional
        Label37.Text = "Saldo " + simExtra

        optPesos.Text = simNacional
        optDolar.Text = simExtra

        dgvCuentasCorrientes.Columns.Item("debeL").HeaderText = "Debe" + simNacional
        dgvCuentasCorrientes.Columns.Item("haberL").HeaderText = "Haber" + simNacional
        dgvCuentasCorrientes.Columns.Item("saldoL").HeaderText = "Saldo" + simNacional
        dgvCuentasCorrientes.Columns.Item("debeS").HeaderText = "Debe" + simExtra
        dgvCuentasCorrientes.Columns.Item("haberS").HeaderText = "Haber" + simExtra
        dgvCuentasCorrientes.Columns.Item("saldoS").HeaderText = "Saldo" + simExtra

    End Sub

    ''' <summary>
    ''' Loads only the selected tab's data, so tabs the user has not opened are never queried. It
    ''' runs on each tab change and each patient change.
    ''' </summary>
    Public Sub cargarDatos()

        Dim nombreTab As String
        nombreTab = TCPaciente.SelectedTab.Name
        Select Case nombreTab
            Case "TPDatos"
                CargarDatosPaciente()
            Case "TPCuenta"
                ' Both panels are hidden first, so exactly one ends up visible, chosen by
                ' RbPermanentes after the account data has loaded.
                PanelPermanentes.Visible = False
                PanelTemporales.Visible = False
                If Not PacienteSeleccionado Is Nothing Then
                    ' With no fixed dentist (the gestor case), the account dentist combo follows
                    ' the patient's own dentist when the patient has one.
                    If unOdontologo Is Nothing Then
                        If Not PacienteSeleccionado.PUnOdontologo Is Nothing Then
                            cboOdontologos1.SelectedItem = PacienteSeleccionado.PUnOdontologo
                        End If
                    End If

                End If

                CargarDatosEspecialidades()
                CargarDatosCuentaCorriente()
                cargarDientesPaciente()
                If RbPermanentes.Checked Then
                    PanelPermanentes.Visible = True
                Else
                    PanelTemporales.Visible = True
                End If



            Case "TPHC"
                CargarHistoriaClinica()

            Case "TPFotos"
                cargarImagenes()
            Case "TPCita"
                CargarCitasDelPaciente()

        End Select
    End Sub

    Public Sub CargarPacientes()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboPacientes.Items.Clear()
            ' If the facade throws, the catch puts the cursor back to default, so the wait cursor
            ' does not stay on.
            cboPacientes.Items.AddRange(Servicios.Fachada.instancia.CargarPacientes.ToArray)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub


    Public ReadOnly Property PiuInformes() As IUInformes
        Get
            Return IUInformes
        End Get
    End Property

    ''' <summary>
    ''' The setter clears the form before storing the patient. LimpiardatosPaciente sets
    ''' PacienteSeleccionado to Nothing, so the reverse order would lose the value. The setter does
    ''' not reload any tab.
    ''' </summary>
    Public Property pPacienteSeleccionado() As Dominio.Paciente
        Get
            Return PacienteSeleccionado
        End Get
        Set(ByVal value As Dominio.Paciente)
            LimpiarDatos()
            PacienteSeleccionado = value
        End Set
    End Property
    Private Sub TCPaciente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCPaciente.SelectedIndexChanged
        cargarDatos()
    End Sub

    Private Sub cboPacientes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPacientes.SelectedIndexChanged
        ' Same order as the property setter: clear first, because clearing nulls the selected
        ' patient, then assign, then reload the current tab.
        LimpiarDatos()
        PacienteSeleccionado = cboPacientes.SelectedItem
        cargarDatos()
        cboPacientes.SelectionStart = 0
    End Sub

    Private Sub btnCrearPaciente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrearPaciente.Click

        ' The new-patient dialog is modal. It receives this form and the dentist selected in
        ' cboOdontologos1, which may be Nothing.
        Dim IUAPaciente As New IUABMPacientes(Me, cboOdontologos1.SelectedItem)
        IUAPaciente.ShowDialog()
    End Sub

    Private Sub LimpiarDatos()
        LimpiardatosPaciente()
        LimpiarDatosCitas()
    End Sub


    ''' <summary>
    ''' The combos are filled before CargarPaciente sets their SelectedItem from the patient, so the
    ''' patient's convenio and dentist can be found in them.
    ''' </summary>
    Public Sub CargarDatosPaciente()
        CargarCboOdontologosPacientes()
        cargarCboConvenios()
        CargarPaciente()
        cargarListaCuotas()
        cargarFoto()
    End Sub

    Public Sub cargarFoto()
        'cargo la foto del paciente
        If Not PacienteSeleccionado Is Nothing Then
            ' "Sin foto" marks a patient without a photo, and the form's sample image is shown
            ' instead. Any other value goes to the facade to be decoded into a bitmap. With no
            ' patient, the current picture is left as it is.
            If PacienteSeleccionado.PFoto = "Sin foto" Then
                PicFoto.Image = ImagenMuestraPaciente.Image
            Else
                Dim imagenCodificada As Bitmap = Servicios.Fachada.instancia.DecodificarFoto(PacienteSeleccionado.PFoto)
                PicFoto.Image = imagenCodificada
            End If
        End If
    End Sub
    Private Sub CargarPaciente()

        If Not PacienteSeleccionado Is Nothing Then
            txtNombre.Text = PacienteSeleccionado.PNombre
            txtApellido.Text = PacienteSeleccionado.PApellido
            txtCi.Text = PacienteSeleccionado.PCi
            txtCelular.Text = PacienteSeleccionado.PCelular
            txtdireccion.Text = PacienteSeleccionado.PDireccion
            txtTelefono.Text = PacienteSeleccionado.PTelefono
            txtMail.Text = PacienteSeleccionado.PMail
            DTPFechaNac.Value = PacienteSeleccionado.PFechaNac
            txtAlteracionesSistemicas.Text = PacienteSeleccionado.PAlteracionesSistemicas
            txtTomaM.Text = PacienteSeleccionado.PTomaMedicamentosr
            txtAlteracuinesM.Text = PacienteSeleccionado.PAlteracionesMusculares
            TxtAlteracionesA.Text = PacienteSeleccionado.PAlteracionesArticulares
            txtExamenExtrabucal.Text = PacienteSeleccionado.PExamenExtrabucal
            txtEstadoGP.Text = PacienteSeleccionado.PEstadoGingivoPeriodonta
            txtEstadoO.Text = PacienteSeleccionado.PEstadoOclusion
            txtProtesis.Text = PacienteSeleccionado.PProtesis

            txtPadre.Text = PacienteSeleccionado.PNomPadre
            txtMadre.Text = PacienteSeleccionado.PNomMadre
            TxtContactoPadre.Text = PacienteSeleccionado.PContactoPadre
            TxtContactoMadre.Text = PacienteSeleccionado.PContactoMadre
            txtInfoAdicional.Text = PacienteSeleccionado.PInfoAdicional

            CboConvenio.SelectedItem = PacienteSeleccionado.PUnConvenio
            chkEnviarSMS.Checked = PacienteSeleccionado.PEnviarSMS
            txtPin.Text = PacienteSeleccionado.PPin
            txtNroRX.Text = PacienteSeleccionado.PFichaRX
            cboOdontologoPaciente.SelectedItem = PacienteSeleccionado.PUnOdontologo

            cargarControl()
        End If
    End Sub

    Sub cargarControl()

        ' Only the first control returned is used. A list with no entries shows "-" with today's
        ' date and clears controlPaciente. guardar reads controlPaciente to choose between update,
        ' delete and insert.
        Dim listaControles As ArrayList = Servicios.Fachada.instancia.CargarControlsXPaciente(PacienteSeleccionado.PIdPaciente)
        If listaControles.Count > 0 Then
            controlPaciente = listaControles(0)
            CboMesesContoles.Text = controlPaciente.PCada
            DTPProximoContol.Value = controlPaciente.PFechaProximo
        Else
            CboMesesContoles.Text = "-"
            DTPProximoContol.Value = Now
            controlPaciente = Nothing
        End If


    End Sub
    ''' <summary>
    ''' Only caches the list. cargarCboConvenios copies it into the combo later, so this must run
    ''' before patients are shown for the combo to have entries.
    ''' </summary>
    Public Sub CargarConvenios()
        Try
            listaConvenios = Servicios.Fachada.instancia.CargarConvenios
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    Private Sub cargarCboConvenios()
        CboConvenio.Items.Clear()
        CboConvenio.Items.AddRange(listaConvenios.ToArray)
    End Sub

    ''' <summary>
    ''' Only caches the list, which CargarCboOdontologosPacientes later copies into the patient's
    ''' dentist combo.
    ''' </summary>
    Public Sub CargarOdontologos()
        Try
            ListaOdontologos = Servicios.Fachada.instancia.CargarOdontologos
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Private Sub CargarCboOdontologosPacientes()
        Try
            cboOdontologoPaciente.Items.Clear()
            cboOdontologoPaciente.Items.AddRange(ListaOdontologos.ToArray)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a new Paciente from the fields. The identifier and photo are copied from the selected
    ''' patient because the constructor takes neither. The same values then go to ModificarPaciente.
    ''' </summary>
    Public Sub guardar()
        Try
            If Not PacienteSeleccionado Is Nothing Then
                Me.Cursor = Cursors.WaitCursor
                Dim unConvenio As Convenio = CboConvenio.SelectedItem
                ' This local shadows the form's fixed dentist inside this method only.
                Dim unOdontologo As Odontologo = cboOdontologoPaciente.SelectedItem
                Dim unPacienteModificado As New Paciente(txtNombre.Text, txtApellido.Text, txtCi.Text,
                                                         txtCelular.Text, txtdireccion.Text, txtTelefono.Text, txtMail.Text,
                                                         DTPFechaNac.Value, txtAlteracionesSistemicas.Text, txtTomaM.Text,
                                                         txtAlteracuinesM.Text, TxtAlteracionesA.Text, txtExamenExtrabucal.Text,
                                                         txtEstadoGP.Text,
                                                         txtEstadoO.Text, txtProtesis.Text, unConvenio, chkEnviarSMS.Checked, txtPin.Text, txtNroRX.Text, unOdontologo, txtPadre.Text, txtMadre.Text, TxtContactoPadre.Text, TxtContactoMadre.Text, txtInfoAdicional.Text)
                unPacienteModificado.PIdPaciente = PacienteSeleccionado.PIdPaciente
                unPacienteModificado.PFoto = PacienteSeleccionado.PFoto

                Servicios.Fachada.instancia.ModificarPaciente(unPacienteModificado)
                ' "-" in the months combo means no follow-up control. Existing control with a
                ' value: update. Existing control with "-": delete it, clear the field and reset
                ' the date. No control with a value: create and save one. No control with "-":
                ' nothing happens.
                If Not controlPaciente Is Nothing Then
                    If CboMesesContoles.Text <> "-" Then
                        controlPaciente.PCada = CboMesesContoles.Text
                        controlPaciente.PFechaProximo = DTPProximoContol.Value
                        Servicios.Fachada.instancia.ModificarControl(controlPaciente)
                    Else
                        Servicios.Fachada.instancia.EliminarControl(controlPaciente)
                        controlPaciente = Nothing
                        DTPProximoContol.Value = Now
                    End If

                Else
                    If CboMesesContoles.Text <> "-" Then

                        controlPaciente = New Dominio.Control(PacienteSeleccionado, CboMesesContoles.Text, DTPProximoContol.Value)

                        Servicios.Fachada.instancia.GuardarControl(controlPaciente)
                    End If
                End If

                ' The list is reloaded so the combo shows the edited data. Reselecting the patient
                ' goes through cboPacientes_SelectedIndexChanged when the selection changes, which
                ' clears and reloads the current tab.
                CargarPacientes()
                cboPacientes.SelectedItem = PacienteSeleccionado
                Me.Cursor = Cursors.Default
                MsgBox("El paciente se modificó correctamente.", MsgBoxStyle.Information)

            Else
                MsgBox("No hay paciente seleccionado.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        guardar()
    End Sub

    ''' <summary>
    ''' Resets every field, including the cuota description and the birth date (set to today). The
    ''' two combos are rebuilt from the cached lists so no earlier selection stays. The selected
    ''' patient, account and movement are set to Nothing, which callers rely on before they assign a
    ''' new patient.
    ''' </summary>
    Private Sub LimpiardatosPaciente()
        txtNombre.Text = ""
        txtApellido.Text = ""
        txtCi.Text = ""
        txtCelular.Text = ""
        txtdireccion.Text = ""
        txtTelefono.Text = ""
        txtMail.Text = ""
        DTPFechaNac.Value = Today
        txtAlteracionesSistemicas.Text = ""
        txtTomaM.Text = ""
        txtAlteracuinesM.Text = ""
        TxtAlteracionesA.Text = ""
        txtExamenExtrabucal.Text = ""
        txtEstadoGP.Text = ""
        txtEstadoO.Text = ""
        txtProtesis.Text = ""
        txtDescripcionCuota.Text = ""
        txtNroRX.Text = ""
        chkEnviarSMS.Checked = False
        txtPin.Text = ""

        txtPadre.Text = ""
        txtMadre.Text = ""
        TxtContactoMadre.Text = ""
        TxtContactoPadre.Text = ""
        txtInfoAdicional.Text = ""

        ' LimpiarCuota clears the cuota inputs.
        LimpiarCuota()
        ' Blanking the text before the refill keeps a typed or old dentist name from staying in
        ' the combo.
        cboOdontologoPaciente.Text = ""
        CargarCboOdontologosPacientes()
        cargarCboConvenios()
        PacienteSeleccionado = Nothing
        UnaCuenta = Nothing
        unMovimientoSeleccionado = Nothing
    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        borrarPaciente()
    End Sub


End Class
