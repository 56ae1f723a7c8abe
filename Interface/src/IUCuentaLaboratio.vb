' Shows a laboratory's current account. Picking a laboratory loads its account and movements
' through the Fachada singleton. The grid then lists each movement with a running balance per
' currency. cargarDatos must run first, because it fills the combo and listaMonedas. setMonedas,
' the print button and the add-movement dialog read listaMonedas by position: index 0 feeds the L
' columns and index 1 the S columns. The combo, the filter checkbox and both date pickers all
' reload the account from Fachada through CargarDatosCuentaCorriente.
Imports Servicios
Imports Dominio
Public Class IUCuentaLaboratio

    ''' <summary>
    ''' Holds the account last loaded. It stays Nothing until a laboratory is selected, which the
    ''' print handler checks.
    ''' </summary>
    Private unacuenta As CuentaCorrienteLaboratorio
    Private unOdontolo As Odontologo
    ''' <summary>
    ''' Filled by cargarDatos, and it needs at least two entries because later code indexes 0 and 1.
    ''' </summary>
    Private listaMonedas As ArrayList

    Public Sub New(ByVal unOdontologo As Odontologo)
        ' Llamada necesaria al diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.unOdontolo = unOdontologo
        ' With no dentist the add-movement button is hidden, since the dialog it opens receives
        ' unOdontolo.
        If unOdontologo Is Nothing Then
            btnAgregarMovimiento.Visible = False
        End If

    End Sub


    Public Sub cargarDatos()
        Try
            Me.cboLaboratorio.Items.Clear()
            ' Items are later cast back with DirectCast to Laboratorio, so the list must hold
            ' Laboratorio objects.
            Me.cboLaboratorio.Items.AddRange(Fachada.instancia.CargarLaboratorios().ToArray)
            Me.dgvCuentasCorrientes.Rows.Clear()

            Me.cboLaboratorio.Text = ""

            Me.listaMonedas = Fachada.instancia.CargarMonedas()
            Me.setMonedas()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Public Sub setMonedas()
        ' With fewer than two currencies this indexing throws, and the exception surfaces through
        ' cargarDatos's message box.
        Dim Peso As String = DirectCast(Me.listaMonedas(0), Moneda).PSimbolo
        Dim Dolar As String = DirectCast(Me.listaMonedas(1), Moneda).PSimbolo

        Me.Label31.Text = "Saldo " & Peso
        Me.Label37.Text = "Saldo " & Dolar
        Me.dgvCuentasCorrientes.Columns("DebeL").HeaderText = "Debe" & Peso
        Me.dgvCuentasCorrientes.Columns("HaberL").HeaderText = "Haber" & Peso
        Me.dgvCuentasCorrientes.Columns("SaldoL").HeaderText = "Saldo" & Peso
        Me.dgvCuentasCorrientes.Columns("DebeS").HeaderText = "Debe" & Dolar
        Me.dgvCuentasCorrientes.Columns("HaberS").HeaderText = "Haber" & Dolar
        Me.dgvCuentasCorrientes.Columns("SaldoS").HeaderText = "Saldo" & Dolar

    End Sub

    Public Sub CargarDatosCuentaCorriente()
        Try
            If Me.cboLaboratorio.SelectedItem IsNot Nothing Then
                Dim unLaboratorio As Laboratorio = DirectCast(cboLaboratorio.SelectedItem, Laboratorio)
                ' The movements are loaded separately and stored on the account, because the
                ' filter and the print check both read PMovimientos.
                unacuenta = Fachada.instancia.CargarCuentaCorrienteXLaboratorio(unLaboratorio)

                unacuenta.PMovimientos = Fachada.instancia.CargarMovimientosXCuentaCorrienteLaboratorio(unacuenta)

                If ChkFiltro.Checked Then
                    ' With the filter on, only the range between the two pickers is shown, as
                    ' selected by the account itself.
                    CargarMovimientos(unacuenta.CargarMovimientosPorFechas(DtpFechaDesde.Value, DtpFechaHasta.Value))
                Else
                    CargarMovimientos(unacuenta.PMovimientos)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub CargarMovimientos(ByVal Movimientos As ArrayList)
        dgvCuentasCorrientes.Rows.Clear()

        ' These two objects only carry ids 1 and 2 as keys for matching movements. A movement with
        ' any other currency id gets no row.
        Dim unaMonedaPeso As New Moneda
        Dim unaMonedaDolar As New Moneda

        unaMonedaPeso.PIdMoneda = 1
        unaMonedaDolar.PIdMoneda = 2

        ' The balances accumulate in list order, so each row shows the sum up to that row. For
        ' example, currency 1 movements with GetSaldo 100 then -30 display 100 and 70.
        Dim SaldoL As Decimal = 0
        Dim SaldoS As Decimal = 0

        Dim debeTexto, haberTexto As String
        For Each unMov As MovimientoLaboratorio In Movimientos
            debeTexto = ""
            haberTexto = ""

            ' A movement with id 0 shows blank debe and haber cells but still adds to the balance.
            ' Amounts of zero or less are also left blank.
            If unMov.PIdMovimiento <> 0 Then
                If unMov.PDebe > 0 Then
                    debeTexto = unMov.PDebe.ToString()
                End If

                If unMov.PHaber > 0 Then
                    haberTexto = unMov.PHaber.ToString()
                End If
            End If

            If unMov.PUnaMoneda.PIdMoneda = unaMonedaPeso.PIdMoneda Then
                SaldoL = SaldoL + unMov.GetSaldo

                ' Rows hold id, description and date, then three L cells and three S cells. A row
                ' fills only the three cells of its own currency.
                dgvCuentasCorrientes.Rows.Add(unMov.PIdMovimiento, unMov.PDescripcion, unMov.PFecha.ToShortDateString, debeTexto, haberTexto, SaldoL, "", "", "")

            ElseIf unMov.PUnaMoneda.PIdMoneda = unaMonedaDolar.PIdMoneda Then
                SaldoS = SaldoS + unMov.GetSaldo

                dgvCuentasCorrientes.Rows.Add(unMov.PIdMovimiento, unMov.PDescripcion, unMov.PFecha.ToShortDateString, "", "", "", debeTexto, haberTexto, SaldoS)

            End If

        Next

        ' The labels come from the account's own GetSaldo, not from the running totals of the rows
        ' just shown. With the "##,##0.00" format, 1234.5 displays as 1,234.50 under a culture
        ' that uses comma grouping.
        Me.lblSaldoPesos.Text = Me.unacuenta.GetSaldo(unaMonedaPeso).ToString("##,##0.00")
        Me.lblSaldoDolares.Text = Me.unacuenta.GetSaldo(unaMonedaDolar).ToString("##,##0.00")

        dgvCuentasCorrientes.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        dgvCuentasCorrientes.AutoResizeRows(DataGridViewAutoSizeRowsMode.DisplayedCells)

    End Sub

    Private Sub ChkFiltro_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkFiltro.CheckedChanged

        Me.Cursor = Cursors.WaitCursor
        ' The pickers are enabled only while filtering, and every toggle reloads the grid.
        If Me.ChkFiltro.Checked Then
            Me.DtpFechaDesde.Enabled = True
            Me.DtpFechaHasta.Enabled = True
        Else
            Me.DtpFechaDesde.Enabled = False
            Me.DtpFechaHasta.Enabled = False
        End If
        Me.CargarDatosCuentaCorriente()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cboLaboratorio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLaboratorio.SelectedIndexChanged
        Me.CargarDatosCuentaCorriente()
    End Sub

    Private Sub DtpFechaDesde_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtpFechaDesde.ValueChanged
        Me.CargarDatosCuentaCorriente()
    End Sub

    Private Sub DtpFechaHasta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtpFechaHasta.ValueChanged
        Me.CargarDatosCuentaCorriente()
    End Sub

    Private Sub btnAgregarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarMovimiento.Click
        Dim unaIU As IUAgregarMovimientoLaboratorio
        If cboLaboratorio.SelectedItem IsNot Nothing Then
            unaIU = New IUAgregarMovimientoLaboratorio(DirectCast(cboLaboratorio.SelectedItem, Laboratorio), Me.unOdontolo, Me.listaMonedas)
            ' ShowDialog blocks until the dialog closes, so the reload afterward picks up any
            ' movement it saved.
            unaIU.ShowDialog()
            Me.CargarDatosCuentaCorriente()
        Else : MsgBox("Seleccione un laboratorio.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        Try
            If Me.cboLaboratorio.SelectedItem IsNot Nothing AndAlso Me.unacuenta IsNot Nothing Then
                ' The count covers the unfiltered movement list. Throwing routes the empty case to
                ' the catch's message box.
                If Me.unacuenta.PMovimientos.Count = 0 Then
                    Throw New Exception("No hay movimientos para imprimir.")
                End If

                Me.Cursor = Cursors.WaitCursor

                ' The report form is passed the selected laboratory id and both currency symbols,
                ' in the same order setMonedas uses.
                IUInformes.CargarInformeCuentaCorrienteXIdLaboratorios(DirectCast(Me.cboLaboratorio.SelectedItem, Dominio.Laboratorio).PIdLaboratorio, DirectCast(Me.listaMonedas(0), Dominio.Moneda).PSimbolo, DirectCast(Me.listaMonedas(1), Dominio.Moneda).PSimbolo)
                IUInformes.MdiParent = Me.MdiParent
                IUInformes.BringToFront()

                Me.Cursor = Cursors.Default
                IUInformes.Show()

            End If
        Catch ex As Exception
            ' The cursor is reset here as well, since an exception skips the reset inside the Try.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub GrpFiltro_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
