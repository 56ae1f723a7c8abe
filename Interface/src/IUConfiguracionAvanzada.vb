Imports Dominio
Partial Public Class IUConfiguracion
    Inherits System.Windows.Forms.Form


    Private Sub btnEliminarLaboratorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarLaboratorio.Click
        Try
            If Not LaboratorioSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Servicios.Fachada.instancia.EliminarLaboratorio(LaboratorioSeleccionado)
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

    Private Sub limpiarOdontologos()
        OdontologoSeleccionado = Nothing
        txtOdontologoNombre.Text = ""
        txtOdontologoApellido.Text = ""
        txtOdontologoMail.Text = ""
        txtOdontologoUsuario.Text = ""
        txtOdontologoPassword.Text = ""
        cboOdontologoClinicas.SelectedIndex = -1
        LlenarCombo(cboOdontologos, listaOdontologos)
        LlenarCombo(cboHorariosOdontolgos, listaOdontologos)
    End Sub

    Private Sub limpiarUsuarios()
        UsuarioSeleccionado = Nothing
        txtUsuarioNombre.Text = ""
        txtUsuarioPassword.Text = ""
        cboUsuarioTipoUsuario.SelectedIndex = -1
        cboUsuarioClinicas.SelectedIndex = -1
        LlenarCombo(cboUsuarios, listaUsuarios)
    End Sub

    Private Sub limpiarHorarios()
        cboHorariosDia.SelectedIndex = -1
        txtHorarioDesde.Text = ""
        txtHorarioHasta.Text = ""
        rowIndexSeleccionado = -1
        seleccionada = False
        If dgvHorariosOdontologos.SelectedRows.Count > 0 Then dgvHorariosOdontologos.SelectedRows(0).Selected = False
    End Sub

    Private Sub limpiarConvenios()
        ConvenioSeleccionado = Nothing
        txtConvenioNombre.Text = ""
        txtConvenioContacto.Text = ""
        LlenarCombo(cboConvenios, listaConvenios)
    End Sub

    '::: Odontólogos :::'
    Private Sub cboOdontologos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdontologos.SelectedIndexChanged
        Try
            OdontologoSeleccionado = cboOdontologos.SelectedItem
            If Not OdontologoSeleccionado Is Nothing Then
                OdontologoSeleccionado.PUnUsuario = Servicios.Fachada.instancia.CargarUsuarioXId(OdontologoSeleccionado.PUnUsuario.PIdUsuario)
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
            Dim unUsuarioOdontologo As New Usuario(txtOdontologoUsuario.Text, txtOdontologoPassword.Text, cboOdontologoClinicas.SelectedItem, Servicios.Fachada.instancia.CargarTipoUsuarioXNombre(TipoUsuario.ODONTOLOGO))
            Dim unOdontologo As New Odontologo(txtOdontologoNombre.Text, txtOdontologoApellido.Text, txtOdontologoMail.Text, New ArrayList, unUsuarioOdontologo)
            Servicios.Fachada.instancia.GuardarOdontologo(unOdontologo)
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
                Servicios.Fachada.instancia.ModificarOdontologo(unOdontologo)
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
                    Servicios.Fachada.instancia.EliminarOdontologo(OdontologoSeleccionado)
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
            Servicios.Fachada.instancia.GuardarUsuario(unUsuarioNuevo)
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
                Servicios.Fachada.instancia.ModificarUsuario(unUsuarioModificado)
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
                    Servicios.Fachada.instancia.EliminarUsuario(UsuarioSeleccionado)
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
            Servicios.Fachada.instancia.GuardarHorario(New Horario(cboHorariosDia.Text, txtHorarioDesde.Text, txtHorarioHasta.Text, cboHorariosOdontolgos.SelectedItem))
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
                Servicios.Fachada.instancia.ModificarHorario(HorarioDeLaGrilla(dgvHorariosOdontologos, cboHorariosDia.Text, txtHorarioDesde.Text, txtHorarioHasta.Text, cboHorariosOdontolgos.SelectedItem))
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
                    Servicios.Fachada.instancia.EliminarHorario(HorarioDeLaGrilla(dgvHorariosOdontologos, cboHorariosDia.Text, txtHorarioDesde.Text, txtHorarioHasta.Text, cboHorariosOdontolgos.SelectedItem))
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
            Servicios.Fachada.instancia.GuardarConvenio(unConvenio)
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
                Servicios.Fachada.instancia.ModificarConvenio(unConvenio)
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
                    Servicios.Fachada.instancia.EliminarConvenio(ConvenioSeleccionado)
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
End Class
