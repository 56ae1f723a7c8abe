' Lists a laboratory's trabajos in the DGVTrabajos grid and lets the user add, edit, delete, mark
' as paid or finished, and open details for the selected one. CargarDatos must run first: it fills
' ListaTrabajos, listaPacientes and listaOdontologos from Fachada, and every later grid rebuild
' reads only these in-memory lists. Each rebuild takes the status subset from
' cargarTrabajosXFiltro (chosen by Filtro), then applies per-row user-type, date-range and
' patient-name checks. The selection lives in TrabajoSeleccionado: SelectionChanged sets it, and
' each rebuild or a repeated click on the same row clears it. The action buttons pass it to
' Fachada, or to IUABMTrabajo together with this form.
Imports Dominio
Imports Servicios

Public Class IUTrabajosLaboratorio

#Region "Atributos"
    'Filtro
    Public TODOS As Integer = 1
    Public IMPAGOS As Integer = 2
    Public PAGOS As Integer = 3
    Public PENDIENTES As Integer = 4
    Public FINLALIZADOS As Integer = 5
    Public ATRASADOS As Integer = 6

    ''' <summary>
    ''' Nothing when the form is opened without an odontologo; CargarDatos then shows ColOdontologo,
    ''' and each row looks its odontologo up in listaOdontologos instead of using this field.
    ''' </summary>
    Dim UnOdontologo As Odontologo 'Atributo agregado para todos los que tengan un odontologo
    Dim UnUsuario As Usuario
    'Los trabajos del laboratorio
    Public ListaTrabajos As New ArrayList

    Dim Filtro As Integer = TODOS

    'Colecciones de pacientes y odontologos
    Private listaPacientes As New ArrayList
    Private listaOdontologos As New ArrayList

    'Trabajo seleccionado
    Dim TrabajoSeleccionado As Trabajo


    'Esta variable se usa para controlar que se seleccione o que se desmarque
    'yaque el evento cellClick se dispara despues del Selection change.
    Dim rowIndexSeleccionado As Integer = -1
    ''' <summary>
    ''' Paired with rowIndexSeleccionado: True while the last clicked row counts as selected. A
    ''' value of -1 in rowIndexSeleccionado matches no row, so the first click always takes the
    ''' new-row branch.
    ''' </summary>
    Dim seleccionada As Boolean = False
#End Region

#Region "Constructores"


    ''' <summary>
    ''' Only stores both arguments; nothing is loaded until the caller runs CargarDatos.
    ''' unOdontologo may be Nothing.
    ''' </summary>
    Public Sub New(ByVal unUsuario As Usuario, ByVal unOdontologo As Odontologo)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.UnOdontologo = unOdontologo
        Me.UnUsuario = unUsuario

    End Sub
#End Region


#Region "Metodos"

    Sub CargarDatos()

        ListaTrabajos = Fachada.instancia.CargarTrabajos
        listaPacientes = Fachada.instancia.CargarPacientes
        listaOdontologos = Fachada.instancia.CargarOdontologos

        If UnOdontologo Is Nothing Then
            ColOdontologo.Visible = True
        End If
        CargarDGVTrabajos()
        cboVer.Text = "Todos"

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on every call, from the in-memory lists only.
    ''' </summary>
    Sub CargarDGVTrabajos()
        'Limpio el grid
        DGVTrabajos.Rows.Clear()
        'Tomo los trabajos según el filtro seleccionado
        Dim ListaFiltrada = cargarTrabajosXFiltro()

        Dim verFila As Boolean
        Dim pago As String
        Dim odontologo As Odontologo


        For Each Trabajo As Trabajo In ListaFiltrada
            verFila = False
            ' A row is shown for an odontologo user only when the trabajo's POdontologo equals
            ' UnOdontologo, and for every trabajo to a GESTOR user. Any other user type gets an
            ' empty grid.
            If UnUsuario.PTipoUsuario.PNombre = Dominio.TipoUsuario.ODONTOLOGO AndAlso Trabajo.POdontologo.Equals(UnOdontologo) Then

                verFila = True

            ElseIf UnUsuario.PTipoUsuario.PNombre = Dominio.TipoUsuario.GESTOR Then
                verFila = True
            End If

            If verFila Then

                'Lista paciente para tenere el tipo de documento
                Trabajo.PPaciente = Fachada.instancia.BuscarPacienteEnLista(listaPacientes, Trabajo.PPaciente.PIdPaciente)
                If Trabajo.PPago Then
                    pago = "SI"
                Else
                    pago = "NO"
                End If
                'Busco el odontologo en la colección por si es gestor
               
                If UnOdontologo Is Nothing Then
                    ' Gestor case: the row shows the odontologo found by id in listaOdontologos.
                    ' An odontologo user always sees UnOdontologo.
                    odontologo = Fachada.instancia.BuscarOdontologoEnLista(listaOdontologos, Trabajo.POdontologo.PIdOdontologo)
                Else
                    odontologo = UnOdontologo
                End If
                'Filtros
                If ChkFiltro.Checked Then
                    ' Each date goes through ToShortDateString and back through CDate, which drops
                    ' the time, so the range is inclusive by whole days. For example, a promise of
                    ' 10/03 18:30 with Desde 10/03 09:00 compares as 10/03 against 10/03, and the
                    ' row is kept.
                    If CDate(Trabajo.PEntregaPrometida.ToShortDateString) >= CDate(DtpFechaDesde.Value.ToShortDateString) And CDate(Trabajo.PEntregaPrometida.ToShortDateString) <= CDate(DtpFechaHasta.Value.ToShortDateString) Then
                        ' Blank or whitespace-only text disables the name filter. Otherwise the
                        ' match is a case-insensitive substring of the patient's ToString, using
                        ' the untrimmed text, so " ana" must match with its leading space.
                        If txtFiltroNombre.Text.Trim <> String.Empty Then
                            If Trabajo.PPaciente.ToString.ToLower.Contains(txtFiltroNombre.Text.ToLower) Then
                                ' Eleven values in column order: five ids (column 0 holds
                                ' PIdTrabajo, which SelectionChanged reads back), then patient,
                                ' description, promised date, status, paid SI/NO and odontologo.
                                DGVTrabajos.Rows.Add(Trabajo.PIdTrabajo, Trabajo.PPaciente.PIdPaciente, Trabajo.PLaboratorio.PIdLaboratorio, Trabajo.PMoneda.PIdMoneda, Trabajo.POdontologo.PIdOdontologo, Trabajo.PPaciente.ToString, Trabajo.PDescripcion, Trabajo.PEntregaPrometida.ToShortDateString, Trabajo.PEstado, pago, odontologo.ToString)

                            End If
                        Else
                            DGVTrabajos.Rows.Add(Trabajo.PIdTrabajo, Trabajo.PPaciente.PIdPaciente, Trabajo.PLaboratorio.PIdLaboratorio, Trabajo.PMoneda.PIdMoneda, Trabajo.POdontologo.PIdOdontologo, Trabajo.PPaciente.ToString, Trabajo.PDescripcion, Trabajo.PEntregaPrometida.ToShortDateString, Trabajo.PEstado, pago, odontologo.ToString)
                        End If
                    End If
                Else
                    ' Same name check as above, without the date range, when ChkFiltro is off.
                    If txtFiltroNombre.Text.Trim <> String.Empty Then
                        If Trabajo.PPaciente.ToString.ToLower.Contains(txtFiltroNombre.Text.ToLower) Then
                            DGVTrabajos.Rows.Add(Trabajo.PIdTrabajo, Trabajo.PPaciente.PIdPaciente, Trabajo.PLaboratorio.PIdLaboratorio, Trabajo.PMoneda.PIdMoneda, Trabajo.POdontologo.PIdOdontologo, Trabajo.PPaciente.ToString, Trabajo.PDescripcion, Trabajo.PEntregaPrometida.ToShortDateString, Trabajo.PEstado, pago, odontologo.ToString)

                        End If
                    Else
                        DGVTrabajos.Rows.Add(Trabajo.PIdTrabajo, Trabajo.PPaciente.PIdPaciente, Trabajo.PLaboratorio.PIdLaboratorio, Trabajo.PMoneda.PIdMoneda, Trabajo.POdontologo.PIdOdontologo, Trabajo.PPaciente.ToString, Trabajo.PDescripcion, Trabajo.PEntregaPrometida.ToShortDateString, Trabajo.PEstado, pago, odontologo.ToString)
                    End If

                End If
                
            End If

        Next

        'Desmarco el odontólogo seleccionado
        ' A reload drops the selection, so every action needs a row picked again, also when the
        ' filters leave the grid empty.
        TrabajoSeleccionado = Nothing
        If DGVTrabajos.Rows.Count > 0 Then
            If DGVTrabajos.SelectedRows.Count > 0 Then
                ' Unselecting the row raises SelectionChanged with zero selected rows, which
                ' leaves TrabajoSeleccionado as Nothing.
                DGVTrabajos.SelectedRows(0).Selected = False
            End If
        End If

    End Sub

    'Funcion  para devolver la lista de Trabajo segun el filtro seleccionado
    Function cargarTrabajosXFiltro() As ArrayList

        Dim ListaTrabajosXFiltro As New ArrayList

        Select Case Filtro
            Case Is = TODOS
                ListaTrabajosXFiltro = ListaTrabajos
            Case Is = IMPAGOS
                ListaTrabajosXFiltro = TrabajosImpagos()
            Case Is = PAGOS
                ListaTrabajosXFiltro = TrabajosPagps()
            Case Is = PENDIENTES
                ListaTrabajosXFiltro = TrabajosPendientes()
            Case Is = FINLALIZADOS
                ListaTrabajosXFiltro = TrabajosFinalizados()
            Case Is = ATRASADOS
                ListaTrabajosXFiltro = TrabajosAtrasados()
        End Select

        Return ListaTrabajosXFiltro

    End Function

    'Devuvle los trabajos impagos
    Private Function TrabajosImpagos() As ArrayList

        ' Keeps the items whose PPago is False, in list order.
        Dim ListaTrabajosImpagos As New ArrayList

        For Each Trabajo As Trabajo In ListaTrabajos
            If Not Trabajo.PPago Then
                ListaTrabajosImpagos.Add(Trabajo)
            End If
        Next

        Return ListaTrabajosImpagos
    End Function

    Private Function TrabajosPagps() As ArrayList

        ' Complement of TrabajosImpagos: keeps the items whose PPago is True.
        Dim ListaTrabajosPagos As New ArrayList

        For Each Trabajo As Trabajo In ListaTrabajos
            If Trabajo.PPago Then
                ListaTrabajosPagos.Add(Trabajo)
            End If
        Next

        Return ListaTrabajosPagos
    End Function

    Private Function TrabajosPendientes() As ArrayList

        Dim ListaTrabajosPendientes As New ArrayList

        For Each Trabajo As Trabajo In ListaTrabajos
            ' Compares PEstado with Trabajo's PEENDIENTE constant; TrabajosAtrasados narrows this
            ' same set further by date.
            If Trabajo.PEstado = Trabajo.PEENDIENTE Then
                ListaTrabajosPendientes.Add(Trabajo)
            End If
        Next

        Return ListaTrabajosPendientes
    End Function

    Private Function TrabajosFinalizados() As ArrayList

        Dim ListaTrabajosFinalizados As New ArrayList

        For Each Trabajo As Trabajo In ListaTrabajos
            ' Keeps the items whose PEstado equals the FINALIZADO constant.
            If Trabajo.PEstado = Trabajo.FINALIZADO Then
                ListaTrabajosFinalizados.Add(Trabajo)
            End If
        Next

        Return ListaTrabajosFinalizados

    End Function

    Private Function TrabajosAtrasados() As ArrayList

        Dim ListaTrabajosAtrasados As New ArrayList

        For Each Trabajo As Trabajo In ListaTrabajos
            ' The comparison is against Now(), date and time, not the day. For example, a promise
            ' dated today at 00:00 counts as late from just after midnight while the trabajo is
            ' still PEENDIENTE.
            If Trabajo.PEntregaPrometida < Now() And Trabajo.PEstado = Trabajo.PEENDIENTE Then
                'Los trabajos atrasados son aquellos cuya fecha ya pasó, pero están pendientes
                ListaTrabajosAtrasados.Add(Trabajo)

            End If

        Next

        Return ListaTrabajosAtrasados

    End Function
    'Busco el trabajo seleccionado en la lista de trabajos del Laboratorio
    Sub buscarTrabajo(ByRef trabajo As Trabajo)
        ' Linear search using Trabajo.Equals. On a match, the ByRef argument is swapped for the
        ' list's own object, so later IndexOf calls and edits act on that item. With no match, the
        ' argument is left as passed.
        Dim i As Integer = 0
        Dim encontrado As Boolean = False

        While i < ListaTrabajos.Count And Not encontrado
            If CType(ListaTrabajos.Item(i), Trabajo).Equals(trabajo) Then
                encontrado = True
                trabajo = CType(ListaTrabajos.Item(i), Trabajo) 'Paso mi trabajo al trabajo seleccionado
            End If
            i = i + 1

        End While

    End Sub
