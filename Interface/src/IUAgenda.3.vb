' Fills a grid with the selected dentist's schedule rows and handles three scheduler actions: a
' key-driven reload, a confirmed full-agenda load and a print preview. The field unOdontologo is
' the shared state: the grid stays empty without it, and both buttons refuse to act until it is
' set. Each handler catches its own exceptions and shows their message in a message box, so a
' failure never leaves the form.
Imports DevExpress.XtraScheduler

Partial Public Class IUAgenda
    Inherits System.Windows.Forms.Form

#Region "Atributos"
#End Region
#Region "Métodos"
    Private Sub CargarDatosHorariosOdontologo()
        Try
            ' Clearing first lets repeated calls rebuild the grid instead of appending duplicate
            ' rows.
            dgvHorariosOdontologos.Rows.Clear()
            Dim tempDia As String = ""

            If Not (unOdontologo Is Nothing) Then
                Dim HorariosXOdontologo As ArrayList = Servicios.Fachada.Instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo)
                For Each horario As Dominio.Horario In HorariosXOdontologo
                    ' Only consecutive rows with the same day are grouped: the day text is left
                    ' blank after the first row of a group (the grid has four columns: id, day, from, to).
                    ' If the list is not ordered by day, a day shows up again.
                    If tempDia = horario.PDia Then
                        dgvHorariosOdontologos.Rows.Add(horario.PIdHorario, "", horario.PHoraDesde, horario.PHoraHasta)
                    Else
                        dgvHorariosOdontologos.Rows.Add(horario.PIdHorario, horario.PDia, horario.PHoraDesde, horario.PHoraHasta)
                    End If
                    tempDia = horario.PDia
                Next
            End If

            ' After loading, the grid's first selected row, if any, is deselected, so no schedule
            ' appears chosen by default.
            If Me.dgvHorariosOdontologos.SelectedRows.Count > 0 Then Me.dgvHorariosOdontologos.SelectedRows.Item(0).Selected = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

#End Region

    Private Sub SCControlCalendario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SCControlCalendario.KeyUp
        ' Only the Delete key triggers the reload; every other key is ignored.
        If e.KeyData = Keys.Delete Then
            Try
                CargarConfiguracionInicial()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    Private Sub btnCargarTodaAgenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargarTodaAgenda.Click
        Try
            ' Throwing here sends the prompt through the same catch-and-message path as any other
            ' error.
            If unOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")

            If MsgBox("¿Desea cargar toda la agenda? Esta operación puede tardar unos segundos.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                Cursor = Cursors.WaitCursor
                CargarAgenda(True)
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' The cursor is reset here too, so an exception inside CargarAgenda does not leave the
            ' wait cursor showing.
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Btnimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnimprimir.Click
        Try
            If unOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
            ' The preview covers whatever the scheduler control currently shows.
            SCControlCalendario.ShowPrintPreview()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
