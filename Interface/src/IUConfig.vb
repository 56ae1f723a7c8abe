Imports DevExpress.XtraScheduler.Reporting
Imports Servicios
Imports Dominio

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IUConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when the finalizer calls this, and managed objects must not be
            ' touched then; the Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base form release its window handle and child controls
            ' even when disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnUsuarioEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUsuarioAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboUsuarioTipoUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboUsuarioClinicas As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboUsuarios As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtUsuarioPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUsuarioNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnModificarConvenio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnConvenioEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnConvenioAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboConvenios As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtConvenioContacto As System.Windows.Forms.TextBox
    Friend WithEvents txtConvenioNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btnEspecialidadModificar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEspecialidadEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEspecialidadAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEspecialidades As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtEspecialidadNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GBOdontologos As System.Windows.Forms.GroupBox
    Friend WithEvents GBHorarios As System.Windows.Forms.GroupBox
    Friend WithEvents GBLaboratorios As System.Windows.Forms.GroupBox
    Friend WithEvents GBUsuarios As System.Windows.Forms.GroupBox
    Friend WithEvents GBComvenios As System.Windows.Forms.GroupBox
    Friend WithEvents GBEspecialidades As System.Windows.Forms.GroupBox
    Friend WithEvents GBMonedas As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents BtnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMoneda2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMoneda1 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblPeimerosPasos As System.Windows.Forms.Label
    Friend WithEvents GrpOdontologos1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' ArrayList holds items as Object, so every read needs a cast back to the Dominio type, and an
    ''' item of the wrong type only fails at that cast, not when it is added.
    ''' </summary>
    Private listaClinicas As ArrayList
    Private listaUsuarios As ArrayList
    Private listaOdontologos As ArrayList
    Private listaConvenios As ArrayList
    Private listaEspecialidades As ArrayList
    Private ListaLaboratorios As ArrayList
    Private ListaMonedas As ArrayList

    Private UnUsuario As Dominio.Usuario
    ''' <summary>
    ''' These references stay Nothing until assigned, so any code reading them has to handle the
    ''' case where nothing has been picked yet.
    ''' </summary>
    Private OdontologoSeleccionado As Dominio.Odontologo
    Private UsuarioSeleccionado As Dominio.Usuario
    Private ConvenioSeleccionado As Dominio.Convenio
    Private EspecialidadSeleccionado As Dominio.Especialidad
    Private LaboratorioSeleccionado As Dominio.Laboratorio
    ''' <summary>
    ''' Boolean fields start as False, so a flag reads False until some code explicitly sets it.
    ''' </summary>
    Private bandera As Boolean
    ''' <summary>
    ''' Starts at 0, which is also the index of the first grid row, so this value alone cannot tell
    ''' "no row chosen" apart from "first row chosen".
    ''' </summary>
    Private rowIndexSeleccionado As Integer
    Private seleccionada As Boolean

#Region "Constructores"
    Public Sub New(ByVal unUsuario As Dominio.Usuario)
        ' Llamada necesaria al diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ' The dentists and users created here get this user's clinic.
        Me.UnUsuario = unUsuario
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Loads the lists of every section and fills their combos. Called once per form.
    ''' </summary>
    Public Sub CargarDatos()
        Try
            listaClinicas = Fachada.instancia.CargarClinicas()
            cboOdontologoClinicas.Items.AddRange(listaClinicas.ToArray)
            cboUsuarioClinicas.Items.AddRange(listaClinicas.ToArray)
            cboUsuarioTipoUsuario.Items.AddRange(Fachada.instancia.CargarTipoUsuario().ToArray)
            cboHorariosDia.Items.AddRange(Fachada.instancia.cargarDias().ToArray)

            listaOdontologos = Fachada.instancia.CargarOdontologos()
            listaUsuarios = Fachada.instancia.CargarUsuarios()
            ListaLaboratorios = Fachada.instancia.CargarLaboratorios()
            listaConvenios = Fachada.instancia.CargarConvenios()
            listaEspecialidades = Fachada.instancia.CargarEspecialidades()
            limpiarOdontologos()
            limpiarUsuarios()
            limpiarLaboratorios()
            limpiarConvenios()
            limpiarEspecialidades()

            ' As in the other forms, the first currency is the local one and the second the
            ' secondary one.
            ListaMonedas = Fachada.instancia.CargarMonedas()
            txtMoneda1.Text = DirectCast(ListaMonedas(0), Moneda).PSimbolo
            txtMoneda2.Text = DirectCast(ListaMonedas(1), Moneda).PSimbolo
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub limpiarOdontologos()
        OdontologoSeleccionado = Nothing
        txtOdontologoNombre.Text = ""
        txtOdontologoApellido.Text = ""
        txtOdontologoMail.Text = ""
        txtOdontologoUsuario.Text = ""
        txtOdontologoPassword.Text = ""
        cboOdontologoClinicas.SelectedItem = UnUsuario.PUnaClinica
        LlenarCombo(cboOdontologos, listaOdontologos)
        ' The working-hours section picks from the same dentists.
        LlenarCombo(cboHorariosOdontolgos, listaOdontologos)
    End Sub

    Private Sub limpiarUsuarios()
        UsuarioSeleccionado = Nothing
        txtUsuarioNombre.Text = ""
        txtUsuarioPassword.Text = ""
        cboUsuarioTipoUsuario.SelectedIndex = -1
        cboUsuarioClinicas.SelectedItem = UnUsuario.PUnaClinica
        LlenarCombo(cboUsuarios, listaUsuarios)
    End Sub

    Private Sub limpiarHorarios()
        cboHorariosDia.SelectedIndex = -1
        txtHorarioDesde.Text = ""
        txtHorarioHasta.Text = ""
        rowIndexSeleccionado = -1
        seleccionada = False
        ' Deselecting raises SelectionChanged, which comes back here with no row selected.
        If dgvHorariosOdontologos.SelectedRows.Count > 0 Then dgvHorariosOdontologos.SelectedRows(0).Selected = False
    End Sub

    Private Sub limpiarLaboratorios()
        LaboratorioSeleccionado = Nothing
        txtNombreLaboratorio.Text = ""
        txtTelefonoLaboratorio.Text = ""
        txtDireccionLaboratorio.Text = ""
        txtContactoLaboratorio.Text = ""
        txtMailLaboratorio.Text = ""
        txtObservacionesLaboratorio.Text = ""
        LlenarCombo(cboLaboratorios, ListaLaboratorios)
    End Sub

    Private Sub limpiarConvenios()
        ConvenioSeleccionado = Nothing
        txtConvenioNombre.Text = ""
        txtConvenioContacto.Text = ""
        LlenarCombo(cboConvenios, listaConvenios)
    End Sub

    Private Sub limpiarEspecialidades()
        EspecialidadSeleccionado = Nothing
        txtEspecialidadNombre.Text = ""
        LlenarCombo(cboEspecialidades, listaEspecialidades)
    End Sub

    ''' <summary>
    ''' A laboratory with the values of the section's fields.
    ''' </summary>
    Private Function LaboratorioDelFormulario() As Laboratorio
        Dim unLaboratorio As New Laboratorio
        unLaboratorio.PNombre = txtNombreLaboratorio.Text
        unLaboratorio.PTelefono = txtTelefonoLaboratorio.Text
        unLaboratorio.PDireccion = txtDireccionLaboratorio.Text
        unLaboratorio.PContacto = txtContactoLaboratorio.Text
        unLaboratorio.PMail = txtMailLaboratorio.Text
        unLaboratorio.PObservaciones = txtObservacionesLaboratorio.Text
        Return unLaboratorio
    End Function
#End Region

#Region "Eventos"
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' The items follow the order of the sections; only the chosen one is shown.
        If ListView1.SelectedIndices.Count > 0 Then
            Dim secciones() As GroupBox = {GBOdontologos, GBUsuarios, GBHorarios, GBLaboratorios, GBComvenios, GBEspecialidades, GBMonedas}
            For i As Integer = 0 To secciones.Length - 1
                secciones(i).Visible = (i = ListView1.SelectedIndices(0))
            Next
        End If
    End Sub

    '::: Odontólogos :::'
    Private Sub cboOdontologos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdontologos.SelectedIndexChanged
        Try
            OdontologoSeleccionado = cboOdontologos.SelectedItem
            If Not OdontologoSeleccionado Is Nothing Then
                ' The dentist comes with its user's id only; the user holds the login data.
                OdontologoSeleccionado.PUnUsuario = Fachada.instancia.CargarUsuarioXId(OdontologoSeleccionado.PUnUsuario.PIdUsuario)
                txtOdontologoNombre.Text = OdontologoSeleccionado.PNombre
                txtOdontologoApellido.Text = OdontologoSeleccionado.PApellido
                txtOdontologoMail.Text = OdontologoSeleccionado.PMail
                txtOdontologoUsuario.Text = OdontologoSeleccionado.PUnUsuario.PNombreUsuario
                txtOdontologoPassword.Text = OdontologoSeleccionado.PUnUsuario.PPassword
                cboOdontologoClinicas.SelectedItem = OdontologoSeleccionado.PUnUsuario.PUnaClinica
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnOdontologoAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOdontologoAgregar.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            Dim unUsuarioOdontologo As New Usuario(txtOdontologoUsuario.Text, txtOdontologoPassword.Text, cboOdontologoClinicas.SelectedItem, Fachada.instancia.CargarTipoUsuarioXNombre(TipoUsuario.ODONTOLOGO))
            Dim unOdontologo As New Odontologo(txtOdontologoNombre.Text, txtOdontologoApellido.Text, txtOdontologoMail.Text, New ArrayList, unUsuarioOdontologo)
            Fachada.instancia.GuardarOdontologo(unOdontologo)
            listaOdontologos.Add(unOdontologo)
            listaUsuarios.Add(unUsuarioOdontologo)
            limpiarOdontologos()
            limpiarUsuarios()
            MyBase.Cursor = Cursors.Default
            MsgBox("El odontólogo se ingresó correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnOdontologoModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOdontologoModificar.Click
        Try
            If Not OdontologoSeleccionado Is Nothing Then
                MyBase.Cursor = Cursors.WaitCursor
                Dim unUsuarioOdontologo As New Usuario(txtOdontologoUsuario.Text, txtOdontologoPassword.Text, cboOdontologoClinicas.SelectedItem, OdontologoSeleccionado.PUnUsuario.PTipoUsuario)
                unUsuarioOdontologo.PIdUsuario = OdontologoSeleccionado.PUnUsuario.PIdUsuario
                Dim unOdontologo As New Odontologo(txtOdontologoNombre.Text, txtOdontologoApellido.Text, txtOdontologoMail.Text, OdontologoSeleccionado.PHorarios, unUsuarioOdontologo)
                unOdontologo.PIdOdontologo = OdontologoSeleccionado.PIdOdontologo
                Fachada.instancia.ModificarOdontologo(unOdontologo)
                listaOdontologos(listaOdontologos.IndexOf(OdontologoSeleccionado)) = unOdontologo
                listaUsuarios(listaUsuarios.IndexOf(unUsuarioOdontologo)) = unUsuarioOdontologo
                limpiarOdontologos()
                limpiarUsuarios()
                MyBase.Cursor = Cursors.Default
                MsgBox("El odontólogo se modificó correctamente.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnOdontologoEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOdontologoEliminar.Click
        Try
            If Not OdontologoSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    ' The manager deletes the dentist's user as well.
                    Fachada.instancia.EliminarOdontologo(OdontologoSeleccionado)
                    listaOdontologos.Remove(OdontologoSeleccionado)
                    listaUsuarios.Remove(OdontologoSeleccionado.PUnUsuario)
                    limpiarOdontologos()
                    limpiarUsuarios()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("El odontólogo se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '::: Usuarios :::'
    Private Sub cboUsuarios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUsuarios.SelectedIndexChanged
        UsuarioSeleccionado = cboUsuarios.SelectedItem
        If Not UsuarioSeleccionado Is Nothing Then
            txtUsuarioNombre.Text = UsuarioSeleccionado.PNombreUsuario
            txtUsuarioPassword.Text = UsuarioSeleccionado.PPassword
            cboUsuarioTipoUsuario.SelectedItem = UsuarioSeleccionado.PTipoUsuario
            cboUsuarioClinicas.SelectedItem = UsuarioSeleccionado.PUnaClinica
        End If
    End Sub

    Private Sub btnUsuarioAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsuarioAgregar.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            Dim unUsuarioNuevo As New Usuario(txtUsuarioNombre.Text, txtUsuarioPassword.Text, cboUsuarioClinicas.SelectedItem, cboUsuarioTipoUsuario.SelectedItem)
            Fachada.instancia.GuardarUsuario(unUsuarioNuevo)
            listaUsuarios.Add(unUsuarioNuevo)
            limpiarUsuarios()
            MyBase.Cursor = Cursors.Default
            MsgBox("El usuario se ingresó correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnUsuarioModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsuarioModificar.Click
        Try
            If Not UsuarioSeleccionado Is Nothing Then
                MyBase.Cursor = Cursors.WaitCursor
                Dim unUsuarioModificado As New Usuario(txtUsuarioNombre.Text, txtUsuarioPassword.Text, cboUsuarioClinicas.SelectedItem, cboUsuarioTipoUsuario.SelectedItem)
                unUsuarioModificado.PIdUsuario = UsuarioSeleccionado.PIdUsuario
                Fachada.instancia.ModificarUsuario(unUsuarioModificado)
                listaUsuarios(listaUsuarios.IndexOf(UsuarioSeleccionado)) = unUsuarioModificado
                limpiarUsuarios()
                MyBase.Cursor = Cursors.Default
                MsgBox("El usuario se modificó correctamente.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnUsuarioEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsuarioEliminar.Click
        Try
            If Not UsuarioSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarUsuario(UsuarioSeleccionado)
                    listaUsuarios.Remove(UsuarioSeleccionado)
                    limpiarUsuarios()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("El usuario se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '::: Horarios :::'
    Private Sub cboHorariosOdontolgos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHorariosOdontolgos.SelectedIndexChanged
        CargarGrillaHorarios(dgvHorariosOdontologos, cboHorariosOdontolgos.SelectedItem)
        limpiarHorarios()
    End Sub

    Private Sub dgvHorariosOdontologos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvHorariosOdontologos.CellClick
        ' Mono raises CellClick at mouse-down, before the grid moves the selection to the clicked row
        ' (Windows raises it after): the click is handled once the selection has moved.
        Me.BeginInvoke(New DataGridViewCellEventHandler(AddressOf dgvHorariosOdontologos_ClicTrasLaSeleccion), sender, e)
    End Sub

    Private Sub dgvHorariosOdontologos_ClicTrasLaSeleccion(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' A second click on the selected row clears the selection and the fields.
        If rowIndexSeleccionado <> e.RowIndex Then
            rowIndexSeleccionado = e.RowIndex
            seleccionada = True
        ElseIf seleccionada Then
            limpiarHorarios()
        Else
            seleccionada = True
        End If
    End Sub

    Private Sub dgvHorariosOdontologos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvHorariosOdontologos.SelectionChanged
        If dgvHorariosOdontologos.SelectedRows.Count > 0 Then
            MostrarHorarioDeLaGrilla(dgvHorariosOdontologos, cboHorariosDia, txtHorarioDesde, txtHorarioHasta)
        Else
            limpiarHorarios()
        End If
    End Sub

    Private Sub btnHorariosAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorariosAgregar.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            Fachada.instancia.GuardarHorario(New Horario(cboHorariosDia.Text, txtHorarioDesde.Text, txtHorarioHasta.Text, cboHorariosOdontolgos.SelectedItem))
            CargarGrillaHorarios(dgvHorariosOdontologos, cboHorariosOdontolgos.SelectedItem)
            limpiarHorarios()
            MyBase.Cursor = Cursors.Default
            MsgBox("El horario se ingresó correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnHorariosModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorariosModificar.Click
        Try
            If dgvHorariosOdontologos.SelectedRows.Count > 0 Then
                MyBase.Cursor = Cursors.WaitCursor
                Fachada.instancia.ModificarHorario(HorarioDeLaGrilla(dgvHorariosOdontologos, cboHorariosDia.Text, txtHorarioDesde.Text, txtHorarioHasta.Text, cboHorariosOdontolgos.SelectedItem))
                CargarGrillaHorarios(dgvHorariosOdontologos, cboHorariosOdontolgos.SelectedItem)
                limpiarHorarios()
                MyBase.Cursor = Cursors.Default
                MsgBox("El horario se modificó correctamente.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnHorariosEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorariosEliminar.Click
        Try
            If dgvHorariosOdontologos.SelectedRows.Count > 0 Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarHorario(HorarioDeLaGrilla(dgvHorariosOdontologos, cboHorariosDia.Text, txtHorarioDesde.Text, txtHorarioHasta.Text, cboHorariosOdontolgos.SelectedItem))
                    CargarGrillaHorarios(dgvHorariosOdontologos, cboHorariosOdontolgos.SelectedItem)
                    limpiarHorarios()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("El horario se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '::: Laboratorios :::'
    Private Sub cboLaboratorios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLaboratorios.SelectedIndexChanged
        LaboratorioSeleccionado = cboLaboratorios.SelectedItem
        If Not LaboratorioSeleccionado Is Nothing Then
            txtNombreLaboratorio.Text = LaboratorioSeleccionado.PNombre
            txtTelefonoLaboratorio.Text = LaboratorioSeleccionado.PTelefono
            txtDireccionLaboratorio.Text = LaboratorioSeleccionado.PDireccion
            txtContactoLaboratorio.Text = LaboratorioSeleccionado.PContacto
            txtMailLaboratorio.Text = LaboratorioSeleccionado.PMail
            txtObservacionesLaboratorio.Text = LaboratorioSeleccionado.PObservaciones
        End If
    End Sub

    Private Sub btnAgregarLaboratorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarLaboratorio.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            Dim unLaboratorio As Laboratorio = LaboratorioDelFormulario()
            Fachada.instancia.GuardarLaboratorio(unLaboratorio)
            ListaLaboratorios.Add(unLaboratorio)
            limpiarLaboratorios()
            MyBase.Cursor = Cursors.Default
            MsgBox("El laboratorio se ingresó correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnModoficarLaboratorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModoficarLaboratorio.Click
        Try
            If Not LaboratorioSeleccionado Is Nothing Then
                MyBase.Cursor = Cursors.WaitCursor
                Dim unLaboratorio As Laboratorio = LaboratorioDelFormulario()
                unLaboratorio.PIdLaboratorio = LaboratorioSeleccionado.PIdLaboratorio
                Fachada.instancia.ModificarLaboratorio(unLaboratorio)
                ListaLaboratorios(ListaLaboratorios.IndexOf(LaboratorioSeleccionado)) = unLaboratorio
                limpiarLaboratorios()
                MyBase.Cursor = Cursors.Default
                MsgBox("El laboratorio se modificó correctamente.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnEliminarLaboratorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarLaboratorio.Click
        Try
            If Not LaboratorioSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarLaboratorio(LaboratorioSeleccionado)
                    ListaLaboratorios.Remove(LaboratorioSeleccionado)
                    limpiarLaboratorios()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("El laboratorio se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '::: Convenios :::'
    Private Sub cboConvenios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConvenios.SelectedIndexChanged
        ConvenioSeleccionado = cboConvenios.SelectedItem
        If Not ConvenioSeleccionado Is Nothing Then
            txtConvenioNombre.Text = ConvenioSeleccionado.PNombre
            txtConvenioContacto.Text = ConvenioSeleccionado.PContacto
        End If
    End Sub

    Private Sub btnConvenioAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvenioAgregar.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            Dim unConvenio As Convenio = ConvenioDelFormulario(txtConvenioNombre, txtConvenioContacto)
            Fachada.instancia.GuardarConvenio(unConvenio)
            listaConvenios.Add(unConvenio)
            limpiarConvenios()
            MyBase.Cursor = Cursors.Default
            MsgBox("El convenio se ingresó correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnModificarConvenio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificarConvenio.Click
        Try
            If Not ConvenioSeleccionado Is Nothing Then
                MyBase.Cursor = Cursors.WaitCursor
                Dim unConvenio As Convenio = ConvenioDelFormulario(txtConvenioNombre, txtConvenioContacto)
                unConvenio.PIdConvenio = ConvenioSeleccionado.PIdConvenio
                Fachada.instancia.ModificarConvenio(unConvenio)
                listaConvenios(listaConvenios.IndexOf(ConvenioSeleccionado)) = unConvenio
                limpiarConvenios()
                MyBase.Cursor = Cursors.Default
                MsgBox("El convenio se modificó correctamente.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnConvenioEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvenioEliminar.Click
        Try
            If Not ConvenioSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarConvenio(ConvenioSeleccionado)
                    listaConvenios.Remove(ConvenioSeleccionado)
                    limpiarConvenios()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("El convenio se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '::: Especialidades :::'
    Private Sub cboEspecialidades_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEspecialidades.SelectedIndexChanged
        EspecialidadSeleccionado = cboEspecialidades.SelectedItem
        If Not EspecialidadSeleccionado Is Nothing Then
            txtEspecialidadNombre.Text = EspecialidadSeleccionado.PNombre
        End If
    End Sub

    Private Sub btnEspecialidadAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEspecialidadAgregar.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            Dim unaEspecialidad As New Especialidad(txtEspecialidadNombre.Text)
            Fachada.instancia.GuardarEspecialidad(unaEspecialidad)
            listaEspecialidades.Add(unaEspecialidad)
            limpiarEspecialidades()
            MyBase.Cursor = Cursors.Default
            MsgBox("La especialidad se ingresó correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnEspecialidadModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEspecialidadModificar.Click
        Try
            If Not EspecialidadSeleccionado Is Nothing Then
                MyBase.Cursor = Cursors.WaitCursor
                Dim unaEspecialidad As New Especialidad(EspecialidadSeleccionado.PIdEspecialidad, txtEspecialidadNombre.Text)
                Fachada.instancia.ModificarEspecialidad(unaEspecialidad)
                listaEspecialidades(listaEspecialidades.IndexOf(EspecialidadSeleccionado)) = unaEspecialidad
                limpiarEspecialidades()
                MyBase.Cursor = Cursors.Default
                MsgBox("La especialidad se modificó correctamente.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnEspecialidadEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEspecialidadEliminar.Click
        Try
            If Not EspecialidadSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarEspecialidad(EspecialidadSeleccionado)
                    listaEspecialidades.Remove(EspecialidadSeleccionado)
                    limpiarEspecialidades()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("La especialidad se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '::: Monedas :::'
    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        Try
            MyBase.Cursor = Cursors.WaitCursor
            DirectCast(ListaMonedas(0), Moneda).PSimbolo = txtMoneda1.Text
            DirectCast(ListaMonedas(1), Moneda).PSimbolo = txtMoneda2.Text
            Fachada.instancia.ModificarMoneda(ListaMonedas(0))
            Fachada.instancia.ModificarMoneda(ListaMonedas(1))
            MyBase.Cursor = Cursors.Default
            MsgBox("Las monedas se guardaron correctamente.", MsgBoxStyle.Information)
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
#End Region
End Class
