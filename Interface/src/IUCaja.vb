' Windows Forms screen for a dentist's monthly cash box ("caja"): it shows the month's movements
' in a grid with running peso and dollar balances, a per-specialty summary, and lets the user open
' or close the caja and add, modify or delete movements. cargarDatos fills the month, year and day
' combos and the lookup lists, and sets bandera only at its end. From then on the filter handlers
' call cargarCaja, which loads the Caja through Fachada.instancia and hands it to
' CargarEstadoDeCaja, CargarMovimientos and cargarResumenEspecialidades. The movement buttons
' build a CajaMovimiento from the input controls, pass it to Fachada.instancia and then call
' cargarCaja to redraw. Grid selection feeds unMovimientoSeleccionado, and otraBandera blocks that
' while the grid is being rebuilt.
Imports Dominio
Imports Servicios

Public Class IUCaja

    ''' <summary>
    ''' Caja currently displayed. The filter handlers set it to Nothing before reloading, and the
    ''' movement buttons and printing pass it on as it was last loaded.
    ''' </summary>
    Dim unaCaja As Caja
    ''' <summary>
    ''' Dentist whose caja is shown. It comes from the constructor or from cboOdontologos and may be
    ''' Nothing; the open, close and add paths refuse to run without it.
    ''' </summary>
    Dim unOdontologo As Odontologo
    Dim unUsuario As Usuario

    ''' <summary>
    ''' Starts empty and is replaced in cargarDatos. getEspecialidadXid and the specialty summary
    ''' both search this list, so every movement's specialty id must be in it.
    ''' </summary>
    Dim listaEspecialidades As ArrayList
    ''' <summary>
    ''' setMonedas and printing read index 0 as the peso currency and index 1 as the dollar
    ''' currency, so the list needs at least two entries in that order.
    ''' </summary>
    Dim listaMonedas As ArrayList
    ''' <summary>
    ''' Stays False until cargarDatos has finished. Filling the combos raises their change events,
    ''' and this flag keeps those events from reloading a half-built screen.
    ''' </summary>
    Dim bandera As Boolean = False

    Dim unMovimientoSeleccionado As CajaMovimiento
    ''' <summary>
    ''' rowIndexSeleccionado and seleccionada track the last clicked row, so that clicking the same
    ''' row a second time deselects it.
    ''' </summary>
    Dim rowIndexSeleccionado As Integer = -1
    Dim seleccionada As Boolean = False
    ''' <summary>
    ''' False while CargarMovimientos rebuilds the grid, so SelectionChanged does not look up a
    ''' movement for every row as it is added.
    ''' </summary>
    Private otraBandera As Boolean

    ''' <summary>
    ''' The month combo items and getNumeroMesXStrMes both compare against these shared strings, so
    ''' renaming one keeps both in step.
    ''' </summary>
    Public Shared ENERO As String = "Enero"
    Public Shared FEBRERO As String = "Febrero"
    Public Shared MARZO As String = "Marzo"
    Public Shared ABRIL As String = "Abril"
    Public Shared MAYO As String = "Mayo"
    Public Shared JUNIO As String = "Junio"
    Public Shared JULIO As String = "Julio"
    Public Shared AGOSTO As String = "Agosto"
    Public Shared SEPTIEMBRE As String = "Septiembre"
    Public Shared OCTUBRE As String = "Octubre"
    Public Shared NOVIEMBRE As String = "Noviembre"
    Public Shared DICIEMBRE As String = "Diciembre"

    ''' <summary>
    ''' unOdontologo may be Nothing here, for example for a user who picks the dentist later in the
    ''' combo. Nothing is loaded yet: cargarDatos must be called afterwards, and until then
    ''' cargarCaja does nothing.
    ''' </summary>
    Public Sub New(ByVal unUsuario As Usuario, ByVal unOdontologo As Odontologo)
        Me.InitializeComponent()
        listaEspecialidades = New ArrayList()
        Me.unOdontologo = unOdontologo
        Me.unUsuario = unUsuario
    End Sub

    ''' <summary>
    ''' Has two modes. With chkVerTodos checked, the dentist's caja is used only for the state
    ''' display; when no dentist or caja exists, an empty Caja stands in. Its movements are then
    ''' replaced by every movement of the month and year from CargarCajaMovimientosXFecha, which
    ''' takes no dentist. Unchecked, a dentist and an existing caja are required. Otherwise the grid
    ''' stays cleared, and the summary and totals keep their previous contents.
    ''' </summary>
    Public Sub cargarCaja()
        Try

            If Me.bandera Then
                dgvCajaMovimientos.Rows.Clear()
                If Me.chkVerTodos.Checked Then
                    If Me.unOdontologo IsNot Nothing Then
                        ' The month combo text is turned into its number, for example "Marzo"
                        ' becomes 3. The year is passed as the combo text.
                        Me.unaCaja = Fachada.instancia.CargarCajaXMesAño(Me.getNumeroMesXStrMes(cboMes.Text), Me.cboAño.Text, Me.unOdontologo)
                        ' Runs before the empty Caja is substituted, so a missing caja is shown as
                        ' "No abierta" instead of the placeholder's state.
                        Me.CargarEstadoDeCaja(Me.unaCaja)
                        If unaCaja Is Nothing Then
                            Me.unaCaja = New Caja()
                        End If
                    Else
                        Me.unaCaja = New Caja()
                    End If
                    If (Me.unaCaja IsNot Nothing) Then
                        Me.unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXFecha(Me.getNumeroMesXStrMes(cboMes.Text), Me.cboAño.Text)
                        Me.CargarMovimientos(Me.unaCaja, Me.unaCaja.PCajaMovimientos)
                        Me.cargarResumenEspecialidades(Me.unaCaja)
                        Me.limpiarCampos()
                    End If
                Else
                    If Me.unOdontologo IsNot Nothing Then
                        Me.unaCaja = Fachada.instancia.CargarCajaXMesAño(Me.getNumeroMesXStrMes(cboMes.Text), Me.cboAño.Text, Me.unOdontologo)
                        Me.CargarEstadoDeCaja(Me.unaCaja)
                        If (Me.unaCaja IsNot Nothing) Then
                            Me.unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXCaja(Me.unaCaja)
                            Me.CargarMovimientos(Me.unaCaja, Me.unaCaja.PCajaMovimientos)
                            Me.cargarResumenEspecialidades(Me.unaCaja)
                            Me.limpiarCampos()
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure, including one raised while CargarMovimientos is part-way through the
            ' grid, is only shown in a message box, so the grid may be left partly filled.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the state label and makes only the applicable button visible: Cerrar for an open caja,
    ''' Abrir for a closed or missing one. A state matching neither constant updates the label text
    ''' but leaves the colour and buttons as they were.
    ''' </summary>
    Public Sub CargarEstadoDeCaja(ByVal unaCaja As Caja)
        If unaCaja Is Nothing = False Then
            If unaCaja.PEstado = Caja.ABIERTA Then
                Me.lblEstado.ForeColor = Color.Green
                btnAbrirCaja.Visible = False
                btnCerrarCaja.Visible = True
            ElseIf unaCaja.PEstado = Caja.CERRADA Then
                Me.lblEstado.ForeColor = Color.Red
                btnAbrirCaja.Visible = True
                btnCerrarCaja.Visible = False
            End If
            Me.lblEstado.Text = "Estado: " + unaCaja.PEstado
        Else
            Me.lblEstado.ForeColor = Color.Black
            Me.lblEstado.Text = "Estado: No abierta"
            btnAbrirCaja.Visible = True
            btnCerrarCaja.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid. Column order is id, type, concept, date, specialty, pesos in, pesos out,
    ''' pesos balance, dollars in, dollars out, dollars balance, dentist. Each currency keeps its
    ''' own running balance. In day mode it starts from that day's opening balance: for example, 100
    ''' pesos opening, then an ingreso of 50 shows 150 and an egreso of 30 shows 120. In month mode
    ''' both balances start at 0.
    ''' </summary>
    Public Sub CargarMovimientos(ByVal unaCaja As Caja, ByVal CajaMovimientos As ArrayList)

        dgvCajaMovimientos.Rows.Clear()
        ' Turned off before rows are added and turned back on at the end, because adding rows
        ' moves the selection.
        Me.otraBandera = False
        ' Currencies are matched only by PIdMoneda, with 1 for pesos and 2 for dollars, the same
        ' ids the option buttons use when a movement is saved.
        Dim unaMonedaPesos As Moneda = New Dominio.Moneda()
        Dim unaMonedaDolar As Moneda = New Dominio.Moneda()
        unaMonedaPesos.PIdMoneda = 1 'PESOS
        unaMonedaDolar.PIdMoneda = 2 'DOLAR

        Dim totalEnPesos As Decimal
        Dim totalEnDolares As Decimal

        totalEnPesos = 0
        totalEnDolares = 0

        ' Day mode: only movements whose date falls on the day chosen in cboDia are listed, after
        ' an opening-balance row.
        If Me.chkHabilitarDias.Checked Then

            Dim saldoInicial As Decimal
            ' The day is passed as the combo text. The caja computes the opening balance for each
            ' currency separately.
            saldoInicial = unaCaja.GetSaldoInicialXDia(unaMonedaPesos, cboDia.Text)
            totalEnPesos = saldoInicial.ToString("##,##0.00")

            saldoInicial = unaCaja.GetSaldoInicialXDia(unaMonedaDolar, cboDia.Text)
            totalEnDolares = saldoInicial.ToString("##,##0.00")

            ' The opening row carries id 0 in the first cell, and its amounts sit only in the two
            ' balance columns.
            dgvCajaMovimientos.Rows.Add(0, "", _
                                        "Saldo Inicial", "", "", "", _
                                        "", totalEnPesos, "", "", _
                                        totalEnDolares, "")

            ' The collection holds the whole month, so movements from other days are skipped by
            ' the Day test below. A currency id other than 1 or 2, or a type other than INGRESO or
            ' EGRESO, adds no row and does not change the balance.
            For Each unCajaMovimiento As CajaMovimiento In CajaMovimientos

                Dim offsetIngresoPesos As String = ""
                Dim offsetEgresoPesos As String = ""
                If unCajaMovimiento.PFecha.Day = cboDia.Text Then
                    If unCajaMovimiento.PUnaMoneda.PIdMoneda = unaMonedaPesos.PIdMoneda Then
                        If unCajaMovimiento.PTipoMovimiento = CajaMovimiento.INGRESO Then
                            totalEnPesos += unCajaMovimiento.PMonto
                            ' getEspecialidadXid returns Nothing for an id missing from
                            ' listaEspecialidades, and reading PNombre then throws, which aborts
                            ' the rebuild through cargarCaja's handler.
                            dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, unCajaMovimiento.PMonto, "", totalEnPesos, "", "", "", unCajaMovimiento.PUnaCaja.POdontologo)
                        ElseIf unCajaMovimiento.PTipoMovimiento = CajaMovimiento.EGRESO Then
                            totalEnPesos -= unCajaMovimiento.PMonto
                            dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, "", unCajaMovimiento.PMonto, totalEnPesos, "", "", "", unCajaMovimiento.PUnaCaja.POdontologo)
                        End If
                    ElseIf unCajaMovimiento.PUnaMoneda.PIdMoneda = unaMonedaDolar.PIdMoneda Then
                        If unCajaMovimiento.PTipoMovimiento = CajaMovimiento.INGRESO Then
                            totalEnDolares += unCajaMovimiento.PMonto
                            dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, "", "", "", unCajaMovimiento.PMonto, "", totalEnDolares, unCajaMovimiento.PUnaCaja.POdontologo)
                        ElseIf unCajaMovimiento.PTipoMovimiento = CajaMovimiento.EGRESO Then
                            totalEnDolares -= unCajaMovimiento.PMonto
                            dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, "", "", "", "", unCajaMovimiento.PMonto, totalEnDolares, unCajaMovimiento.PUnaCaja.POdontologo)
                        End If
                    End If
                End If

            Next

            ' The labels take their totals from the Caja's own GetTotalXDia, not from the running
            ' balances computed in the loop.
            Me.lblCajaPesos.Text = unaCaja.GetTotalXDia(unaMonedaPesos, cboDia.Text).ToString("##,##0.00")
            Me.lblCajaDolares.Text = unaCaja.GetTotalXDia(unaMonedaDolar, cboDia.Text).ToString("##,##0.00")

        Else
            ' Month mode: every movement is listed with no opening row, and the balances start
            ' from zero.
            For Each unCajaMovimiento As CajaMovimiento In CajaMovimientos

                Dim offsetIngresoPesos As String = ""
                Dim offsetEgresoPesos As String = ""

                If unCajaMovimiento.PUnaMoneda.PIdMoneda = unaMonedaPesos.PIdMoneda Then
                    If unCajaMovimiento.PTipoMovimiento = CajaMovimiento.INGRESO Then
                        totalEnPesos += unCajaMovimiento.PMonto
                        dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, unCajaMovimiento.PMonto, "", totalEnPesos, "", "", "", unCajaMovimiento.PUnaCaja.POdontologo)
                    ElseIf unCajaMovimiento.PTipoMovimiento = CajaMovimiento.EGRESO Then
                        totalEnPesos -= unCajaMovimiento.PMonto
                        dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, "", unCajaMovimiento.PMonto, totalEnPesos, "", "", "", unCajaMovimiento.PUnaCaja.POdontologo)
                    End If
                ElseIf unCajaMovimiento.PUnaMoneda.PIdMoneda = unaMonedaDolar.PIdMoneda Then
                    If unCajaMovimiento.PTipoMovimiento = CajaMovimiento.INGRESO Then
                        totalEnDolares += unCajaMovimiento.PMonto
                        dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, "", "", "", unCajaMovimiento.PMonto, "", totalEnDolares, unCajaMovimiento.PUnaCaja.POdontologo)
                    ElseIf unCajaMovimiento.PTipoMovimiento = CajaMovimiento.EGRESO Then
                        totalEnDolares -= unCajaMovimiento.PMonto
                        dgvCajaMovimientos.Rows.Add(unCajaMovimiento.PIdCajaMovimiento, unCajaMovimiento.PTipoMovimiento, unCajaMovimiento.PConcepto, unCajaMovimiento.PFecha.ToShortDateString(), Me.getEspecialidadXid(unCajaMovimiento.PUnaEspecialidad.PIdEspecialidad).PNombre, "", "", "", "", unCajaMovimiento.PMonto, totalEnDolares, unCajaMovimiento.PUnaCaja.POdontologo)
                    End If
                End If

            Next

            ' In month mode the labels use the Caja's GetTotal for each currency.
            Me.lblCajaPesos.Text = unaCaja.GetTotal(unaMonedaPesos).ToString("##,##0.00")
            Me.lblCajaDolares.Text = unaCaja.GetTotal(unaMonedaDolar).ToString("##,##0.00")
        End If

        ' Selection handling is switched back on before limpiarCampos, so clearing the selection
        ' there resets unMovimientoSeleccionado.
        Me.otraBandera = True
        Me.limpiarCampos()
    End Sub

    ''' <summary>
    ''' Fills the summary list with one line per specialty and two totals from Fachada.instancia.
    ''' dia is 0 when day mode is off and the chosen day when it is on; both values are passed on
    ''' unchanged.
    ''' </summary>
    Public Sub cargarResumenEspecialidades(ByVal unaCaja As Caja)
        If unaCaja IsNot Nothing Then
            Me.ListViewEspecialidades.Items.Clear()
            Dim unaMonedaDolar As Moneda = New Dominio.Moneda()
            Dim unaMonedaPesos As Moneda = New Dominio.Moneda()
            unaMonedaDolar.PIdMoneda = 1 'PESOS
            unaMonedaPesos.PIdMoneda = 2 'DOLAR

            Dim dia As Integer
            dia = 0

            If (chkHabilitarDias.Checked) Then
                ' Converts the combo text to Integer, which throws if the text is empty or not a
                ' number.
                dia = Me.cboDia.Text
            End If

            For Each unaEspecialidad As Especialidad In listaEspecialidades

                ' Specialties with id 1 or lower get no summary line.
                If unaEspecialidad.PIdEspecialidad > 1 Then

                    Dim totalDolar As Decimal
                    Dim totalPesos As Decimal
                    totalDolar = Fachada.instancia.GetTotalCajaXEspecialidad(unaCaja, unaMonedaDolar, unaEspecialidad, dia)
                    totalPesos = Fachada.instancia.GetTotalCajaXEspecialidad(unaCaja, unaMonedaPesos, unaEspecialidad, dia)

                    ' The subitems fill columns 1 and 2, whose headers are set by setMonedas.
                    Dim listViewItem As ListViewItem = New ListViewItem()
                    listViewItem.Text = unaEspecialidad.PNombre
                    listViewItem.SubItems.Add(totalDolar.ToString("##,##0.00"))
                    listViewItem.SubItems.Add(totalPesos.ToString("##,##0.00"))
                    Me.ListViewEspecialidades.Items.Add(listViewItem)

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Must run once after construction. It fills the year combo with 2012 through 2050 and the
    ''' twelve month names, preselects today's month, year and day, and loads specialties and
    ''' currencies. It then applies the user-type setup. bandera is set last, so the change events
    ''' fired along the way do not reload.
    ''' </summary>
    Public Sub cargarDatos()

        Dim i As Integer = 2012

        While i <= 2050
            Me.cboAño.Items.Add(i)
            i = i + 1
        End While

        Me.cboMes.Items.Add(ENERO)
        Me.cboMes.Items.Add(FEBRERO)
        Me.cboMes.Items.Add(MARZO)
        Me.cboMes.Items.Add(ABRIL)
        Me.cboMes.Items.Add(MAYO)
        Me.cboMes.Items.Add(JUNIO)
        Me.cboMes.Items.Add(JULIO)
        Me.cboMes.Items.Add(AGOSTO)
        Me.cboMes.Items.Add(SEPTIEMBRE)
        Me.cboMes.Items.Add(OCTUBRE)
        Me.cboMes.Items.Add(NOVIEMBRE)
        Me.cboMes.Items.Add(DICIEMBRE)

        ' Setting Text selects the matching month item. This raises cboMes_SelectedIndexChanged,
        ' which is ignored while bandera is False.
        If DateTime.Today.Month = 1 Then
            Me.cboMes.Text = ENERO
        ElseIf DateTime.Today.Month = 2 Then
            Me.cboMes.Text = FEBRERO
        ElseIf DateTime.Today.Month = 3 Then
            Me.cboMes.Text = MARZO
        ElseIf DateTime.Today.Month = 4 Then
            Me.cboMes.Text = ABRIL
        ElseIf DateTime.Today.Month = 5 Then
            Me.cboMes.Text = MAYO
        ElseIf DateTime.Today.Month = 6 Then
            Me.cboMes.Text = JUNIO
        ElseIf DateTime.Today.Month = 7 Then
            Me.cboMes.Text = JULIO
        ElseIf DateTime.Today.Month = 8 Then
            Me.cboMes.Text = AGOSTO
        ElseIf DateTime.Today.Month = 9 Then
            Me.cboMes.Text = SEPTIEMBRE
        ElseIf DateTime.Today.Month = 10 Then
            Me.cboMes.Text = OCTUBRE
        ElseIf DateTime.Today.Month = 11 Then
            Me.cboMes.Text = NOVIEMBRE
        ElseIf DateTime.Today.Month = 12 Then
            Me.cboMes.Text = DICIEMBRE
        End If

        Me.cboAño.Text = DateTime.Today.Year
        ' Fills the day combo for the current month before selecting today's day in it, for
        ' example 29 items for February 2024.
        Me.cargarComboDias(DateTime.Today.Month, DateTime.Today.Year)
        Me.cboDia.Text = DateTime.Today.Day

        Me.listaEspecialidades = Fachada.instancia.CargarEspecialidades()
        Me.listaMonedas = Fachada.instancia.CargarMonedas()
        ' The specialty combo holds the same objects as listaEspecialidades. limpiarCampos and
        ' optEgreso rely on index 0 being present.
        Me.cboEspecialidades.Items.AddRange(Me.listaEspecialidades.ToArray())
        Me.setMonedas()
        Me.CargarConfiguracionInicial()
        ' From here on, changes to month, year, day, dentist and the checkboxes trigger
        ' cargarCaja.
        Me.bandera = True
    End Sub

    Public Sub CargarConfiguracionInicial()
        Try
            If Me.unUsuario.PTipoUsuario.PNombre = TipoUsuario.ODONTOLOGO Then
                If Me.unOdontologo IsNot Nothing Then
                    Me.cboOdontologos.Items.Add(Me.unOdontologo)
                    ' Selecting the dentist fires cboOdontologos_SelectedIndexChanged, which
                    ' reassigns the same dentist and calls cargarCaja; that call does nothing
                    ' because bandera is still False.
                    Me.cboOdontologos.SelectedItem = Me.unOdontologo
                    Me.cboOdontologos.Enabled = False
                    Me.GrpOdontologos.Visible = False
                    Me.chkVerTodos.Visible = False
                    Me.dgvCajaMovimientos.Columns("ColOdontologo").Visible = False
                End If
            ElseIf Me.unUsuario.PTipoUsuario.PNombre = TipoUsuario.GESTOR Then
                Me.cboOdontologos.Items.Clear()
                Me.cboOdontologos.Items.AddRange(Fachada.instancia.CargarOdontologos().ToArray)
                ' Checking the box fires chkVerTodos_CheckedChanged, which shows the dentist
                ' column. Its cargarCaja call does nothing at this point.
                Me.chkVerTodos.Checked = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lists days 1 to the month's length. DaysInMonth throws ArgumentOutOfRangeException when mes
    ''' is outside 1 to 12, which happens when getNumeroMesXStrMes returns 0 for an unknown month
    ''' text.
    ''' </summary>
    Public Sub cargarComboDias(ByVal mes As Integer, ByVal año As Integer)
        Me.cboDia.Items.Clear()
        Dim cantidadDias As Integer = System.DateTime.DaysInMonth(año, mes)

        For i As Integer = 1 To cantidadDias
            Me.cboDia.Items.Add(i)
        Next

    End Sub

    ''' <summary>
    ''' Puts the two currency symbols on the total labels, the option buttons, the summary columns
    ''' and the grid headers. The grid columns ending in L get the first currency's symbol and those
    ''' ending in S the second's.
    ''' </summary>
    Public Sub setMonedas()

        ' An ArrayList with fewer than two items throws here.
        Dim simboloPesos As String = CType(Me.listaMonedas.Item(0), Moneda).PSimbolo
        Dim simboloDolar As String = CType(Me.listaMonedas.Item(1), Moneda).PSimbolo

        Me.Label31.Text = "Caja " + simboloPesos
        Me.Label37.Text = "Caja " + simboloDolar
        Me.optPesos.Text = simboloPesos
        Me.optDolar.Text = simboloDolar
        Me.ListViewEspecialidades.Columns(1).Text = "Total " + simboloPesos
        Me.ListViewEspecialidades.Columns(2).Text = "Total " + simboloDolar
        Me.dgvCajaMovimientos.Columns("ingresosL").HeaderText = "Ingresos " + simboloPesos
        Me.dgvCajaMovimientos.Columns("salidasL").HeaderText = "Salida " + simboloPesos
        Me.dgvCajaMovimientos.Columns("saldoL").HeaderText = "Saldo " + simboloPesos

        Me.dgvCajaMovimientos.Columns("ingresosS").HeaderText = "Ingresos " + simboloDolar
        Me.dgvCajaMovimientos.Columns("salidasS").HeaderText = "Salida " + simboloDolar
        Me.dgvCajaMovimientos.Columns("saldoS").HeaderText = "Saldo " + simboloDolar
    End Sub

    ''' <summary>
    ''' With no caja for the chosen month, year and dentist, a new open caja is created and saved. A
    ''' closed one is reopened after confirmation. An existing open caja leads to no action. After a
    ''' change, cargarCaja redraws the screen and toggles the buttons.
    ''' </summary>
    Private Sub btnAbrirCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrirCaja.Click

        Try
            If Me.unOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
            Me.Cursor = Cursors.WaitCursor
            Dim cajaExistente As Caja = Fachada.instancia.CargarCajaXMesAño(Me.getNumeroMesXStrMes(cboMes.Text), Me.cboAño.Text, Me.unOdontologo)
            If cajaExistente IsNot Nothing Then
                If cajaExistente.PEstado = Caja.CERRADA Then
                    If MsgBox("¿Desea volver abrir la caja de " + cboMes.Text + "/" + Me.cboAño.Text + "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                        Fachada.instancia.CambiarEstadoCaja(cajaExistente, Caja.ABIERTA)
                        Me.unaCaja = cajaExistente
                        Me.cargarCaja()
                    End If
                End If
            Else
                ' The month number and the year text from the combos are what the new caja is
                ' stored under.
                Dim nuevaCaja As Caja = New Dominio.Caja(Me.getNumeroMesXStrMes(cboMes.Text), Me.cboAño.Text, Caja.ABIERTA, Me.unOdontologo)
                Fachada.instancia.GuardarCaja(nuevaCaja)
                Me.unaCaja = nuevaCaja
                Me.cargarCaja()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Acts on Me.unaCaja as last loaded. CargarEstadoDeCaja shows this button only after loading
    ''' an open caja.
    ''' </summary>
    Private Sub btnCerrarCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrarCaja.Click
        Try
            If Me.unOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
            If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                Fachada.instancia.CambiarEstadoCaja(Me.unaCaja, Caja.CERRADA)
                Me.cargarCaja()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Exact string match against the shared month names. For example "Octubre" gives 10. Text that
    ''' matches no name falls through and returns the Integer default 0.
    ''' </summary>
    Public Function getNumeroMesXStrMes(ByVal mes As String) As Integer
        If mes = ENERO Then Return 1
        If mes = FEBRERO Then Return 2
        If mes = MARZO Then Return 3
        If mes = ABRIL Then Return 4
        If mes = MAYO Then Return 5
        If mes = JUNIO Then Return 6
        If mes = JULIO Then Return 7
        If mes = AGOSTO Then Return 8
        If mes = SEPTIEMBRE Then Return 9
        If mes = OCTUBRE Then Return 10
        If mes = NOVIEMBRE Then Return 11
        If mes = DICIEMBRE Then Return 12
    End Function

    Private Sub btnAgregarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarMovimiento.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            If chkVerTodos.Checked = True Then
                If Me.unOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
                Me.unaCaja = Fachada.instancia.CargarCajaXMesAño(Me.getNumeroMesXStrMes(Me.cboMes.Text), Me.cboAño.Text, Me.unOdontologo)
                If Me.unaCaja Is Nothing Then Throw New Exception("La caja para el odontólogo seleccionado no esta abierta.")
            End If

            If Me.unaCaja IsNot Nothing Then
                Dim montoIngreso As Decimal = 0
                Dim montoEgreso As Decimal = 0
                Dim tipoMovimiento As String = ""
                Dim unaMoneda As Dominio.Moneda = New Dominio.Moneda()

                ' The currency id follows the same 1 for pesos and 2 for dollars rule that
                ' CargarMovimientos uses to sort movements into columns.
                If optPesos.Checked Then
                    unaMoneda.PIdMoneda = 1
                ElseIf Me.optDolar.Checked Then
                    unaMoneda.PIdMoneda = 2
                End If

                If optIngreso.Checked Then
                    montoIngreso = Me.txtMonto.Value.ToString("##,##0.00")
                    tipoMovimiento = CajaMovimiento.INGRESO
                ElseIf Me.optEgreso.Checked Then
                    tipoMovimiento = CajaMovimiento.EGRESO
                    montoEgreso = Me.txtMonto.Value.ToString("##,##0.00")
                End If

                ' The movement takes the raw control values. Its specialty is whatever the combo
                ' holds, which optEgreso forces to index 0 for an egreso.
                Dim unMovimiento As CajaMovimiento = New CajaMovimiento( _
                    Me.txtConcepto.Text, _
                    Me.dtpFecha.Value, _
                    Me.txtMonto.Value, _
                    tipoMovimiento, _
                    Me.unaCaja, _
                    unaMoneda, _
                    CType(Me.cboEspecialidades.SelectedItem, Especialidad))

                Fachada.instancia.AgregarMovimientoACaja(Me.unaCaja, unMovimiento)
                Me.cargarCaja()
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Linear search by id through the loaded specialties; returns Nothing when none matches.
    ''' </summary>
    Public Function getEspecialidadXid(ByVal id As Integer) As Especialidad
        For Each unaEspecialidad As Especialidad In Me.listaEspecialidades
            If unaEspecialidad.PIdEspecialidad = id Then Return unaEspecialidad
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Resets the input controls to their defaults. SelectedIndex 0 throws if the specialty combo
    ''' is empty.
    ''' </summary>
    Public Sub limpiarCampos()
        Me.cboEspecialidades.SelectedIndex = 0
        Me.dtpFecha.Value = DateTime.Today
        Me.txtConcepto.Text = ""
        Me.optIngreso.Checked = True
        Me.optPesos.Checked = True
        Me.txtMonto.Value = 0

        If Me.dgvCajaMovimientos.SelectedRows.Count > 0 Then
            ' Cleared before the row is deselected. Deselecting raises SelectionChanged, which
            ' loads nothing once no row is selected.
            Me.unMovimientoSeleccionado = Nothing
            Me.dgvCajaMovimientos.SelectedRows(0).Selected = False
        End If
    End Sub

    Private Sub btnModificarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificarMovimiento.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.chkVerTodos.Checked Then
                If Me.unOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
                Me.unaCaja = Fachada.instancia.CargarCajaXMesAño(Me.getNumeroMesXStrMes(Me.cboMes.Text), Me.cboAño.Text, Me.unOdontologo)
                If Me.unaCaja Is Nothing Then Throw New Exception("La caja para el odontólogo seleccionado no esta abierta.")
                Me.unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXFecha(Me.getNumeroMesXStrMes(Me.cboMes.Text), Me.cboAño.Text)
            End If

            If Me.unMovimientoSeleccionado IsNot Nothing Then
                Dim montoIngreso As Decimal = 0
                Dim montoEgreso As Decimal = 0
                Dim tipoMovimiento As String = ""
                Dim unaMoneda As Dominio.Moneda = New Dominio.Moneda()

                If optPesos.Checked Then
                    unaMoneda.PIdMoneda = 1
                ElseIf Me.optDolar.Checked Then
                    unaMoneda.PIdMoneda = 2
                End If

                If optIngreso.Checked Then
                    montoIngreso = Me.txtMonto.Value.ToString("##,##0.00")
                    tipoMovimiento = CajaMovimiento.INGRESO
                ElseIf Me.optEgreso.Checked Then
                    tipoMovimiento = CajaMovimiento.EGRESO
                    montoEgreso = Me.txtMonto.Value.ToString("##,##0.00")
                End If

                Dim unMovimiento As CajaMovimiento = New CajaMovimiento( _
                    Me.txtConcepto.Text, _
                    Me.dtpFecha.Value, _
                    Me.txtMonto.Value, _
                    tipoMovimiento, _
                    Me.unaCaja, _
                    unaMoneda, _
                    CType(Me.cboEspecialidades.SelectedItem, Especialidad))

                unMovimiento.PIdCajaMovimiento = Me.unMovimientoSeleccionado.PIdCajaMovimiento

                Fachada.instancia.ModificarMovimientoACaja(Me.unaCaja, unMovimiento, Me.unOdontologo, True)
                Me.cargarCaja()
            Else
                Throw New Exception("Seleccione un movimiento de la grilla.")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the movement loaded from the current selection, passing the caja as last displayed,
    ''' then redraws.
    ''' </summary>
    Private Sub btnELiminarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnELiminarMovimiento.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.unMovimientoSeleccionado IsNot Nothing Then
                If MsgBox("¿Desea eliminar el movimiento seleccionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                    Fachada.instancia.EliminarMovimientoACaja(Me.unaCaja, Me.unMovimientoSeleccionado, Me.unOdontologo, True)
                    Me.cargarCaja()
                End If
            Else
                Throw New Exception("Seleccione un movimiento de la grilla.")
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the cached caja, rebuilds the day list for the new month and moves to day 1 before
    ''' reloading. Assigning cboDia.Text can raise cboDia_SelectedIndexChanged, which also calls
    ''' cargarCaja.
    ''' </summary>
    Private Sub cboMes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMes.SelectedIndexChanged
        If Me.bandera Then
            Me.unaCaja = Nothing
            Me.cargarComboDias(Me.getNumeroMesXStrMes(Me.cboMes.Text), Me.cboAño.Text)
            Me.cboDia.Text = 1
            Me.cargarCaja()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the month handler, needed so the day list follows leap years, for example 28
    ''' or 29 days for February.
    ''' </summary>
    Private Sub cboAño_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAño.SelectedIndexChanged
        If Me.bandera Then
            Me.unaCaja = Nothing
            Me.cargarComboDias(Me.getNumeroMesXStrMes(Me.cboMes.Text), Me.cboAño.Text)
            Me.cboDia.Text = 1
            Me.cargarCaja()
        End If
    End Sub

    Private Sub cboDia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDia.SelectedIndexChanged
        If Me.bandera Then
            Me.unaCaja = Nothing
            Me.cargarCaja()
        End If
    End Sub

    ''' <summary>
    ''' An egreso is tied to the first specialty, and the combo is locked so it cannot be changed.
    ''' </summary>
    Private Sub optEgreso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEgreso.CheckedChanged
        If optEgreso.Checked Then
            Me.cboEspecialidades.SelectedIndex = 0
            Me.cboEspecialidades.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the specialty combo but leaves the specialty that the egreso forced selected.
    ''' </summary>
    Private Sub optIngreso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIngreso.CheckedChanged
        If optIngreso.Checked Then
            Me.cboEspecialidades.Enabled = True
        End If
    End Sub

    Private Sub dgvCajaMovimientos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCajaMovimientos.CellClick
        ' Mono raises CellClick at mouse-down, before the grid moves the selection to the clicked row
        ' (Windows raises it after): the click is handled once the selection has moved.
        Me.BeginInvoke(New DataGridViewCellEventHandler(AddressOf dgvCajaMovimientos_ClicTrasLaSeleccion), sender, e)
    End Sub

    ''' <summary>
    ''' Implements click-again-to-deselect. A click on a new row records it. A second click on the
    ''' same row clears the inputs and the selection. A third click arms it again. Exceptions, for
    ''' instance from a header click whose RowIndex is -1, are silently ignored.
    ''' </summary>
    Private Sub dgvCajaMovimientos_ClicTrasLaSeleccion(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        Try
            If Me.dgvCajaMovimientos.Rows.Count > 0 Then
                If rowIndexSeleccionado <> e.RowIndex Then
                    rowIndexSeleccionado = e.RowIndex
                    seleccionada = True
                ElseIf rowIndexSeleccionado = e.RowIndex And seleccionada = True Then
                    Me.cboEspecialidades.SelectedIndex = 0
                    Me.txtConcepto.Text = ""
                    Me.txtMonto.Value = 0
                    Me.optIngreso.Checked = True
                    Me.optPesos.Checked = True
                    Me.unMovimientoSeleccionado = Nothing
                    Me.dgvCajaMovimientos.Rows(e.RowIndex).Selected = False
                    seleccionada = False
                Else
                    seleccionada = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected movement into the input controls so it can be modified or deleted. The
    ''' movement is looked up in Me.unaCaja by the id in the row's first cell. When the lookup
    ''' returns Nothing, the inputs are reset to their defaults instead.
    ''' </summary>
    Private Sub dgvCajaMovimientos_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvCajaMovimientos.SelectionChanged
        Try
            If Me.otraBandera Then
                If Me.dgvCajaMovimientos.SelectedRows.Count > 0 Then
                    ' The selected row's first cell holds the movement id. The opening-balance
                    ' row carries id 0.
                    Me.unMovimientoSeleccionado = Fachada.instancia.CargarCajaMovimientoXIdEnCaja(Me.unaCaja, Me.dgvCajaMovimientos.SelectedRows(0).Cells(0).Value)
                    If Me.unMovimientoSeleccionado IsNot Nothing Then
                        Me.txtConcepto.Text = Me.unMovimientoSeleccionado.PConcepto
                        If Me.unMovimientoSeleccionado.PUnaMoneda.PIdMoneda = 1 Then
                            Me.optPesos.Checked = True
                        ElseIf Me.unMovimientoSeleccionado.PUnaMoneda.PIdMoneda = 2 Then
                            Me.optDolar.Checked = True
                        End If
                        ' The type is set before the specialty because checking optEgreso forces
                        ' the specialty to index 0. The assignment two lines below then restores
                        ' the movement's own specialty.
                        If Me.unMovimientoSeleccionado.PTipoMovimiento = CajaMovimiento.INGRESO Then
                            Me.optIngreso.Checked = True
                        ElseIf Me.unMovimientoSeleccionado.PTipoMovimiento = CajaMovimiento.EGRESO Then
                            Me.optEgreso.Checked = True
                        End If
                        Me.txtMonto.Value = Me.unMovimientoSeleccionado.PMonto
                        Me.cboEspecialidades.SelectedItem = Me.unMovimientoSeleccionado.PUnaEspecialidad
                        Me.dtpFecha.Value = Me.unMovimientoSeleccionado.PFecha
                    Else
                        Me.txtConcepto.Text = ""
                        Me.txtMonto.Value = 0
                        Me.optIngreso.Checked = True
                        Me.optPesos.Checked = True
                        Me.cboEspecialidades.SelectedIndex = 0
                        Me.dtpFecha.Value = DateTime.Today
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    Private Sub Btnimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnimprimir.Click
        Try
            If Me.unaCaja IsNot Nothing Then
                Dim dia As Integer = 0
                If chkHabilitarDias.Checked Then dia = Me.cboDia.Text
                ' A displayed caja with no movements stops with a message before the report is
                ' built.
                If Me.unaCaja.PCajaMovimientos.Count = 0 Then Throw New Exception("No hay movimientos para imprimir.")
                Me.Cursor = Cursors.WaitCursor
                IUInformes.CargarInformeCaja(Me.unaCaja, CType(Me.listaMonedas(0), Dominio.Moneda).PSimbolo, CType(Me.listaMonedas(1), Dominio.Moneda).PSimbolo, dia, Me.cboMes.Text, Me.getNumeroMesXStrMes(Me.cboMes.Text), Me.cboAño.Text, Me.chkVerTodos.Checked)
                IUInformes.MdiParent = Me.MdiParent
                IUInformes.BringToFront()
                Me.Cursor = Cursors.Default
                IUInformes.Show()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Enables day selection and reloads, so the grid switches between day mode and month mode.
    ''' </summary>
    Private Sub chkHabilitarDias_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHabilitarDias.CheckedChanged
        Me.Cursor = Cursors.WaitCursor
        If chkHabilitarDias.Checked Then
            Me.cboDia.Enabled = True
        Else
            Me.cboDia.Enabled = False
        End If
        Me.unaCaja = Nothing
        Me.cargarCaja()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cboOdontologos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdontologos.SelectedIndexChanged
        ' The combo's selected Object is assigned to the Odontologo field by implicit conversion,
        ' so the dentist combo must hold only Odontologo items.
        Me.unOdontologo = Me.cboOdontologos.SelectedItem
        Me.cargarCaja()
    End Sub

    ''' <summary>
    ''' The dentist column is shown only when all movements are listed, since only then can rows
    ''' belong to different dentists.
    ''' </summary>
    Private Sub chkVerTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVerTodos.CheckedChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.chkVerTodos.Checked = False Then
                Me.dgvCajaMovimientos.Columns("ColOdontologo").Visible = False
            Else
                Me.dgvCajaMovimientos.Columns("ColOdontologo").Visible = True
            End If

            Me.cargarCaja()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub
End Class
