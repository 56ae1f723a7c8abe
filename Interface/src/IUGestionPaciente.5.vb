' Partial form logic for the patient screen covering four areas: the temporary-teeth chart, the
' patient's installments (cuotas), the appointment list with its attendance report, and the
' patient photo. Each temporary tooth has three picture boxes (plain, suffix "a" and suffix "n");
' the Normal, Arreglo and suprimr routines show one of them and hide the other two.
' cargarDientesPaciente fills ListaDientes, which cambiarEstado later searches, so it must run
' first for the selected patient. The installment grid and ListaCuotas are kept in the same row
' order, and the add, remove and modify handlers rely on a grid row index also being a list index.
' Clicks on a tooth or on a grid row toggle selection through shared fields that the other
' handlers read.
Imports EntidadesDeNegocio
Imports Dominio
Imports Servicios
Imports DevExpress.XtraScheduler
Imports System.IO


Partial Public Class IUGestionPaciente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Changes the stored state of one tooth of the selected patient and persists it, without
    ''' touching the pictures; callers redraw separately. IndexOf uses Diente.Equals on a probe with
    ''' only PNumero set, so the stored tooth is found only if that equality matches by number. A
    ''' result of -1 makes Item throw, which the Catch reports. Nothing is saved when the state is
    ''' unchanged, and nothing happens at all with no patient selected.
    ''' </summary>
    Public Sub cambiarEstado(ByVal estado As Integer, ByVal nroPieza As Integer)
        Try
            If PacienteSeleccionado IsNot Nothing Then
                Me.Cursor = Cursors.WaitCursor
                Dim unD As Diente = New Diente()
                unD.PNumero = nroPieza
                Dim index As Integer = ListaDientes.IndexOf(unD)
                unD = ListaDientes.Item(index)
                If unD.PEstado <> estado Then
                    unD.PEstado = estado
                    Fachada.instancia.ModificarDiente(unD)
                End If

                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by all three pictures of every temporary tooth. Right button opens the context menu
    ''' next to the clicked picture, offset by 55 and 200 from its location: a picture at (100, 40)
    ''' puts the menu at (155, 240). It also remembers the picture in PictureDiente so the menu
    ''' actions know which tooth they target. Left button toggles selection. Other buttons do
    ''' nothing.
    ''' </summary>
    Private Sub d85n_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles d85.MouseUp, d84.MouseUp, _
    d83.MouseUp, d82.MouseUp, d81.MouseUp, d75.MouseUp, d74.MouseUp, _
    d73.MouseUp, d72.MouseUp, d71.MouseUp, d65.MouseUp, d64.MouseUp, _
    d63.MouseUp, d62.MouseUp, d61.MouseUp, d55.MouseUp, d54.MouseUp, _
    d53.MouseUp, d52.MouseUp, d51.MouseUp, _
      d85a.MouseUp, d84a.MouseUp, _
   d83a.MouseUp, d82a.MouseUp, d81a.MouseUp, d75a.MouseUp, d74a.MouseUp, _
   d73a.MouseUp, d72a.MouseUp, d71a.MouseUp, d65a.MouseUp, d64a.MouseUp, _
   d63a.MouseUp, d62a.MouseUp, d61a.MouseUp, d55a.MouseUp, d54a.MouseUp, _
   d53a.MouseUp, d52a.MouseUp, d51a.MouseUp, _
   d85n.MouseUp, d84n.MouseUp, _
   d83n.MouseUp, d82n.MouseUp, d81n.MouseUp, d75n.MouseUp, d74n.MouseUp, _
   d73n.MouseUp, d72n.MouseUp, d71n.MouseUp, d65n.MouseUp, d64n.MouseUp, _
   d63n.MouseUp, d62n.MouseUp, d61n.MouseUp, d55n.MouseUp, d54n.MouseUp, _
   d53n.MouseUp, d52n.MouseUp, d51n.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim p As Point
            Dim posX As Integer = CType(sender, PictureBox).Location.X + 55
            Dim posY As Integer = CType(sender, PictureBox).Location.Y + 200
            p = New Point(posX, posY)
            MenuStrip.Location = p
            MenuStrip.Visible = True
            ' Set after the menu is shown but before any menu item can be clicked, so menu
            ' handlers always see this picture.
            PictureDiente = CType(sender, PictureBox)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Left Then
            PictureDiente = CType(sender, PictureBox)
            seleccionarDiente()
        End If
    End Sub

    Private Sub RbTemporales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbTemporales.CheckedChanged

        ' Switching to the temporary chart also closes any open tooth menu, which was positioned
        ' for the previous panel.
        PanelTemporales.Visible = True
        PanelPermanentes.Visible = False
        MenuStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Shows only the "n" picture of the given temporary tooth (state SUPRIMIDO in
    ''' cargarDientesPaciente). A number outside 51-55, 61-65, 71-75 and 81-85 changes no picture,
    ''' but the menu is still hidden.
    ''' </summary>
    Sub suprimrTemporales(ByVal numeroDiente As Integer)
        Select Case numeroDiente

            Case 51
                d51.Visible = False
                d51a.Visible = False
                d51n.Visible = True

            Case 52
                d52.Visible = False
                d52a.Visible = False
                d52n.Visible = True

            Case 53
                d53.Visible = False
                d53a.Visible = False
                d53n.Visible = True

            Case 54
                d54.Visible = False
                d54a.Visible = False
                d54n.Visible = True

            Case 55
                d55.Visible = False
                d55a.Visible = False
                d55n.Visible = True

            Case 61
                d61.Visible = False
                d61a.Visible = False
                d61n.Visible = True

            Case 62
                d62.Visible = False
                d62a.Visible = False
                d62n.Visible = True

            Case 63
                d63.Visible = False
                d63a.Visible = False
                d63n.Visible = True

            Case 64
                d64.Visible = False
                d64a.Visible = False
                d64n.Visible = True

            Case 65
                d65.Visible = False
                d65a.Visible = False
                d65n.Visible = True

            Case 71
                d71.Visible = False
                d71a.Visible = False
                d71n.Visible = True

            Case 72
                d72.Visible = False
                d72a.Visible = False
                d72n.Visible = True

            Case 73
                d73.Visible = False
                d73a.Visible = False
                d73n.Visible = True

            Case 74
                d74.Visible = False
                d74a.Visible = False
                d74n.Visible = True

            Case 75
                d75.Visible = False
                d75a.Visible = False
                d75n.Visible = True

            Case 81
                d81.Visible = False
                d81a.Visible = False
                d81n.Visible = True

            Case 82
                d82.Visible = False
                d82a.Visible = False
                d82n.Visible = True

            Case 83
                d83.Visible = False
                d83a.Visible = False
                d83n.Visible = True

            Case 84
                d84.Visible = False
                d84a.Visible = False
                d84n.Visible = True

            Case 85
                d85.Visible = False
                d85a.Visible = False
                d85n.Visible = True
        End Select
        MenuStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Shows only the "a" picture of the given temporary tooth (state MODIFICADO). Unknown numbers
    ''' leave the pictures as they are and only hide the menu.
    ''' </summary>
    Public Sub ArregloTemporales(ByVal numeroDiente As Integer)
        Select Case numeroDiente
            Case 51
                d51.Visible = False
                d51a.Visible = True
                d51n.Visible = False
            Case 52
                d52.Visible = False
                d52a.Visible = True
                d52n.Visible = False
            Case 53
                d53.Visible = False
                d53a.Visible = True
                d53n.Visible = False
            Case 54
                d54.Visible = False
                d54a.Visible = True
                d54n.Visible = False
            Case 55
                d55.Visible = False
                d55a.Visible = True
                d55n.Visible = False
            Case 61
                d61.Visible = False
                d61a.Visible = True
                d61n.Visible = False
            Case 62
                d62.Visible = False
                d62a.Visible = True
                d62n.Visible = False
            Case 63
                d63.Visible = False
                d63a.Visible = True
                d63n.Visible = False
            Case 64
                d64.Visible = False
                d64a.Visible = True
                d64n.Visible = False
            Case 65
                d65.Visible = False
                d65a.Visible = True
                d65n.Visible = False
            Case 71
                d71.Visible = False
                d71a.Visible = True
                d71n.Visible = False
            Case 72
                d72.Visible = False
                d72a.Visible = True
                d72n.Visible = False
            Case 73
                d73.Visible = False
                d73a.Visible = True
                d73n.Visible = False
            Case 74
                d74.Visible = False
                d74a.Visible = True
                d74n.Visible = False
            Case 75
                d75.Visible = False
                d75a.Visible = True
                d75n.Visible = False
            Case 81
                d81.Visible = False
                d81a.Visible = True
                d81n.Visible = False
            Case 82
                d82.Visible = False
                d82a.Visible = True
                d82n.Visible = False
            Case 83
                d83.Visible = False
                d83a.Visible = True
                d83n.Visible = False
            Case 84
                d84.Visible = False
                d84a.Visible = True
                d84n.Visible = False
            Case 85
                d85.Visible = False
                d85a.Visible = True
                d85n.Visible = False
        End Select
        MenuStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Shows only the plain picture of the given temporary tooth (state NORMAL), hiding the other
    ''' two. Unknown numbers change nothing but the menu.
    ''' </summary>
    Public Sub NormalTemporales(ByVal numeroDiente As Integer)


        Select Case numeroDiente

            Case 51
                d51.Visible = True
                d51a.Visible = False
                d51n.Visible = False


            Case 52
                d52.Visible = True
                d52a.Visible = False
                d52n.Visible = False


            Case 53
                d53.Visible = True
                d53a.Visible = False
                d53n.Visible = False


            Case 54
                d54.Visible = True
                d54a.Visible = False
                d54n.Visible = False


            Case 55
                d55.Visible = True
                d55a.Visible = False
                d55n.Visible = False


            Case 61
                d61.Visible = True
                d61a.Visible = False
                d61n.Visible = False


            Case 62
                d62.Visible = True
                d62a.Visible = False
                d62n.Visible = False


            Case 63
                d63.Visible = True
                d63a.Visible = False
                d63n.Visible = False


            Case 64
                d64.Visible = True
                d64a.Visible = False
                d64n.Visible = False


            Case 65
                d65.Visible = True
                d65a.Visible = False
                d65n.Visible = False


            Case 71
                d71.Visible = True
                d71a.Visible = False
                d71n.Visible = False


            Case 72
                d72.Visible = True
                d72a.Visible = False
                d72n.Visible = False


            Case 73
                d73.Visible = True
                d73a.Visible = False
                d73n.Visible = False


            Case 74
                d74.Visible = True
                d74a.Visible = False
                d74n.Visible = False


            Case 75
                d75.Visible = True
                d75a.Visible = False
                d75n.Visible = False


            Case 81
                d81.Visible = True
                d81a.Visible = False
                d81n.Visible = False


            Case 82
                d82.Visible = True
                d82a.Visible = False
                d82n.Visible = False


            Case 83
                d83.Visible = True
                d83a.Visible = False
                d83n.Visible = False


            Case 84
                d84.Visible = True
                d84a.Visible = False
                d84n.Visible = False


            Case 85
                d85.Visible = True
                d85a.Visible = False
                d85n.Visible = False

        End Select
        MenuStrip.Visible = False

    End Sub

    ''' <summary>
    ''' Clicking elsewhere on the form or on the account tab closes the tooth context menu.
    ''' </summary>
    Private Sub IUGestionPaciente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        MenuStrip.Visible = False
    End Sub

    Private Sub TPCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPCuenta.Click
        MenuStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the highlighted tooth and mirrors it in cboPieza using the picture's Tag. Clicking
    ''' the highlighted tooth again removes its border, clears the combo and sets PictureDiente to
    ''' Nothing. That Nothing is then copied into PicturedienteAnterior, so the next click is
    ''' treated as a first selection. Clicking a different tooth moves the border from the old
    ''' picture to the new one. Clicking an un-highlighted previous tooth highlights it again.
    ''' </summary>
    Sub seleccionarDiente()

        cboPieza.Text = CStr(PictureDiente.Tag)

        If PicturedienteAnterior IsNot Nothing Then
            ' Compared by Tag, not by reference, so the plain, "a" and "n" pictures of one tooth
            ' count as the same tooth.
            If CInt(PictureDiente.Tag) = CInt(PicturedienteAnterior.Tag) Then
                If PicturedienteAnterior.BorderStyle = BorderStyle.FixedSingle Then
                    PicturedienteAnterior.BorderStyle = BorderStyle.None
                    cboPieza.Text = ""
                    PictureDiente = Nothing
                Else
                    PicturedienteAnterior.BorderStyle = BorderStyle.FixedSingle
                End If

            Else
                PicturedienteAnterior.BorderStyle = BorderStyle.None
                PictureDiente.BorderStyle = BorderStyle.FixedSingle
                ' Brought to front so the border is not hidden behind a neighbouring picture.
                PictureDiente.BringToFront()
            End If
        Else
            PictureDiente.BorderStyle = BorderStyle.FixedSingle
            PictureDiente.BringToFront()
        End If

        PicturedienteAnterior = PictureDiente


        ' Runs after cboPieza already holds the new tooth number, or is empty after a deselection.
        CargarDatosCuentaCorriente()
        MenuStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads ListaDientes from the facade and redraws each tooth by its state. Numbers below 50
    ''' go to the permanent routines and all others to the temporary ones. A state other than the
    ''' three handled leaves that tooth's pictures as they are.
    ''' </summary>
    Public Sub cargarDientesPaciente()


        If PacienteSeleccionado IsNot Nothing Then
            ListaDientes = Fachada.instancia.CargarDientesXPaciente(PacienteSeleccionado.PIdPaciente)
            Dim iD As Diente
            For Each iD In ListaDientes


                Select Case iD.PEstado
                    Case Diente.NORMAL
                        If iD.PNumero < 50 Then
                            NormalPermanentes(iD.PNumero)
                        Else : NormalTemporales(iD.PNumero)
                        End If

                    Case Diente.MODIFICADO
                        If iD.PNumero < 50 Then
                            ArregloPermanetes(iD.PNumero)
                        Else : ArregloTemporales(iD.PNumero)
                        End If

                    Case Diente.SUPRIMIDO
                        If iD.PNumero < 50 Then
                            suprimrPermanentes(iD.PNumero)
                        Else : suprimrTemporales(iD.PNumero)
                        End If

                End Select

            Next
        End If
    End Sub

    Private Sub PanelTemporales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelTemporales.Click

        MenuStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Creates an installment from the form fields, saves it, and appends it to both ListaCuotas
    ''' and the grid, keeping their indexes aligned. The day comes from CInt of the day combo text,
    ''' so non-numeric text throws and is reported by the Catch before anything is saved. With the
    ''' user's consent, it generates the current month's movement and then persists the counter
    ''' increment.
    ''' </summary>
    Private Sub BtnAgregarCuota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgregarCuota.Click
        If PacienteSeleccionado IsNot Nothing Then
            Try
                Me.Cursor = Cursors.WaitCursor

                Dim esta As Boolean
                ' Any text other than exactly "Activa" stores the installment as inactive.
                If CboEstadoCuota.Text = "Activa" Then
                    esta = True
                Else : esta = False
                End If

                Dim unaC As Cuota = New Cuota(PacienteSeleccionado, txtDescripcionCuota.Text, NUDValorCuota.Value, _
                                              esta, NUDCantidadCuotas.Value, CInt(CboDiacuota.Text), Now, 0)

                Fachada.instancia.GuardarCuota(unaC)
                ListaCuotas.Add(unaC)
                DGVCuotas.Rows.Add(unaC.PIdCuota, unaC.PDescripcion, unaC.PValor, CboEstadoCuota.Text)
                ' The suggested date is built from the installment day and the current month and
                ' year, for example day 10 in month 3 gives "10/3/" followed by the year. No date
                ' validity check is made here.
                If MsgBox("¿Desea generar ahora el movimiento de este mes correspondiente a la primer cuota con fecha " _
                          & (unaC.PDia) & "/" & Now.Month & "/" & Now.Year & " ?", _
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Fachada.instancia.GenerarCuotaYMovEnCuenta(unaC, PacienteSeleccionado)
                    unaC.PMovimientosGenerados += 1
                    Fachada.instancia.ModificarCuota(unaC)
                End If
                ' Resets the form to add mode whether or not a movement was generated.
                LimpiarCuota()
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        Else : MsgBox("Debe seleccionar un paciente", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from ListaCuotas in list order, so grid row index equals list index.
    ''' Clearing any leftover selection resets the click-toggle state so the next row click counts
    ''' as a fresh selection.
    ''' </summary>
    Sub CargarDGVCuotas()
        Dim estado As String
        DGVCuotas.Rows.Clear()
        For Each uncu As Cuota In ListaCuotas

            If uncu.PActiva Then
                estado = "Activa"
            Else : estado = "Inactiva"
            End If
            DGVCuotas.Rows.Add(uncu.PIdCuota, uncu.PDescripcion, uncu.PValor, estado)
        Next

        If DGVCuotas.SelectedRows.Count > 0 Then
            unMovimientoSeleccionado = Nothing
            DGVCuotas.SelectedRows(0).Selected = False
            rowIndexSeleccionadoCuota = -1
            SeleccionadaCuota = False
        End If
    End Sub

    ''' <summary>
    ''' Replaces ListaCuotas with the selected patient's installments from the facade and redraws
    ''' the grid; does nothing with no patient selected.
    ''' </summary>
    Sub cargarListaCuotas()
        If PacienteSeleccionado IsNot Nothing Then
            ListaCuotas = Fachada.instancia.CargarCuotasXPaciente(PacienteSeleccionado.PIdPaciente)
            CargarDGVCuotas()
        End If
    End Sub

    ''' <summary>
    ''' Returns the installment editor to add mode. SelectedIndex 0 needs both combos to have at
    ''' least one item. When a row is still selected, it also deselects it and resets the toggle
    ''' fields that DGVCuotas_ClicTrasLaSeleccion reads.
    ''' </summary>
    Sub LimpiarCuota()
        NUDValorCuota.Value = 0
        CboEstadoCuota.SelectedIndex = 0
        CboDiacuota.SelectedIndex = 0
        NUDCantidadCuotas.Value = 0
        CuotaSeleccionada = Nothing
        txtDescripcionCuota.Text = ""
        BtnModificarCuota.Visible = False
        BtnAgregarCuota.Visible = True
        If DGVCuotas.SelectedRows.Count > 0 Then
            unMovimientoSeleccionado = Nothing
            DGVCuotas.SelectedRows(0).Selected = False
            rowIndexSeleccionadoCuota = -1
            SeleccionadaCuota = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected installment through the facade, then removes the same index from the
    ''' list and from the grid. This relies on the two staying in the same order.
    ''' </summary>
    Private Sub BtnQuitarCuota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQuitarCuota.Click
        If CuotaSeleccionada IsNot Nothing Then

            Try
                If MsgBox("¿Confirma que desea eliminar la cuota " _
                          & CuotaSeleccionada.PDescripcion & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    Fachada.instancia.EliminarCuota(CuotaSeleccionada)
                    ' The list is trimmed before the grid row, while the selected row still gives
                    ' the index to remove.
                    ListaCuotas.RemoveAt(DGVCuotas.SelectedRows(0).Index)
                    DGVCuotas.Rows.RemoveAt(DGVCuotas.SelectedRows(0).Index)
                    LimpiarCuota()
                    Me.Cursor = Cursors.Default
                End If
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        Else : MsgBox("Debe seleccionar una cuota", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub DGVCuotas_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVCuotas.CellClick
        ' Mono raises CellClick at mouse-down, before the grid moves the selection to the clicked row
        ' (Windows raises it after): the click is handled once the selection has moved.
        Me.BeginInvoke(New DataGridViewCellEventHandler(AddressOf DGVCuotas_ClicTrasLaSeleccion), sender, e)
    End Sub

    ''' <summary>
    ''' Click toggle for the installment grid. A click on a different row records its index and
    ''' marks it selected. A second click on the same selected row clears the form and deselects it;
    ''' LimpiarCuota also sets the stored index to -1, so a third click selects it again. Exceptions
    ''' here are swallowed silently.
    ''' </summary>
    Private Sub DGVCuotas_ClicTrasLaSeleccion(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            If DGVCuotas.Rows.Count > 0 Then
                If rowIndexSeleccionadoCuota <> e.RowIndex Then
                    rowIndexSeleccionadoCuota = e.RowIndex

                    SeleccionadaCuota = True

                ElseIf rowIndexSeleccionadoCuota = e.RowIndex And SeleccionadaCuota = True Then
                    LimpiarCuota()
                    DGVCuotas.Rows(e.RowIndex).Selected = False
                    SeleccionadaCuota = False
                Else : SeleccionadaCuota = True
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any selection change reloads the editor from the row's id, taken from column 0. An empty
    ''' selection switches the editor back to add mode.
    ''' </summary>
    Private Sub DGVCuotas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVCuotas.SelectionChanged
        If DGVCuotas.SelectedRows.Count > 0 Then
            ' Probe holding only the id; caargarAttrCuota swaps it for the matching list object.
            CuotaSeleccionada = New Cuota
            CuotaSeleccionada.PIdCuota = DGVCuotas.SelectedRows(0).Cells(0).Value
            caargarAttrCuota()
        Else : LimpiarCuota()
        End If
    End Sub

    ''' <summary>
    ''' Linear search of ListaCuotas using Cuota.Equals against the probe, stopping at the first
    ''' match. On a match, CuotaSeleccionada becomes the list's own object and the form is filled.
    ''' With no match, CuotaSeleccionada stays the id-only probe and the form keeps its previous
    ''' contents.
    ''' </summary>
    Sub caargarAttrCuota()
        If CuotaSeleccionada IsNot Nothing Then
            Dim cont As Integer = 0
            Dim band As Boolean = False
            While cont < ListaCuotas.Count And band = False

                Dim unacu As Cuota = ListaCuotas.Item(cont)
                If CuotaSeleccionada.Equals(unacu) Then
                    CuotaSeleccionada = unacu
                    band = True
                    cargarCuotaEnForm()
                End If
                cont += 1
            End While

        End If
    End Sub

    ''' <summary>
    ''' Copies the selected installment into the editor and switches the buttons to modify mode.
    ''' Setting a NumericUpDown Value outside its Minimum to Maximum range throws.
    ''' </summary>
    Sub cargarCuotaEnForm()
        If CuotaSeleccionada.PActiva Then
            CboEstadoCuota.Text = "Activa"
        Else : CboEstadoCuota.Text = "Inactiva"
        End If
        NUDValorCuota.Value = CuotaSeleccionada.PValor
        CboDiacuota.Text = CuotaSeleccionada.PDia
        NUDCantidadCuotas.Value = CuotaSeleccionada.PCantidad
        txtDescripcionCuota.Text = CuotaSeleccionada.PDescripcion

        BtnModificarCuota.Visible = True
        BtnAgregarCuota.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the installment from the form, keeping the selected id, and replaces the list entry
    ''' at the selected row's index. It then persists the change and updates grid cells 1 to 4 with
    ''' description, value, state text and day. PacienteSeleccionado is passed without a null check.
    ''' </summary>
    Private Sub BtnModificarCuota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModificarCuota.Click
        If CuotaSeleccionada IsNot Nothing Then
            Try
                Me.Cursor = Cursors.WaitCursor
                Dim esta As Boolean
                If CboEstadoCuota.Text = "Activa" Then
                    esta = True
                Else : esta = False
                End If
                Dim unaC As Cuota = New Cuota(PacienteSeleccionado, txtDescripcionCuota.Text, NUDValorCuota.Value, _
                                            esta, NUDCantidadCuotas.Value, CInt(CboDiacuota.Text), Now, 0)
                unaC.PIdCuota = CuotaSeleccionada.PIdCuota
                ' The selected grid row's index is also the list index. With no selected row the
                ' lookup throws, and the Catch reports it.
                ListaCuotas.Item(DGVCuotas.SelectedRows(0).Index) = unaC
                Fachada.instancia.ModificarCuota(unaC)
                DGVCuotas.Rows(DGVCuotas.SelectedRows(0).Index).Cells(1).Value = txtDescripcionCuota.Text
                DGVCuotas.Rows(DGVCuotas.SelectedRows(0).Index).Cells(2).Value = NUDValorCuota.Value
                DGVCuotas.Rows(DGVCuotas.SelectedRows(0).Index).Cells(3).Value = CboEstadoCuota.Text
                DGVCuotas.Rows(DGVCuotas.SelectedRows(0).Index).Cells(4).Value = CboDiacuota.Text
                LimpiarCuota()
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try

        Else : MsgBox("Debe seleccionar una cuota", MsgBoxStyle.Exclamation)
        End If


    End Sub

    ''' <summary>
    ''' Allows only digit characters and Backspace in the phone and ID boxes; setting Handled drops
    ''' any other typed key.
    ''' </summary>
    Private Sub txtCelular_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCelular.KeyPress, txtCi.KeyPress
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> Chr(Windows.Forms.Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace filter for the PIN box.
    ''' </summary>
    Private Sub txtPin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPin.KeyPress
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> Chr(Windows.Forms.Keys.Back) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the appointment grid with appointments whose short date text contains the filter
    ''' text; an empty filter matches every appointment. It also recounts attendance for the labels
    ''' that the report button later prints.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        Dim i As Integer = 0
        Dim cantAsistio As Integer = 0
        Dim cantFalto As Integer = 0
        Dim cantFaltoSinAviso As Integer = 0
        DGVCitas.Rows.Clear()

        ' An appointment is shown and counted only when its dentist is found by getOdontologoXId.
        ' In that case i equals the index of the row just added, because the grid was cleared
        ' first.
        For Each unaC As Cita In listasCitas
            If unaC.PFecha.ToShortDateString().Contains(txtFiltro.Text.ToUpper()) = True Then
                Dim oD As Odontologo = getOdontologoXId(unaC.PUnOdontologo.PIdOdontologo)
                If oD IsNot Nothing Then
                    DGVCitas.Rows.Add(unaC.PIdCita, unaC.PFecha.ToShortDateString(), unaC.PHoraDesde, unaC.PHoraHasta, unaC.PObservaciones, oD.PNombre + " " + oD.PApellido, oD.PIdOdontologo, unaC.Pasistencia)
                    ' The attendance cell, column 7, is coloured and counted per state. Any other
                    ' state leaves the cell uncoloured and uncounted.
                    If unaC.Pasistencia = Cita.ASISTIO Then
                        DGVCitas.Rows.Item(i).Cells(7).Style.BackColor = Color.Green
                        cantAsistio = cantAsistio + 1
                    ElseIf unaC.Pasistencia = Cita.FALTO Then
                        DGVCitas.Rows.Item(i).Cells(7).Style.BackColor = Color.Red
                        cantFalto = cantFalto + 1
                    ElseIf unaC.Pasistencia = Cita.FALTOSINAVISO Then
                        DGVCitas.Rows.Item(i).Cells(7).Style.BackColor = Color.RoyalBlue
                        cantFaltoSinAviso = cantFaltoSinAviso + 1
                    End If
                    i = i + 1
                End If
            End If
        Next

        If DGVCitas.SelectedRows.Count > 0 Then
            DGVCitas.SelectedRows(0).Selected = False
        End If

        lblCantAsistio.Text = cantAsistio.ToString()
        lblCantFalto.Text = cantFalto.ToString()
        lblCantFaltoSinAviso.Text = cantFaltoSinAviso.ToString()
    End Sub

    ''' <summary>
    ''' Copies every visible appointment row, so only what the current filter shows, into the report
    ''' dataset. Grid columns 1 to 5 and 7 are mapped, and column 6, the dentist id, is left out.
    ''' The empty check comes after the loop, which adds nothing when there are no rows. A Nothing
    ''' cell value makes ToString throw, which the Catch reports.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Try
            'una row con los datos requeridos para el caso de uso
            Dim uraInf As New DSInformeAsistenciaXPaciente()
            Dim uFilaInf As DSInformeAsistenciaXPaciente.CitasRow
            For Each uFilaDataGrid As DataGridViewRow In DGVCitas.Rows
                uFilaInf = uraInf.Citas.NewCitasRow()
                uFilaInf("Fecha") = uFilaDataGrid.Cells(1).Value.ToString()
                uFilaInf("Desde") = uFilaDataGrid.Cells(2).Value.ToString()
                uFilaInf("Hasta") = uFilaDataGrid.Cells(3).Value.ToString()
                uFilaInf("Descripcion") = uFilaDataGrid.Cells(4).Value.ToString()
                uFilaInf("Odontologo") = uFilaDataGrid.Cells(5).Value.ToString()
                uFilaInf("Asistencia") = uFilaDataGrid.Cells(7).Value.ToString()
                uraInf.Tables("Citas").Rows.Add(uFilaInf)
            Next
            'si el datagrid no tiene datos no puedo imprimir
            If DGVCitas.Rows.Count = 0 Then
                Throw New Exception("No hay pacientes para imprimir.")

            End If
            Me.Cursor = Cursors.WaitCursor
            ' The counts come from the labels set by the last filter run, so they match the rows
            ' just copied.
            IUInformes.CargarInformeAsistenciaXPaciente(cboPacientes.Text, lblCantAsistio.Text, lblCantFalto.Text, lblCantFaltoSinAviso.Text, uraInf)
            IUInformes.MdiParent = Me.MdiParent
            IUInformes.BringToFront()
            Me.Cursor = Cursors.Default
            IUInformes.Show()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick an image, scales it to a 512x384 bitmap, encodes it through the facade
    ''' into the patient's PFoto, shows it, and saves the patient. The fixed size ignores aspect
    ''' ratio: a 1000x1000 image is stretched to 512x384. Cancelling the dialog changes nothing, and
    ''' only the first selected file is used.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicFoto.Click
        If PacienteSeleccionado IsNot Nothing Then
            OpenFileDialogshow.Filter = "Archivos de Imagen|*.jpg;*.bmp;*.gif"

            Try

                Me.Cursor = Cursors.WaitCursor
                If OpenFileDialogshow.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    Dim uriFoto As [String] = OpenFileDialogshow.FileNames(0)
                    Dim fileReader As FileStream
                    fileReader = New FileStream(uriFoto, System.IO.FileMode.Open)
                    Dim bm As Bitmap
                    Try
                        Dim imgfoto As Image = Image.FromStream(fileReader)
                        ' The Bitmap constructor draws a new image, so bm stays usable after the
                        ' stream closes in the Finally block; imgfoto is not used past this point.
                        bm = New Bitmap(imgfoto, 512, 384)
                    Finally
                        fileReader.Close() 'Close the filestream.
                    End Try

                    Dim f As String = Fachada.instancia.CondificarFoto(bm)
                    PacienteSeleccionado.PFoto = f
                    PicFoto.Image = bm
                    Fachada.instancia.ModificarPaciente(PacienteSeleccionado)
                End If
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Me.Cursor = Cursors.Default
            End Try
        Else : MsgBox("No ha seleccionado un paciente", MsgBoxStyle.Information)
        End If
    End Sub


End Class