#End Region

#Region "Eventos"

    Private Sub DGVTrabajos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVTrabajos.SelectionChanged
        'Si no hay ninguno seleccionado se pasa a nulo
        If DGVTrabajos.SelectedRows.Count > 0 Then
            ' Builds a probe holding only PIdTrabajo, taken from column 0, and resolves it through
            ' buscarTrabajo. When no row is selected, the previous TrabajoSeleccionado is kept.
            TrabajoSeleccionado = New Trabajo
            TrabajoSeleccionado.PIdTrabajo = DGVTrabajos.SelectedRows(0).Cells(0).Value
            buscarTrabajo(TrabajoSeleccionado)
        End If

    End Sub

    Private Sub DGVTrabajos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVTrabajos.CellClick
        ' Mono raises CellClick at mouse-down, before the grid moves the selection to the clicked row
        ' (Windows raises it after): the click is handled once the selection has moved.
        Me.BeginInvoke(New DataGridViewCellEventHandler(AddressOf DGVTrabajos_ClicTrasLaSeleccion), sender, e)
    End Sub

    ''' <summary>
    ''' Runs later through BeginInvoke from CellClick, with the original sender and event arguments.
    ''' </summary>
    Private Sub DGVTrabajos_ClicTrasLaSeleccion(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        Try

            If DGVTrabajos.Rows.Count > 0 Then

                'Si presiona en otto renglón selecciono el renglón clickeado
                If rowIndexSeleccionado <> e.RowIndex Then


                    ' ES UN NUEVO RENGLON
                    rowIndexSeleccionado = e.RowIndex
                    ' A different row was clicked: remember its index and treat it as selected.
                    seleccionada = True
                    'Si presiona sobre el renglón anterior y ya estaba seleccionado el renglón se deselecciona
                ElseIf rowIndexSeleccionado = e.RowIndex And seleccionada Then
                    ' Second click on the selected row clears the row and TrabajoSeleccionado. For
                    ' example, row 3 clicked selects it; clicked again clears it; a third click
                    ' takes the Else branch and marks it selected again.
                    TrabajoSeleccionado = Nothing
                    DGVTrabajos.Rows(e.RowIndex).Selected = False
                    seleccionada = False
                Else
                    seleccionada = True
                End If
                

            End If

            ' The info dialog opens only while a row counts as selected. Errors from the dialog
            ' are shown in a message box; any other exception in this handler is caught by the
            ' outer Try and dropped without a message.
            If seleccionada Then
                'Si hizo click sobre el simbolo info 
                If e.ColumnIndex = 11 Then '11 = 12ta columna ya que las columnas son invisibles
                    'Muestro la ventana con la Informacion
                    Try
                        Me.Cursor = Cursors.WaitCursor
                        ' The dialog's CargarDatos runs under the wait cursor, which is reset
                        ' before the modal ShowDialog.
                        Dim unIUBInfoTrabajo As New IUInfoTrabajo(TrabajoSeleccionado)
                        unIUBInfoTrabajo.CargarDatos()
                        Me.Cursor = Cursors.Default
                        unIUBInfoTrabajo.ShowDialog()
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                    End Try
                End If
            End If

        Catch ex As Exception
        End Try
       
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click

        ' Add mode: the dialog receives this form and UnOdontologo, but no trabajo.
        Dim unIUAgregarTrabajo As New IUABMTrabajo(Me, UnOdontologo)
        unIUAgregarTrabajo.ShowDialog()

    End Sub

    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click

        ' Edit mode passes TrabajoSeleccionado, which is Nothing after any reload until a row is
        ' picked again.
        Dim unIUModificarTrabajo As New IUABMTrabajo(Me, UnOdontologo, TrabajoSeleccionado)
        unIUModificarTrabajo.ShowDialog()

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        If MsgBox("¿Desea eliminar el trabajo seleccionado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' The Fachada delete runs first. Only if it returns without throwing is the item
                ' removed from ListaTrabajos by IndexOf and the grid rebuilt.
                Fachada.instancia.EliminarTrabajo(TrabajoSeleccionado)
                'Remuevo de la lista
                Dim i As Integer = ListaTrabajos.IndexOf(TrabajoSeleccionado)
                ListaTrabajos.RemoveAt(i)
                CargarDGVTrabajos()
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub

    Private Sub btnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPago.Click

        Dim renglon As Integer
        If MsgBox("¿Desea marcar el trabajo como pago?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' The answer to this second question becomes the Boolean passed to
                ' MarcarTrabajoComoPago: Yes passes True, No passes False.
                If MsgBox("¿Desea agrgar el movimiento correspondiente al pago en la cuenta corriente del laboratorio ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                  
                    Fachada.instancia.MarcarTrabajoComoPago(TrabajoSeleccionado, True)
                    
                Else
                    Fachada.instancia.MarcarTrabajoComoPago(TrabajoSeleccionado, False)
                
                End If
                'Busco el renglon que corresponde al trabajo anterior
                renglon = ListaTrabajos.IndexOf(TrabajoSeleccionado)
                ListaTrabajos(renglon) = TrabajoSeleccionado
                CargarDGVTrabajos()
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub

    Private Sub btnFinalizado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalizado.Click

        Dim renglon As Integer
        If MsgBox("¿Desea marcar el trabajo como finalizado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' Same sequence as btnPago_Click: the Fachada call, then a slot lookup by IndexOf,
                ' then a grid rebuild.
                Fachada.instancia.MarcarTrabajoComoFinalizado(TrabajoSeleccionado)
                'Busco el renglon que corresponde al trabajo anterior
                renglon = ListaTrabajos.IndexOf(TrabajoSeleccionado)
                ListaTrabajos(renglon) = TrabajoSeleccionado
                CargarDGVTrabajos()
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub

    Private Sub cboVer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVer.SelectedIndexChanged

        ' Combo text outside these six leaves Filtro and the grid unchanged.
        Select Case cboVer.Text

            Case Is = "Todos"
                Filtro = TODOS
                CargarDGVTrabajos()
            Case Is = "Impagos"
                Filtro = IMPAGOS
                CargarDGVTrabajos()
            Case Is = "Pagos"
                Filtro = PAGOS
                CargarDGVTrabajos()
            Case Is = "Pendientes"
                Filtro = PENDIENTES
                CargarDGVTrabajos()
            Case Is = "Finalizados"
                Filtro = FINLALIZADOS
                CargarDGVTrabajos()
            Case Is = "Atrasados"
                Filtro = ATRASADOS
                CargarDGVTrabajos()
        End Select

    End Sub

    Private Sub txtFiltroNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltroNombre.TextChanged
        ' Every keystroke rebuilds the whole grid from the in-memory lists, with no Fachada
        ' reload.
        CargarDGVTrabajos()
    End Sub

    Private Sub ChkFiltro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFiltro.CheckedChanged
        Me.Cursor = Cursors.WaitCursor
        ' The date pickers are enabled only while the range filter applies.
        If ChkFiltro.Checked Then
            DtpFechaDesde.Enabled = True
            DtpFechaHasta.Enabled = True

        Else
            DtpFechaDesde.Enabled = False
            DtpFechaHasta.Enabled = False

        End If
        CargarDGVTrabajos()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DtpFechaDesde_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtpFechaDesde.ValueChanged

        ' Raising Hasta to match fires DtpFechaHasta_ValueChanged, which then finds Hasta >= Desde
        ' and reloads. Each change therefore rebuilds the grid once.
        If DtpFechaDesde.Value > DtpFechaHasta.Value Then
            DtpFechaHasta.Value = DtpFechaDesde.Value
        Else
            CargarDGVTrabajos()
        End If

    End Sub

    Private Sub DtpFechaHasta_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtpFechaHasta.ValueChanged
        ' Mirror of DtpFechaDesde_ValueChanged: lowering Desde fires that handler, which does the
        ' reload.
        If DtpFechaHasta.Value < DtpFechaDesde.Value Then
            DtpFechaDesde.Value = DtpFechaHasta.Value
        Else
            CargarDGVTrabajos()
        End If
    End Sub
#End Region

End Class
