' Drives the patient screen's photo gallery, appointment tab and permanent-tooth odontogram, with
' every data access going through Fachada.instancia. The appointment handlers share listasCitas,
' listaOdontolgos and unaCitaSeleccionada. CargarCitasDelPaciente clears the display and reloads
' citas and dentists; SetiarProximaCita then picks the next appointment and calls CargarCitasEnDGV
' to fill and colour the grid. Grid selection stores only a cita id, and each button reloads the
' full cita by that id, acts through the facade, then rebuilds the whole list. On the odontogram,
' a mouse-up on a tooth picture stores it in PictureDiente, and the context menu items switch
' which of that tooth's pictures is visible and record the new state through cambiarEstado, using
' the picture's Tag as the tooth number.
Imports Dominio
Imports Servicios

Partial Public Class IUGestionPaciente
   Inherits System.Windows.Forms.Form

   '??????????precarga de Imagen??????????????
   Public Sub recargarListaFotos()
      ' Rebuilds the photo gallery from ListaFotos, dropping the previous selection first and
      ' showing the placeholder from imgmuestra in the main picture box until a photo is chosen
      ' again.
      Me.indexImg = 0
      Me.ListView1.Clear()
      ' ListView and ImageList are both emptied so that image index i in ImageList1 lines up with
      ' item i in ListView1; with three photos the items get images 0, 1 and 2.
      ImageList1.Images.Clear()
      txtdescripcionFoto.Text = ""
      Me.PictureBox1.Image = imgmuestra.Image
      fotoSeleccionada = Nothing
      Dim Unafoto As Foto
      For i As Integer = 0 To ListaFotos.Count - 1
         Unafoto = ListaFotos.Item(i)
         Dim bitmap As System.Drawing.Bitmap
         ' Each stored photo is a Base64 string that the facade turns into a Bitmap before it can
         ' go into the ImageList.
         bitmap = Fachada.instancia.DecodificarFoto(Unafoto.PBase64)
         ImageList1.Images.Add(bitmap)
         ListView1.Items.Add(Unafoto.PNombre, i)
         ' After the loop indexImg equals the number of photos loaded, for example 3 for three
         ' photos, and stays 0 for an empty list.
         Me.indexImg = Me.indexImg + 1
      Next
   End Sub
   '??????????????ODONTOGRAMA DOCUMENTACION CLINICA??????????    
   Public Sub CargarCitasDelPaciente()
      Try

         ' Ejecuto el llamado a la fachada que busca todas las citas de un paciente
         ' determinado. 
         ' Como la fachada retorna una excepcin verificada la atrapo con try/catch.
         ' Si todo result poky se nviaron el listado de Citas resultantes del
         ' proceso de la consulta se envia al metodo SetiarProximaCita() que en  caso 
         ' de que hubiera setea automaticamente la prxima cita en la agenda para 
         ' el paciente.
         LimpiarDatosCitas()
         ' Without a selected patient the list stays empty from LimpiarDatosCitas, so the grid
         ' shows nothing and the label is blanked.
         If Not PacienteSeleccionado Is Nothing Then
            listasCitas = Fachada.instancia.CargarCitasXPaciente(PacienteSeleccionado.PIdPaciente)

            ' Si existen citas:
            '   1 .- Traigo la lista de odontologos
            '   2 .- Setio la proxima cita del paciente
            If listasCitas.Count > 0 Then
               ' Dentists are fetched only when there are citas; with an empty list
               ' CargarCitasEnDGV never looks any dentist up.
               listaOdontolgos = Fachada.instancia.CargarOdontologos()
            End If
            ' Called even for an empty list, in which case the label reports that there is no
            ' pending appointment.
            SetiarProximaCita()
         Else
            lblProxCita.Text = " "
         End If


      Catch ex As Exception
         ' Any failure from the facade is shown to the user; because the display was cleared
         ' first, the grid and label are left empty rather than showing the previous patient's
         ' data.
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub

   ''' <summary>
   ''' Picks the appointment shown as the next one by walking listasCitas in pairs: it stops at the
   ''' first cita dated today or later whose successor is before today, or at the last cita if that
   ''' one is today or later. With the list ordered newest first, dates 20, 15 and 5 of a month and
   ''' today the 10th give: index 0 fails because 15 is not before 10, index 1 matches because 15
   ''' &gt;= 10 and 5 &lt; 10, so the 15th is shown.
   ''' </summary>
   Public Sub SetiarProximaCita()
      Dim AproxCita As New Cita
      Dim i As Integer = 0
      Dim YaSeteada As Boolean = False
      ' The flag ends the loop at the first match, so later pairs are never examined.
      While i < listasCitas.Count And Not YaSeteada
         Dim cita1 As Cita = listasCitas.Item(i)
         ' The last element has no successor, so it is tested only against today.
         If i + 1 < listasCitas.Count Then
            Dim cita2 As Cita = listasCitas.Item(i + 1)
            ' Today's short date string converts back to today at midnight, so a cita dated today
            ' still counts as pending.
            If cita1.PFecha >= Now.ToShortDateString And cita2.PFecha < Now.ToShortDateString Then
               YaSeteada = True
               AproxCita = cita1
            End If
         Else
            If cita1.PFecha >= Now.ToShortDateString Then
               YaSeteada = True
               AproxCita = cita1
            End If
         End If
         i = i + 1
      End While
      ' Both branches fill the grid; only the label text differs.
      If YaSeteada Then
         ' The label joins the date, the start hour and the end hour of the chosen cita.
         lblProxCita.Text = "Día " & AproxCita.PFecha & " desde las " & AproxCita.PHoraDesde _
                  & " hasta las " & AproxCita.PHoraHasta
         CargarCitasEnDGV()
      Else
         lblProxCita.Text = "No tiene cita pendiente en la agenda"
         CargarCitasEnDGV()
      End If
   End Sub

   ''' <summary>
   ''' Fills DGVCitas from listasCitas, colours each row's attendance cell and counts the three
   ''' attendance outcomes into the summary labels. It relies on the grid being empty beforehand, as
   ''' LimpiarDatosCitas leaves it, because ICita starts at 0 and must match the index of the row
   ''' just added.
   ''' </summary>
   Public Sub CargarCitasEnDGV()
      Dim ICita As Integer = 0
      Dim cantAsistio As Integer = 0
      Dim cantFalto As Integer = 0
      Dim cantFaltoSinA As Integer = 0
      For Each unaCita As Cita In listasCitas
         'Si encuentro el odontologo de la cita actual lo cargo en el dgv
         Dim odo As Odontologo = getOdontologoXId(unaCita.PUnOdontologo.PIdOdontologo)
         If Not (odo Is Nothing) Then
            ' Column 0 holds the cita id that DGVCitas_SelectionChanged reads back, and column 7
            ' holds the attendance value coloured below.
            DGVCitas.Rows.Add(unaCita.PIdCita, unaCita.PFecha.ToShortDateString, unaCita.PHoraDesde, unaCita.PHoraHasta, _
                           unaCita.PObservaciones, odo.PNombre & " " & odo.PApellido, odo.PIdOdontologo, unaCita.Pasistencia)
            'Pinto las filas
            If unaCita.Pasistencia = Cita.ASISTIO Then
               ' Only the attendance cell is coloured: green for ASISTIO, red for FALTO, royal
               ' blue for FALTOSINAVISO; any other value keeps the default colour and adds to no
               ' count.
               DGVCitas.Rows(ICita).Cells(7).Style.BackColor = Color.Green
               cantAsistio = cantAsistio + 1
            ElseIf unaCita.Pasistencia = Cita.FALTO Then
               DGVCitas.Rows(ICita).Cells(7).Style.BackColor = Color.Red
               cantFalto = cantFalto + 1
            ElseIf unaCita.Pasistencia = Cita.FALTOSINAVISO Then
               DGVCitas.Rows(ICita).Cells(7).Style.BackColor = Color.RoyalBlue
               cantFaltoSinA = cantFaltoSinA + 1
            End If

            ICita = ICita + 1
         End If
      Next

      'deselecciono la primera fila que va seleccionada
      If DGVCitas.SelectedRows.Count > 0 Then
         ' Clearing the automatic selection raises SelectionChanged with no selected rows, which
         ' resets unaCitaSeleccionada, so the buttons need an explicit click on a row.
         DGVCitas.SelectedRows(0).Selected = False
      End If

      ' Two ASISTIO rows, one FALTO row and no FALTOSINAVISO rows show 2, 1 and 0.
      lblCantAsistio.Text = cantAsistio.ToString
      lblCantFalto.Text = cantFalto.ToString
      lblCantFaltoSinAviso.Text = cantFaltoSinA.ToString
   End Sub

   ''' <summary>
   ''' Linear search that returns the first dentist whose id matches, or Nothing when none does,
   ''' including for an empty list.
   ''' </summary>
   Private Function getOdontologoXId(ByVal idOdontolgo As Integer) As Odontologo
      For Each unOdont As Odontologo In listaOdontolgos
         If unOdont.PIdOdontologo = idOdontolgo Then
            Return unOdont
         End If
      Next
      Return Nothing
   End Function

   ''' <summary>
   ''' Resets the appointment state before a reload: a fresh empty list, an empty grid, a blank
   ''' label and no selected cita.
   ''' </summary>
   Public Sub LimpiarDatosCitas()
      listasCitas = New ArrayList
      DGVCitas.Rows.Clear()
      lblProxCita.Text = ""
      unaCitaSeleccionada = Nothing
   End Sub
   'Agregar una cita
   Private Sub BtnAgregarCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgregarCita.Click
      ' Opens the appointment dialog in ALTA mode for the selected patient and the dentist chosen
      ' in cboOdontologos, then reloads the patient's citas once the dialog closes.
      Try
         If Not PacienteSeleccionado Is Nothing Then
            If unOdontologo Is Nothing Then
               ' The thrown message lands in the Catch below and is shown like any facade error.
               Throw New Exception("Seleccione un odontólogo.")
            End If
            ' The dentist's schedules are loaded into the same object that is handed to the
            ' dialog, so they are current when it opens.
            unOdontologo.PHorarios = Fachada.instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo)
            Me.Cursor = Cursors.WaitCursor
            Dim IUCitas As IUABMCita
            IUCitas = New IUABMCita(IUABMCita.ALTA, unOdontologo, PacienteSeleccionado, Date.Today, "", 45)
            ' ShowDialog blocks until the dialog closes, so the reload below sees whatever the
            ' dialog saved.
            IUCitas.ShowDialog()
            'vuelvo a setear la pronta cita en la pantalla
            CargarCitasDelPaciente()
            cboOdontologos.Text = ""
            Me.Cursor = Cursors.Default
         Else
            MsgBox("Debe seleccionar un paciente.", MsgBoxStyle.Exclamation)
         End If

      Catch ex As Exception
         ' The cursor is reset here because an exception skips the reset at the end of the Try
         ' block.
         Me.Cursor = Cursors.Default
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub


   'modificar una cita
   Private Sub BtnModificarCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModificarCita.Click
      ' Reloads the full selected cita from its id, since the grid selection stores only PIdCita,
      ' then opens the dialog in MODIFICACION mode and refreshes the list afterwards.
      Try
         If Not PacienteSeleccionado Is Nothing Then
            If Not unaCitaSeleccionada Is Nothing Then
               Me.Cursor = Cursors.WaitCursor
               unaCitaSeleccionada = Fachada.instancia.CargarCitaXId(unaCitaSeleccionada.PIdCita)
               ' Schedules are loaded for the cita's own dentist, not for the one chosen in
               ' cboOdontologos.
               unaCitaSeleccionada.PUnOdontologo.PHorarios = Fachada.instancia.CargarHorariosXOdontologo(unaCitaSeleccionada.PUnOdontologo.PIdOdontologo)
               Dim IUCita As IUABMCita
               IUCita = New IUABMCita(IUABMCita.MODIFICACION, unaCitaSeleccionada, unaCitaSeleccionada.PUnOdontologo)
               IUCita.ShowDialog()
               CargarCitasDelPaciente()
               cboOdontologos.Text = ""
               Me.Cursor = Cursors.Default
            Else
               MsgBox("Debe seleccionar una cita.", MsgBoxStyle.Exclamation)
            End If
         Else
            MsgBox("Debe seleccionar un paciente.", MsgBoxStyle.Exclamation)
         End If
      Catch ex As Exception
         Me.Cursor = Cursors.Default
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub

   ''' <summary>
   ''' Deletes the selected cita after a Yes/No confirmation, and answering No changes nothing.
   ''' Unlike the other appointment buttons, it checks only for a selected cita, not for a patient.
   ''' </summary>
   Private Sub BtnEliminarCita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEliminarCita.Click
      Try
         If Not unaCitaSeleccionada Is Nothing Then
            If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
               Me.Cursor = Cursors.WaitCursor
               ' The cita is fetched complete by id before deletion, since unaCitaSeleccionada
               ' carries only the id.
               unaCitaSeleccionada = Fachada.instancia.CargarCitaXId(unaCitaSeleccionada.PIdCita)
               Fachada.instancia.EliminarCita(unaCitaSeleccionada)
               CargarCitasDelPaciente()
               cboOdontologos.Text = ""
               Me.Cursor = Cursors.Default
            End If
         Else
            MsgBox("Debe seleccionar una cita", MsgBoxStyle.Exclamation)
         End If
      Catch ex As Exception
         Me.Cursor = Cursors.Default
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub


   ''' <summary>
   ''' Each selection change discards the previous cita and, if a row is selected, keeps a new Cita
   ''' carrying only the id from column 0; with several rows selected, only SelectedRows(0) is used.
   ''' </summary>
   Private Sub DGVCitas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVCitas.SelectionChanged
      Try
         unaCitaSeleccionada = Nothing
         'Si hay alguna fila seleccionada, cargo la cita seleccionada
         If DGVCitas.SelectedRows.Count > 0 Then
            unaCitaSeleccionada = New Cita
            unaCitaSeleccionada.PIdCita = DGVCitas.SelectedRows(0).Cells(0).Value
         End If
      Catch ex As Exception
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub

   Private Sub cboOdontologos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdontologos.SelectedIndexChanged
      ' CType on an empty selection gives Nothing, which BtnAgregarCita then rejects with its own
      ' message.
      unOdontologo = CType(cboOdontologos.SelectedItem, Odontologo)
   End Sub

   ''' <summary>
   ''' Marks the selected cita as FALTO through the facade, then reloads so that the row turns red
   ''' and the counts update.
   ''' </summary>
   Private Sub btnFalto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFalto.Click

      Try
         If Not PacienteSeleccionado Is Nothing Then
            If Not unaCitaSeleccionada Is Nothing Then
               Me.Cursor = Cursors.WaitCursor
               unaCitaSeleccionada = Fachada.instancia.CargarCitaXId(unaCitaSeleccionada.PIdCita)
               Dim unaCita As Cita = Nothing
               unaCita = New CitaPaciente
               ' Only the id of the reloaded cita is passed, together with the attendance
               ' constant.
               Fachada.instancia.MarcarAsistencia(unaCitaSeleccionada.PIdCita, Cita.FALTO)
               CargarCitasDelPaciente()
               cboOdontologos.Text = ""
               Me.Cursor = Cursors.Default
            Else
               MsgBox("Debe seleccionar una cita.", MsgBoxStyle.Exclamation)
            End If
         Else
            MsgBox("Debe seleccionar un paciente.", MsgBoxStyle.Exclamation)
         End If

      Catch ex As Exception
         Me.Cursor = Cursors.Default
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub

   ''' <summary>
   ''' Same flow as btnFalto_Click with FALTOSINAVISO, which shows in royal blue after the reload.
   ''' </summary>
   Private Sub btnFaltoSinAviso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFaltoSinAviso.Click
      Try
         If Not PacienteSeleccionado Is Nothing Then
            If Not unaCitaSeleccionada Is Nothing Then
               Me.Cursor = Cursors.WaitCursor
               unaCitaSeleccionada = Fachada.instancia.CargarCitaXId(unaCitaSeleccionada.PIdCita)
               Dim unaCita As Cita = New Cita
               Fachada.instancia.MarcarAsistencia(unaCitaSeleccionada.PIdCita, Cita.FALTOSINAVISO)
               CargarCitasDelPaciente()
               cboOdontologos.Text = ""
               Me.Cursor = Cursors.Default
            Else
               MsgBox("Debe seleccionar una cita.", MsgBoxStyle.Exclamation)
            End If
         Else
            MsgBox("Debe seleccionar un paciente.", MsgBoxStyle.Exclamation)
         End If

      Catch ex As Exception
         Me.Cursor = Cursors.Default
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub

   ''' <summary>
   ''' Handles btnAsistio: marks the cita as ASISTIO, which shows in green and adds to
   ''' lblCantAsistio after the reload.
   ''' </summary>
   Private Sub Concurrio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsistio.Click

      Try
         If Not PacienteSeleccionado Is Nothing Then
            If Not unaCitaSeleccionada Is Nothing Then
               Me.Cursor = Cursors.WaitCursor
               unaCitaSeleccionada = Fachada.instancia.CargarCitaXId(unaCitaSeleccionada.PIdCita)
               Dim unaCita As Cita = Nothing
               unaCita = New CitaPaciente
               Fachada.instancia.MarcarAsistencia(unaCitaSeleccionada.PIdCita, Cita.ASISTIO)
               CargarCitasDelPaciente()
               cboOdontologos.Text = ""
               Me.Cursor = Cursors.Default
            Else
               MsgBox("Debe seleccionar una cita.", MsgBoxStyle.Exclamation)
            End If
         Else
            MsgBox("Debe seleccionar un paciente.", MsgBoxStyle.Exclamation)
         End If
      Catch ex As Exception
         Me.Cursor = Cursors.Default
         MsgBox(ex.Message, MsgBoxStyle.Exclamation)
      End Try
   End Sub


   Private Sub PanelPermanentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelPermanentes.Click
       ' Clicking the panel background closes the tooth context menu left open by a right click.
       MenuStrip.Visible = False
   End Sub

   ''' <summary>
   ''' Shared by every tooth picture of the permanent odontogram, including the n and a variants. A
   ''' right click opens MenuStrip near the clicked picture and remembers that picture for the menu
   ''' items; a left click remembers it and calls seleccionarDiente.
   ''' </summary>
   Private Sub d31n_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
   Handles d18.MouseUp, _
           d17.MouseUp, _
           d16.MouseUp, _
           d15.MouseUp, _
           d14.MouseUp, _
           d13.MouseUp, _
           d12.MouseUp, _
           d11.MouseUp, _
           d21.MouseUp, _
           d22.MouseUp, _
           d23.MouseUp, _
           d24.MouseUp, _
           d25.MouseUp, _
           d26.MouseUp, _
           d27.MouseUp, _
           d28.MouseUp, _
           d48.MouseUp, _
           d47.MouseUp, _
           d46.MouseUp, _
           d45.MouseUp, _
           d41.MouseUp, _
           d42.MouseUp, _
           d43.MouseUp, _
           d44.MouseUp, _
           d31.MouseUp, _
           d32.MouseUp, _
           d33.MouseUp, _
           d34.MouseUp, _
           d35.MouseUp, _
           d36.MouseUp, _
           d37.MouseUp, _
           d38.MouseUp, _
           d38a.MouseUp, _
           d41a.MouseUp, _
           d42a.MouseUp, _
           d43a.MouseUp, _
           d44a.MouseUp, _
           d45a.MouseUp, _
           d46a.MouseUp, _
           d47a.MouseUp, _
           d48a.MouseUp, _
           d31a.MouseUp, _
           d32a.MouseUp, _
           d33a.MouseUp, _
           d34a.MouseUp, _
           d35a.MouseUp, _
           d36a.MouseUp, _
           d37a.MouseUp, _
           d13a.MouseUp, _
           d25a.MouseUp, _
           d16a.MouseUp, _
           d26a.MouseUp, _
           d15a.MouseUp, _
           d27a.MouseUp, _
           d24a.MouseUp, _
           d28a.MouseUp, _
           d22a.MouseUp, _
           d18a.MouseUp, _
           d23a.MouseUp, _
           d17a.MouseUp, _
           d21a.MouseUp, _
           d14a.MouseUp, _
           d11a.MouseUp, _
           d12a.MouseUp, _
           d31n.MouseUp, _
           d32n.MouseUp, _
           d33n.MouseUp, _
           d34n.MouseUp, _
           d35n.MouseUp, _
           d36n.MouseUp, _
           d37n.MouseUp, _
           d38n.MouseUp, _
           d41n.MouseUp, _
           d42n.MouseUp, _
           d43n.MouseUp, _
           d44n.MouseUp, _
           d45n.MouseUp, _
           d46n.MouseUp, _
           d47n.MouseUp, _
           d48n.MouseUp, d13n.MouseUp, d25n.MouseUp, d16n.MouseUp, d26n.MouseUp, d15n.MouseUp, d27n.MouseUp, d24n.MouseUp, d28n.MouseUp, d22n.MouseUp, d18n.MouseUp, d23n.MouseUp, d17n.MouseUp, d21n.MouseUp, d14n.MouseUp, d11n.MouseUp, d12n.MouseUp

      If e.Button = Windows.Forms.MouseButtons.Right Then
         ' The menu is placed 30 pixels right of and 90 pixels below the picture's top-left
         ' corner, so a tooth at (100, 40) gets the menu at (130, 130).
         Dim x As Integer = CType(sender, PictureBox).Location.X + 30
         Dim y As Integer = CType(sender, PictureBox).Location.Y + 90
         Dim positionmenu As Point
         positionmenu = New Point(x, y)
         MenuStrip.Location = positionmenu
         MenuStrip.Visible = True
         ' PictureDiente must be set here because the menu item handlers read its Tag as the tooth
         ' number.
         PictureDiente = CType(sender, PictureBox)

      ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
         PictureDiente = CType(sender, PictureBox)
         seleccionarDiente()
      End If

   End Sub
   ''' <summary>
   ''' Each permanent tooth has three pictures, dNN, dNNn and dNNa, and each of the three state
   ''' methods leaves just one of them visible. This one shows the n picture: tooth 36 hides d36 and
   ''' d36a and shows d36n.
   ''' </summary>
   Public Sub suprimrPermanentes(ByVal numeroDiente As Integer)
      ' Numbers outside 11–18, 21–28, 31–38 and 41–48 match no Case and change no picture, though
      ' the menu is still hidden afterwards.
      Select Case numeroDiente
         Case 11
            Me.d11.Visible = False
            Me.d11n.Visible = True
            Me.d11a.Visible = False
         Case 12
            Me.d12.Visible = False
            Me.d12n.Visible = True
            Me.d12a.Visible = False
         Case 13
            Me.d13.Visible = False
            Me.d13n.Visible = True
            Me.d13a.Visible = False
         Case 14
            Me.d14.Visible = False
            Me.d14n.Visible = True
            Me.d14a.Visible = False
         Case 15
            Me.d15.Visible = False
            Me.d15n.Visible = True
            Me.d15a.Visible = False
         Case 16
            Me.d16.Visible = False
            Me.d16n.Visible = True
            Me.d16a.Visible = False
         Case 17
            Me.d17.Visible = False
            Me.d17n.Visible = True
            Me.d17a.Visible = False
         Case 18
            Me.d18.Visible = False
            Me.d18n.Visible = True
            Me.d18a.Visible = False

         Case 21
            Me.d21.Visible = False
            Me.d21n.Visible = True
            Me.d21a.Visible = False
         Case 22
            Me.d22.Visible = False
            Me.d22n.Visible = True
            Me.d22a.Visible = False
         Case 23
            Me.d23.Visible = False
            Me.d23n.Visible = True
            Me.d23a.Visible = False
         Case 24
            Me.d24.Visible = False
            Me.d24n.Visible = True
            Me.d24a.Visible = False
         Case 25
            Me.d25.Visible = False
            Me.d25n.Visible = True
            Me.d25a.Visible = False
         Case 26
            Me.d26.Visible = False
            Me.d26n.Visible = True
            Me.d26a.Visible = False
         Case 27
            Me.d27.Visible = False
            Me.d27n.Visible = True
            Me.d27a.Visible = False
         Case 28
            Me.d28.Visible = False
            Me.d28n.Visible = True
            Me.d28a.Visible = False

         Case 31
            Me.d31.Visible = False
            Me.d31n.Visible = True
            Me.d31a.Visible = False
         Case 32
            Me.d32.Visible = False
            Me.d32n.Visible = True
            Me.d32a.Visible = False
         Case 33
            Me.d33.Visible = False
            Me.d33n.Visible = True
            Me.d33a.Visible = False
         Case 34
            Me.d34.Visible = False
            Me.d34n.Visible = True
            Me.d34a.Visible = False
         Case 35
            Me.d35.Visible = False
            Me.d35n.Visible = True
            Me.d35a.Visible = False
         Case 36
            Me.d36.Visible = False
            Me.d36n.Visible = True
            Me.d36a.Visible = False
         Case 37
            Me.d37.Visible = False
            Me.d37n.Visible = True
            Me.d37a.Visible = False
         Case 38
            Me.d38.Visible = False
            Me.d38n.Visible = True
            Me.d38a.Visible = False

         Case 41
            Me.d41.Visible = False
            Me.d41n.Visible = True
            Me.d41a.Visible = False
         Case 42
            Me.d42.Visible = False
            Me.d42n.Visible = True
            Me.d42a.Visible = False
         Case 43
            Me.d43.Visible = False
            Me.d43n.Visible = True
            Me.d43a.Visible = False
         Case 44
            Me.d44.Visible = False
            Me.d44n.Visible = True
            Me.d44a.Visible = False
         Case 45
            Me.d45.Visible = False
            Me.d45n.Visible = True
            Me.d45a.Visible = False
         Case 46
            Me.d46.Visible = False
            Me.d46n.Visible = True
            Me.d46a.Visible = False
         Case 47
            Me.d47.Visible = False
            Me.d47n.Visible = True
            Me.d47a.Visible = False
         Case 48
            Me.d48.Visible = False
            Me.d48n.Visible = True
            Me.d48a.Visible = False

      End Select

      ' Hiding the menu here closes it after a menu choice, because each choice on the permanent
      ' panel ends in one of these methods.
      Me.MenuStrip.Visible = False
   End Sub

   ''' <summary>
   ''' Counterpart of suprimrPermanentes that shows the a picture instead: tooth 21 shows d21a and
   ''' hides d21 and d21n, and unmatched numbers again change nothing.
   ''' </summary>
   Public Sub ArregloPermanetes(ByVal numeroDiente As Integer)
      Select Case numeroDiente
         Case 11
            Me.d11.Visible = False
            Me.d11n.Visible = False
            Me.d11a.Visible = True
         Case 12
            Me.d12.Visible = False
            Me.d12n.Visible = False
            Me.d12a.Visible = True
         Case 13
            Me.d13.Visible = False
            Me.d13n.Visible = False
            Me.d13a.Visible = True
         Case 14
            Me.d14.Visible = False
            Me.d14n.Visible = False
            Me.d14a.Visible = True
         Case 15
            Me.d15.Visible = False
            Me.d15n.Visible = False
            Me.d15a.Visible = True
         Case 16
            Me.d16.Visible = False
            Me.d16n.Visible = False
            Me.d16a.Visible = True
         Case 17
            Me.d17.Visible = False
            Me.d17n.Visible = False
            Me.d17a.Visible = True
         Case 18
            Me.d18.Visible = False
            Me.d18n.Visible = False
            Me.d18a.Visible = True

         Case 21
            Me.d21.Visible = False
            Me.d21n.Visible = False
            Me.d21a.Visible = True
         Case 22
            Me.d22.Visible = False
            Me.d22n.Visible = False
            Me.d22a.Visible = True
         Case 23
            Me.d23.Visible = False
            Me.d23n.Visible = False
            Me.d23a.Visible = True
         Case 24
            Me.d24.Visible = False
            Me.d24n.Visible = False
            Me.d24a.Visible = True
         Case 25
            Me.d25.Visible = False
            Me.d25n.Visible = False
            Me.d25a.Visible = True
         Case 26
            Me.d26.Visible = False
            Me.d26n.Visible = False
            Me.d26a.Visible = True
         Case 27
            Me.d27.Visible = False
            Me.d27n.Visible = False
            Me.d27a.Visible = True
         Case 28
            Me.d28.Visible = False
            Me.d28n.Visible = False
            Me.d28a.Visible = True

         Case 31
            Me.d31.Visible = False
            Me.d31n.Visible = False
            Me.d31a.Visible = True
         Case 32
            Me.d32.Visible = False
            Me.d32n.Visible = False
            Me.d32a.Visible = True
         Case 33
            Me.d33.Visible = False
            Me.d33n.Visible = False
            Me.d33a.Visible = True
         Case 34
            Me.d34.Visible = False
            Me.d34n.Visible = False
            Me.d34a.Visible = True
         Case 35
            Me.d35.Visible = False
            Me.d35n.Visible = False
            Me.d35a.Visible = True
         Case 36
            Me.d36.Visible = False
            Me.d36n.Visible = False
            Me.d36a.Visible = True
         Case 37
            Me.d37.Visible = False
            Me.d37n.Visible = False
            Me.d37a.Visible = True
         Case 38
            Me.d38.Visible = False
            Me.d38n.Visible = False
            Me.d38a.Visible = True

         Case 41
            Me.d41.Visible = False
            Me.d41n.Visible = False
            Me.d41a.Visible = True
         Case 42
            Me.d42.Visible = False
            Me.d42n.Visible = False
            Me.d42a.Visible = True
         Case 43
            Me.d43.Visible = False
            Me.d43n.Visible = False
            Me.d43a.Visible = True
         Case 44
            Me.d44.Visible = False
            Me.d44n.Visible = False
            Me.d44a.Visible = True
         Case 45
            Me.d45.Visible = False
            Me.d45n.Visible = False
            Me.d45a.Visible = True
         Case 46
            Me.d46.Visible = False
            Me.d46n.Visible = False
            Me.d46a.Visible = True
         Case 47
            Me.d47.Visible = False
            Me.d47n.Visible = False
            Me.d47a.Visible = True
         Case 48
            Me.d48.Visible = False
            Me.d48n.Visible = False
            Me.d48a.Visible = True

      End Select
      Me.MenuStrip.Visible = False
   End Sub
   ''' <summary>
   ''' Restores the plain picture: tooth 48 shows d48 and hides d48n and d48a.
   ''' </summary>
   Public Sub NormalPermanentes(ByVal numeroDiente As Integer)
      Select Case numeroDiente
         Case 11
            Me.d11.Visible = True
            Me.d11n.Visible = False
            Me.d11a.Visible = False
         Case 12
            Me.d12.Visible = True
            Me.d12n.Visible = False
            Me.d12a.Visible = False
         Case 13
            Me.d13.Visible = True
            Me.d13n.Visible = False
            Me.d13a.Visible = False
         Case 14
            Me.d14.Visible = True
            Me.d14n.Visible = False
            Me.d14a.Visible = False
         Case 15
            Me.d15.Visible = True
            Me.d15n.Visible = False
            Me.d15a.Visible = False
         Case 16
            Me.d16.Visible = True
            Me.d16n.Visible = False
            Me.d16a.Visible = False
         Case 17
            Me.d17.Visible = True
            Me.d17n.Visible = False
            Me.d17a.Visible = False
         Case 18
            Me.d18.Visible = True
            Me.d18n.Visible = False
            Me.d18a.Visible = False

         Case 21
            Me.d21.Visible = True
            Me.d21n.Visible = False
            Me.d21a.Visible = False
         Case 22
            Me.d22.Visible = True
            Me.d22n.Visible = False
            Me.d22a.Visible = False
         Case 23
            Me.d23.Visible = True
            Me.d23n.Visible = False
            Me.d23a.Visible = False
         Case 24
            Me.d24.Visible = True
            Me.d24n.Visible = False
            Me.d24a.Visible = False
         Case 25
            Me.d25.Visible = True
            Me.d25n.Visible = False
            Me.d25a.Visible = False
         Case 26
            Me.d26.Visible = True
            Me.d26n.Visible = False
            Me.d26a.Visible = False
         Case 27
            Me.d27.Visible = True
            Me.d27n.Visible = False
            Me.d27a.Visible = False
         Case 28
            Me.d28.Visible = True
            Me.d28n.Visible = False
            Me.d28a.Visible = False

         Case 31
            Me.d31.Visible = True
            Me.d31n.Visible = False
            Me.d31a.Visible = False
         Case 32
            Me.d32.Visible = True
            Me.d32n.Visible = False
            Me.d32a.Visible = False
         Case 33
            Me.d33.Visible = True
            Me.d33n.Visible = False
            Me.d33a.Visible = False
         Case 34
            Me.d34.Visible = True
            Me.d34n.Visible = False
            Me.d34a.Visible = False
         Case 35
            Me.d35.Visible = True
            Me.d35n.Visible = False
            Me.d35a.Visible = False
         Case 36
            Me.d36.Visible = True
            Me.d36n.Visible = False
            Me.d36a.Visible = False
         Case 37
            Me.d37.Visible = True
            Me.d37n.Visible = False
            Me.d37a.Visible = False
         Case 38
            Me.d38.Visible = True
            Me.d38n.Visible = False
            Me.d38a.Visible = False

         Case 41
            Me.d41.Visible = True
            Me.d41n.Visible = False
            Me.d41a.Visible = False
         Case 42
            Me.d42.Visible = True
            Me.d42n.Visible = False
            Me.d42a.Visible = False
         Case 43
            Me.d43.Visible = True
            Me.d43n.Visible = False
            Me.d43a.Visible = False
         Case 44
            Me.d44.Visible = True
            Me.d44n.Visible = False
            Me.d44a.Visible = False
         Case 45
            Me.d45.Visible = True
            Me.d45n.Visible = False
            Me.d45a.Visible = False
         Case 46
            Me.d46.Visible = True
            Me.d46n.Visible = False
            Me.d46a.Visible = False
         Case 47
            Me.d47.Visible = True
            Me.d47n.Visible = False
            Me.d47a.Visible = False
         Case 48
            Me.d48.Visible = True
            Me.d48n.Visible = False
            Me.d48a.Visible = False

      End Select
      Me.MenuStrip.Visible = False
   End Sub

   ''' <summary>
   ''' Menu items act on the tooth stored by the last mouse-up. The visible panel chooses between
   ''' the permanent and temporal method, with the permanent one first if both panels are visible,
   ''' and the Tag is converted to the tooth number passed to that method and to cambiarEstado.
   ''' </summary>
   Private Sub EliminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarToolStripMenuItem.Click
      If Me.PanelPermanentes.Visible Then
         suprimrPermanentes(PictureDiente.Tag)

      ElseIf Me.PanelTemporales.Visible Then
         suprimrTemporales(PictureDiente.Tag)
      End If
      ' The state is recorded with SUPRIMIDO whichever panel handled the picture change, and also
      ' when neither panel is visible.
      cambiarEstado(Diente.SUPRIMIDO, PictureDiente.Tag)
      ' Clearing PictureDiente means the next menu choice needs a fresh mouse-up on a tooth first.
      PictureDiente = Nothing
   End Sub
   ''' <summary>
   ''' Same pattern as deletion, switching to the a pictures and recording Diente.MODIFICADO.
   ''' </summary>
   Private Sub ArreglosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArreglosToolStripMenuItem.Click
      If Me.PanelPermanentes.Visible Then
         ArregloPermanetes(PictureDiente.Tag)

      ElseIf Me.PanelTemporales.Visible Then
         ArregloTemporales(PictureDiente.Tag)
      End If
      cambiarEstado(Diente.MODIFICADO, PictureDiente.Tag)
      PictureDiente = Nothing
   End Sub

   ''' <summary>
   ''' Same pattern again, restoring the plain picture and recording Diente.NORMAL.
   ''' </summary>
   Private Sub NormalToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem1.Click
      If Me.PanelPermanentes.Visible Then
         NormalPermanentes(PictureDiente.Tag)

      ElseIf Me.PanelTemporales.Visible Then
         NormalTemporales(PictureDiente.Tag)
      End If
      cambiarEstado(Diente.NORMAL, PictureDiente.Tag)
      PictureDiente = Nothing
   End Sub


   ''' <summary>
   ''' Switching to the permanent view shows its panel, hides the temporal one and closes any open
   ''' tooth menu.
   ''' </summary>
   Private Sub RbPermanentes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbPermanentes.CheckedChanged
      Me.PanelPermanentes.Visible = True
      Me.MenuStrip.Visible = False
      Me.PanelTemporales.Visible = False
   End Sub

End Class
