Imports Dominio
Imports Servicios
Imports System.Data.DataSet
Imports System.Collections

Partial Public Class IUGestionPaciente
    Inherits System.Windows.Forms.Form

    Public Sub borrarPaciente()
        If PacienteSeleccionado IsNot Nothing Then
            Try
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarPaciente(PacienteSeleccionado)

                    ' The details are cleared before the patient list reloads, and the combo text
                    ' is blanked last so no deleted name is left showing.
                    LimpiarDatos()
                    CargarPacientes()
                    cboPacientes.Text = ""

                    Me.Cursor = Cursors.Default
                    MsgBox("El paciente se borro correctamente.", MsgBoxStyle.Information)
                End If
            Catch ex As Exception
                ' The wait cursor set before the delete would otherwise stay on after an error.
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        Else
            MsgBox("No hay paciente seleccionado.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Public Sub CargarDatosCuentaCorriente()
        Try
            ' Cleared first so a reload never leaves a movement from the previous list selected
            ' for edit or delete.
            unMovimientoSeleccionado = Nothing
            If PacienteSeleccionado IsNot Nothing Then
                UnaCuenta = Fachada.instancia.CargarCuentaCorrienteXPaciente(PacienteSeleccionado)
                ' The movements are attached to the account before the date filter runs, because
                ' the filter works on the account's own list.
                UnaCuenta.PMovimientos = Fachada.instancia.CargarMovimientosXCuentaCorriente(UnaCuenta)
                If ChkFiltro.Checked = True Then
                    CargarMovimientos(UnaCuenta.CargarMovimientosPorFechas(DtpFechaDesde.Value, DtpFechaHasta.Value))
                Else
                    CargarMovimientos(UnaCuenta.PMovimientos)
                End If


            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub CargarMovimientos(ByVal Movimientos As ArrayList)
        dgvCuentasCorrientes.Rows.Clear()

        Dim unaFilaDG As Integer

        Dim unaMonedaPeso As New Moneda
        Dim unaMonedaDolar As New Moneda

        unaMonedaPeso.PIdMoneda = 1
        unaMonedaDolar.PIdMoneda = 2

        Dim saldoPeso As Decimal = 0
        Dim saldoDolar As Decimal = 0

        unaFilaDG = 0

        Dim debe As String
        Dim haber As String

        For Each unMovimiento As Movimiento In Movimientos
            debe = ""
            haber = ""
            ' A movement with id 0 shows empty debit and credit cells, but its GetSaldo still adds
            ' to the running balance below.
            If unMovimiento.PIdMovimiento <> 0 Then
                If unMovimiento.PDebe > 0 Then
                    debe = unMovimiento.PDebe.ToString
                End If

                If unMovimiento.PHaber > 0 Then
                    haber = unMovimiento.PHaber.ToString
                End If
            End If

            ' Only currency ids 1 and 2 are handled; a movement in any other currency adds to
            ' neither running balance and gets no row.
            If unMovimiento.PUnaMoneda.PIdMoneda = unaMonedaPeso.PIdMoneda Then
                ' The running balance accumulates over every movement passed in, including ones
                ' the tooth filter hides, so a listed row's balance also counts hidden earlier
                ' movements.
                saldoPeso += unMovimiento.GetSaldo

                ' When a tooth is picked, its Tag holds the tooth number, and only movements on
                ' that tooth are listed.
                If (PictureDiente IsNot Nothing) AndAlso (CInt(PictureDiente.Tag) = unMovimiento.PNroPieza) Then
                    ' Peso rows fill the first three amount columns and leave the dollar columns
                    ' empty. Cell order is id, description, date, then debit, credit and balance
                    ' in pesos, then the same three in dollars.
                    AgregarFila(dgvCuentasCorrientes, unMovimiento.PIdMovimiento, unMovimiento.PDescripcion, unMovimiento.PFecha.ToShortDateString, debe, haber, saldoPeso, "", "", "")
                ElseIf PictureDiente Is Nothing Then
                    AgregarFila(dgvCuentasCorrientes, unMovimiento.PIdMovimiento, unMovimiento.PDescripcion, unMovimiento.PFecha.ToShortDateString, debe, haber, saldoPeso, "", "", "")
                End If

            ElseIf unMovimiento.PUnaMoneda.PIdMoneda = unaMonedaDolar.PIdMoneda Then
                saldoDolar += unMovimiento.GetSaldo

                If (PictureDiente IsNot Nothing) AndAlso (CInt(PictureDiente.Tag) = unMovimiento.PNroPieza) Then
                    AgregarFila(dgvCuentasCorrientes, unMovimiento.PIdMovimiento, unMovimiento.PDescripcion, unMovimiento.PFecha.ToShortDateString, "", "", "", debe, haber, saldoDolar)
                ElseIf PictureDiente Is Nothing Then
                    AgregarFila(dgvCuentasCorrientes, unMovimiento.PIdMovimiento, unMovimiento.PDescripcion, unMovimiento.PFecha.ToShortDateString, "", "", "", debe, haber, saldoDolar)
                End If
            End If

            ' unaFilaDG counts the rows added, so it is the index of this movement's row when it got
            ' one.
            Dim filaAgregada As Boolean = dgvCuentasCorrientes.Rows.Count > unaFilaDG

            If filaAgregada Then
                If unMovimiento.PDestacado = True Then
                    dgvCuentasCorrientes.Rows(unaFilaDG).Cells(1).Style.BackColor = Color.YellowGreen
                End If
                unaFilaDG += 1
            End If
        Next


        ' These totals come from UnaCuenta, not from the loop's running sums, so they can differ
        ' from the balance in the last listed row.
        lblSaldoPesos.Text = UnaCuenta.GetSaldo(unaMonedaPeso).ToString("##,##0.00")
        lblSaldoDolares.Text = UnaCuenta.GetSaldo(unaMonedaDolar).ToString("##,##0.00")

        txtDescripcion.Text = ""
        chkTratamiento.Checked = False
        ChkDestacado.Checked = False
        txtMonto.Value = 0
        optDebito.Checked = True
        optPesos.Checked = True
        cboEspecialidades.SelectedIndex = 0

        If PictureDiente Is Nothing Then
            cboPieza.Text = ""
        End If

        If dgvCuentasCorrientes.Rows.Count > 0 Then
            unMovimientoSeleccionado = Nothing
            ' Clears the grid's own selection after filling it, so the form fields start blank and
            ' the click toggle in CellClick starts over.
            dgvCuentasCorrientes.SelectedRows(0).Selected = False
            rowIndexSeleccionado = -1
            seleccionada = False
        End If

        dgvCuentasCorrientes.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        dgvCuentasCorrientes.AutoResizeRows(DataGridViewAutoSizeRowsMode.DisplayedCells)
    End Sub

    Public Sub CargarDatosEspecialidades()
        Try
            cboEspecialidades.Items.Clear()
            cboEspecialidades.Items.AddRange(Fachada.instancia.CargarEspecialidades().ToArray())

            ' The list must not be empty: an empty list makes this throw into the Catch. Other
            ' code also resets the combo to index 0.
            cboEspecialidades.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnAgregarMov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarMovimiento.Click

        Try
            If cboOdontologos1.SelectedItem Is Nothing Then
                Throw New Exception("Seleccione un odontólogo.")
            End If


            If UnaCuenta IsNot Nothing Then
                Me.Cursor = Cursors.WaitCursor

                Dim unDebe As Decimal = 0
                Dim unHaber As Decimal = 0
                Dim monedaElegida As New Dominio.Moneda
                Dim nroPieza As Integer


                If optPesos.Checked = True Then
                    monedaElegida.PIdMoneda = 1

                ElseIf optDolar.Checked = True Then
                    monedaElegida.PIdMoneda = 2
                End If

                If optDebito.Checked = True Then
                    ' Formatting to two decimals and converting back rounds the amount, e.g.
                    ' 12.3456 becomes 12.35. The conversion uses the current culture, the same one
                    ' that produced the string.
                    unDebe = txtMonto.Value.ToString("##,##0.00")

                ElseIf optCredito.Checked = True Then
                    unHaber = txtMonto.Value.ToString("##,##0.00")
                    ' Only a zero credit is rejected; a zero debit is accepted.
                    If unHaber = 0 Then
                        Throw New Exception("El monto no puede ser cero.")
                    End If
                End If

                ' A tooth number of 0 means the movement is not tied to any tooth.
                If cboPieza.Text = "" Or cboPieza.SelectedItem Is Nothing Then
                    nroPieza = 0
                Else
                    nroPieza = cboPieza.Text
                End If

                UnaCuenta.PUnPacienteo = PacienteSeleccionado
                ' New movements are always dated today. A modified one keeps its original date.
                Dim NuevoMovimiento As New Movimiento(UnaCuenta, monedaElegida, txtDescripcion.Text, Date.Today, unDebe, unHaber, nroPieza, cboEspecialidades.SelectedItem, chkTratamiento.Checked, ChkDestacado.Checked)

                Fachada.instancia.AgregarMovimientoACuentaCorriente(UnaCuenta, NuevoMovimiento, cboOdontologos1.SelectedItem)

                ' The tooth chart is updated in whichever panel is showing, permanent or temporary
                ' teeth.
                If nroPieza <> 0 Then
                    If PanelPermanentes.Visible = True Then
                        ArregloPermanetes(nroPieza)
                    ElseIf PanelTemporales.Visible = True Then
                        ArregloTemporales(nroPieza)
                    End If
                    cambiarEstado(Diente.MODIFICADO, nroPieza)
                End If

                ' Drops the tooth filter before reloading, so the grid then lists every movement.
                PictureDiente = Nothing

                CargarDatosCuentaCorriente()

                Me.Cursor = Cursors.Default

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try


    End Sub

    Private Sub btnModificarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificarMovimiento.Click
        Try
            If unMovimientoSeleccionado IsNot Nothing Then
                Me.Cursor = Cursors.WaitCursor

                Dim unDebe As Decimal = 0
                Dim unHaber As Decimal = 0
                Dim monedaElegida As New Dominio.Moneda
                Dim nroPieza As Integer

                If optPesos.Checked = True Then
                    monedaElegida.PIdMoneda = 1

                ElseIf optDolar.Checked = True Then
                    monedaElegida.PIdMoneda = 2
                End If

                If optDebito.Checked = True Then
                    unDebe = txtMonto.Value.ToString("##,##0.00")

                ElseIf optCredito.Checked = True Then
                    unHaber = txtMonto.Value.ToString("##,##0.00")
                    If unHaber = 0 Then
                        Throw New Exception("El monto no puede ser cero.")
                    End If
                End If

                If cboPieza.Text = "" Or cboPieza.SelectedItem Is Nothing Then
                    nroPieza = 0
                Else
                    nroPieza = cboPieza.Text
                End If

                UnaCuenta.PUnPacienteo = PacienteSeleccionado
                Dim UnMovimiento As New Movimiento(UnaCuenta, monedaElegida, txtDescripcion.Text, unMovimientoSeleccionado.PFecha, unDebe, unHaber, nroPieza, cboEspecialidades.SelectedItem, chkTratamiento.Checked, ChkDestacado.Checked)
                ' Carrying over the selected id makes this object stand for the existing record
                ' rather than a new one.
                UnMovimiento.PIdMovimiento = unMovimientoSeleccionado.PIdMovimiento

                Fachada.instancia.ModificarMovimientoACuentaCorriente(UnaCuenta, UnMovimiento, cboOdontologos1.SelectedItem, True)

                CargarDatosCuentaCorriente()

                Me.Cursor = Cursors.Default
            Else
                Throw New Exception("Seleccione un movimiento de la grilla.")
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnELiminarMov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnELiminarMovimiento.Click
        Try
            ' The cursor is set before the check, so the thrown "select a movement" error relies
            ' on the Catch to restore it.
            Me.Cursor = Cursors.WaitCursor

            If unMovimientoSeleccionado IsNot Nothing Then
                If MsgBox("¿Desea eliminar el movimiento seleccionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                    Fachada.instancia.EliminarMovimientoACuentaCorriente(UnaCuenta, unMovimientoSeleccionado, cboOdontologos1.SelectedItem, True)
                    CargarDatosCuentaCorriente()
                End If
            Else
                Throw New Exception("Seleccione un movimiento de la grilla.")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnLimpiarCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiarCuenta.Click
        Try
            If MsgBox("¿Desea eliminar todos los movimientos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                Fachada.instancia.VaciarCuenta(UnaCuenta)
                CargarDatosCuentaCorriente()
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub txtMonto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMonto.KeyPress
        If e.KeyChar = "." Then
            ' Lets the dot key type the comma used as the decimal separator.
            e.KeyChar = ","
        End If
    End Sub

    Private Sub dgvCuentasCorrientes_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCuentasCorrientes.SelectionChanged

        Try
            If dgvCuentasCorrientes.SelectedRows.Count > 0 Then
                ' The selected row's first cell holds the movement id.
                unMovimientoSeleccionado = Fachada.instancia.CargarMovimientoXIdEnCuentaCorriente(UnaCuenta, CInt(dgvCuentasCorrientes.SelectedRows(0).Cells(0).Value))

                If unMovimientoSeleccionado IsNot Nothing Then
                    txtDescripcion.Text = unMovimientoSeleccionado.PDescripcion
                    chkTratamiento.Checked = unMovimientoSeleccionado.PTratamiento
                    ChkDestacado.Checked = unMovimientoSeleccionado.PDestacado

                    If unMovimientoSeleccionado.PUnaMoneda.PIdMoneda = 1 Then
                        optPesos.Checked = True
                    ElseIf unMovimientoSeleccionado.PUnaMoneda.PIdMoneda = 2 Then
                        optDolar.Checked = True
                    End If

                    If unMovimientoSeleccionado.PDebe > 0 Then
                        txtMonto.Value = unMovimientoSeleccionado.PDebe
                        optDebito.Checked = True
                    ElseIf unMovimientoSeleccionado.PHaber > 0 Then
                        txtMonto.Value = unMovimientoSeleccionado.PHaber
                        optCredito.Checked = True
                    Else
                        ' When both debit and credit are zero, the debit/credit option keeps its
                        ' previous state.
                        txtMonto.Value = 0
                    End If

                    If unMovimientoSeleccionado.PNroPieza <> 0 Then
                        cboPieza.Text = unMovimientoSeleccionado.PNroPieza
                    Else
                        cboPieza.Text = ""
                    End If

                    cboEspecialidades.SelectedItem = unMovimientoSeleccionado.PUnaEspecialidad

                Else
                    chkTratamiento.Checked = False
                    ChkDestacado.Checked = False
                    txtDescripcion.Text = ""
                    txtMonto.Value = 0
                    optDebito.Checked = True
                    optPesos.Checked = True
                    cboPieza.Text = ""
                    cboEspecialidades.SelectedIndex = 0
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Btnimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnimprimir.Click
        Try
            If PacienteSeleccionado IsNot Nothing Then
                If UnaCuenta IsNot Nothing Then
                    ' The check uses all of the account's movements, not just the ones the filter
                    ' leaves in the grid.
                    If UnaCuenta.PMovimientos.Count = 0 Then
                        Throw New Exception("No hay movimientos para imprimir.")
                    End If

                    Me.Cursor = Cursors.WaitCursor

                    UnIuInformes = New IUInformes
                    ' The first two entries of listaMonedas supply the peso and dollar symbols, in
                    ' that order.
                    IUInformes.CargarInformeCuentaCorrienteXIdPaciente(PacienteSeleccionado.PIdPaciente, CType(listaMonedas(0), Moneda).PSimbolo, CType(listaMonedas(1), Moneda).PSimbolo)

                    IUInformes.MdiParent = Me.MdiParent
                    IUInformes.BringToFront()

                    Me.Cursor = Cursors.Default

                    IUInformes.Show()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub ChkFiltro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFiltro.CheckedChanged
        Me.Cursor = Cursors.WaitCursor

        If ChkFiltro.Checked = True Then
            DtpFechaDesde.Enabled = True
            DtpFechaHasta.Enabled = True
        Else
            DtpFechaDesde.Enabled = False
            DtpFechaHasta.Enabled = False
        End If

        CargarDatosCuentaCorriente()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DtpFechaDesde_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtpFechaDesde.ValueChanged
        ' With an invalid range the grid is not reloaded and keeps its previous contents.
        If DtpFechaDesde.Value <= DtpFechaHasta.Value Then
            CargarDatosCuentaCorriente()
        Else
            MsgBox("La fecha desde no puede ser mayor que la fecha hasta.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub DtpFechaHasta_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtpFechaHasta.ValueChanged
        If DtpFechaDesde.Value <= DtpFechaHasta.Value Then
            CargarDatosCuentaCorriente()
        Else
            MsgBox("La fecha desde no puede ser mayor que la fecha hasta.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub dgvCuentasCorrientes_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCuentasCorrientes.CellClick
        ' Mono raises CellClick at mouse-down, before the grid moves the selection to the clicked row
        ' (Windows raises it after): the click is handled once the selection has moved.
        Me.BeginInvoke(New DataGridViewCellEventHandler(AddressOf dgvCuentasCorrientes_ClicTrasLaSeleccion), sender, e)
    End Sub

    Private Sub dgvCuentasCorrientes_ClicTrasLaSeleccion(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If dgvCuentasCorrientes.Rows.Count > 0 Then
            ' A second click on an already selected row deselects it and blanks the fields. A
            ' third click selects it again.
            If rowIndexSeleccionado <> e.RowIndex Then
                rowIndexSeleccionado = e.RowIndex
                seleccionada = True
            ElseIf rowIndexSeleccionado = e.RowIndex And seleccionada = True Then
                'si es la misma linea y esta seleccionada

                'blanquear campos
                cboEspecialidades.SelectedIndex = 0
                txtDescripcion.Text = ""
                ChkDestacado.Checked = False
                chkTratamiento.Checked = False
                txtMonto.Value = 0
                optDebito.Checked = True
                optPesos.Checked = True
                cboPieza.Text = ""

                'saco la seleccion
                unMovimientoSeleccionado = Nothing
                dgvCuentasCorrientes.Rows(e.RowIndex).Selected = False
                seleccionada = False
            Else
                seleccionada = True
            End If
        End If
    End Sub

    Private Sub CargarHistoriaClinica()
        Try

            ' Cleared first so that with no patient the grid is left empty.
            DGVHistoriaClinica.Rows.Clear()

            If (PacienteSeleccionado IsNot Nothing) Then
                For Each unMovimiento As Movimiento In Fachada.instancia.CargarHistoriaClinicaXPaciente(PacienteSeleccionado.PIdPaciente)
                    DGVHistoriaClinica.Rows.Add(unMovimiento.PFecha.ToShortDateString, unMovimiento.PDescripcion)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    Public Sub cargarImagenes()
        Dim ImagenesPrevias As System.Drawing.Bitmap
        Dim i As Integer
        Dim unaFoto As Dominio.Foto
        Try
            indexImg = 0
            ListaFotos.Clear()
            ListView1.Clear()
            ImageList1.Images.Clear()
            txtdescripcionFoto.Text = ""
            ' The sample image is shown whenever no photo is selected.
            PictureBox1.Image = imgmuestra.Image
            If Not PacienteSeleccionado Is Nothing Then
                Me.Cursor = Cursors.WaitCursor
                ListaFotos = Fachada.instancia.CargarFotoXIdPaciente(PacienteSeleccionado.PIdPaciente)
                ' ImageList1, ListaFotos and the ListView image indexes stay parallel: image index
                ' i is the photo at position i in ListaFotos. Later lookups and deletes depend on
                ' this.
                For i = 0 To ListaFotos.Count - 1
                    unaFoto = ListaFotos.Item(i)
                    ImagenesPrevias = Fachada.instancia.DecodificarFoto(unaFoto.PBase64)
                    ImageList1.Images.Add(ImagenesPrevias)
                    ListView1.Items.Add(unaFoto.PNombre, i)
                    ' indexImg ends up equal to the number of images, so GuardarFotos appends new
                    ' photos at the next free index.
                    indexImg = indexImg + 1
                Next
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Try
            ' When the selection is emptied, SelectedItems(0) throws, and the Catch does the same
            ' reset as the Else branch.
            If (Not ListView1.SelectedItems(0) Is Nothing) Then

                If (Not ListView1.SelectedItems(0) Is Nothing) Then
                    fotoSeleccionada = ListaFotos(ListView1.SelectedItems(0).ImageIndex)
                    PictureBox1.Image = Fachada.instancia.DecodificarFoto(fotoSeleccionada.PBase64)
                    txtdescripcionFoto.Text = fotoSeleccionada.PDescripcion
                End If
            Else
                fotoSeleccionada = Nothing
                txtdescripcionFoto.Text = ""
                PictureBox1.Image = imgmuestra.Image
            End If
        Catch ex As Exception
            fotoSeleccionada = Nothing
            txtdescripcionFoto.Text = ""
            PictureBox1.Image = imgmuestra.Image
        End Try

    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If Not PacienteSeleccionado Is Nothing Then
            Dim formImg As New IUAgregarImagenes(PacienteSeleccionado, Me)
            formImg.ShowDialog()
            PBGuardarFotos.Visible = True
            ' Runs after the modal dialog closes and saves whatever FotosParaGuardar holds at that
            ' point, which may be nothing.
            GuardarFotos()

        End If
    End Sub

    Public Sub GuardarFotos()
        Try

            Dim newImg As System.Drawing.Bitmap
            Me.Cursor = Cursors.WaitCursor
            If FotosParaGuardar.Count > 0 Then
                PBGuardarFotos.Show()
                PBGuardarFotos.Value = 0
                PBGuardarFotos.Maximum = FotosParaGuardar.Count
                For Each fotoAGuardar As Foto In FotosParaGuardar
                    ' Each photo is saved before it is listed. If one save fails, the earlier ones
                    ' stay saved and listed, and the rest are discarded by the Clear in the Catch
                    ' without being saved.
                    Fachada.instancia.GuardarFoto(fotoAGuardar)
                    newImg = Fachada.instancia.DecodificarFoto(fotoAGuardar.PBase64)
                    ListaFotos.Add(fotoAGuardar)
                    ImageList1.Images.Add(newImg)
                    ListView1.Items.Add(fotoAGuardar.PNombre, indexImg)
                    indexImg = indexImg + 1
                    PBGuardarFotos.Value += 1

                Next
                PBGuardarFotos.Visible = False
            End If
            Me.Cursor = Cursors.Default
            ' Cleared on both paths so a later call never saves the same photos again.
            FotosParaGuardar.Clear()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            PBGuardarFotos.Visible = False
            FotosParaGuardar.Clear()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnBorrarFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarFoto.Click
        Try
            If Not PacienteSeleccionado Is Nothing And Not fotoSeleccionada Is Nothing Then
                Me.Cursor = Cursors.WaitCursor
                ' The list is changed only when the delete reports success.
                If Fachada.instancia.EliminarFoto(fotoSeleccionada) Then
                    Dim index As Integer = ListView1.SelectedItems(0).ImageIndex
                    ' Removing shifts every later position, so the remaining ImageIndex values no
                    ' longer match and the lists must be rebuilt.
                    ListaFotos.RemoveAt(index)
                    recargarListaFotos()
                End If
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
