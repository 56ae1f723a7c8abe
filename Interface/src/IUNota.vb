' Shows one Dominio.Nota as a draggable, editable note window inside the MDIPrinicipal parent. A
' label displays the text, and clicking it swaps in a textbox for editing; leaving the textbox
' copies the text back to the label. Dragging uses a mouse offset captured on MouseDown, and the
' Move handler pushes the window back when it crosses an edge of the parent's client area. The
' buttons create a sibling note, save through Fachada.GuardarNota or ModificarNota, or delete
' through EliminarNota and close. Unanota receives position and text only when Guardar is pressed.
Imports Servicios

Public Class IUNota

#Region "Constructores"

    ''' <summary>
    ''' Builds a window for a note that does not exist yet; only the user is set, and coordinates
    ''' and text are filled in on the first save.
    ''' </summary>
    Public Sub New(ByVal unUsuario As Dominio.Usuario)

        ' Llamada necesaria para el diseñador.
        '-------------------------------------
        InitializeComponent()
        '-------------------------------------

        'nueva nota
        Unanota = New Dominio.Nota()

        ' asociar nota al usuario
        Unanota.PUsuario = unUsuario

    End Sub

    ''' <summary>
    ''' Restores a saved note, placing the window at its stored coordinates and filling both the
    ''' label and the textbox with its text.
    ''' </summary>
    Public Sub New(ByVal unaNota As Dominio.Nota)

        ' Llamada necesaria para el diseñador.
        '-------------------------------------
        InitializeComponent()
        '-------------------------------------

        'posicion
        Me.Location = New Point(unaNota.PCoordenadaX, unaNota.PCoordenadaY)

        'texto
        Me.txtNota.Text = unaNota.PTexto
        Me.lblNota.Text = unaNota.PTexto

        'Nota asociada
        Me.Unanota = unaNota

    End Sub

#End Region

    Private Sub lblNota_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNota.Click

        ' Enters edit mode by raising the textbox above the label, so the edit starts from the
        ' text currently displayed.
        lblNota.SendToBack()
        txtNota.BringToFront()
        txtNota.Text = lblNota.Text
        BtnBorrar.Visible = True
        BtnNueva.Visible = True
        BtnGuardar.Visible = True

    End Sub

    Private Sub txtNota_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNota.LostFocus

        ' Leaves edit mode; only the label is updated here, and Unanota stays unchanged until
        ' Guardar is clicked.
        lblNota.BringToFront()
        txtNota.SendToBack()
        lblNota.Text = txtNota.Text
        BtnBorrar.Visible = False
        BtnNueva.Visible = False
        BtnGuardar.Visible = False
    End Sub

    ''' <summary>
    ''' x and y hold the mouse offset from the window's top-left corner. For example, a mouse at
    ''' (300,200) and a window at (250,180) give x=50 and y=20, so moving the mouse to (400,260)
    ''' places the window at (350,240).
    ''' </summary>
    Private x, y As Integer
    Private Unanota As Dominio.Nota
    Private nuevoPunto As Point
    ''' <summary>
    ''' Re-armed on every MouseDown and cleared by the Move handler when an edge is crossed, which
    ''' stops the drag until the next press.
    ''' </summary>
    Private DejarMover As Boolean = True

  

    Private Sub IUNota_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyClass.MouseDown

        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
        DejarMover = True

    End Sub

    Private Sub IUNota_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyClass.MouseMove

        ' The buttons show on any mouse move over the form; lblNota_MouseMove hides them again
        ' while the pointer is over the label.
        BtnBorrar.Visible = True
        BtnNueva.Visible = True
        BtnGuardar.Visible = True
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If DejarMover Then

                nuevoPunto = Windows.Forms.Control.MousePosition
                nuevoPunto.X = nuevoPunto.X - x
                nuevoPunto.Y = nuevoPunto.Y - y
                Me.Location = nuevoPunto
                Me.Refresh()
            End If

        End If

    End Sub

    Private Sub lblNota_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblNota.MouseMove

        BtnBorrar.Visible = False
        BtnNueva.Visible = False
        BtnGuardar.Visible = False

    End Sub


    ''' <summary>
    ''' Crear ua nueva nota y agregarla a la lista de IU
    ''' </summary>
    Private Sub BtnNueva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNueva.Click

        ' The new window belongs to the same user and the same MDI parent, and it is added to the
        ' parent's list before it is shown.
        Dim unaNota As New IUNota(Me.Unanota.PUsuario)
        unaNota.MdiParent = MdiParent
        unaNota.BringToFront()

        'Guardar referencia
        CType(Me.MdiParent, MDIPrinicipal).getIuListaNotas.Add(unaNota)
        unaNota.Show()

    End Sub


    ''' <summary>
    ''' Evento que dispara el IU cuano se manda a borrar, por lo 
    ''' que el IU debe llamar a la capa de logica para eliminar la
    ''' lista de dominio correspndiente y debe cerrarse a si mismo.
    ''' </summary>
    Private Sub BtnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBorrar.Click

        ' PIdNota 0 means the note was never saved, so there is nothing to delete through Fachada.
        ' The window stays open if EliminarNota throws.
        If Me.Unanota.PIdNota <> 0 Then

            Try

                Me.Cursor = Cursors.WaitCursor
                Fachada.instancia.EliminarNota(Unanota)
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                ' The cursor is reset on both paths, so a failure does not leave the wait cursor
                ' on.
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Return
            End Try


        End If

        'Borra el objeto "Form" para (UI) que visualiza la nota
        Me.Close()

    End Sub

    Private Sub IUNota_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyClass.Move
        Try
          
            ' Each edge check rebuilds the position from the current mouse position minus the drag
            ' offset, shifted 10 pixels inward. For example, with a parent width of 800 and a form
            ' width of 200, X=600 triggers this check, giving X = mouseX - x - 10. Setting
            ' Location raises Move again, and the empty Catch swallows errors such as a missing
            ' Parent.
            If (Me.Location.X + Me.Width) >= Me.Parent.ClientRectangle.Width Then

                DejarMover = False
                nuevoPunto = Windows.Forms.Control.MousePosition
                nuevoPunto.X = nuevoPunto.X - (x + 10)
                nuevoPunto.Y = nuevoPunto.Y - y
                Me.Location = nuevoPunto
                Me.Refresh()


            End If
            If Me.Location.Y + Me.Height >= Me.Parent.ClientRectangle.Height Then

                DejarMover = False
                nuevoPunto = Windows.Forms.Control.MousePosition
                nuevoPunto.X = nuevoPunto.X - x
                nuevoPunto.Y = nuevoPunto.Y - (y + 10)
                Me.Location = nuevoPunto
                Me.Refresh()

            End If

            If Me.Location.X < 0 Then

                DejarMover = False
                nuevoPunto = Windows.Forms.Control.MousePosition
                ' Subtracting (x - 10) moves the window 10 pixels right of the drag point, away
                ' from the left edge.
                nuevoPunto.X = nuevoPunto.X - (x - 10)
                nuevoPunto.Y = nuevoPunto.Y - y
                Me.Location = nuevoPunto
                Me.Refresh()
            End If


            If Me.Location.Y < 0 Then

                DejarMover = False
                nuevoPunto = Windows.Forms.Control.MousePosition
                nuevoPunto.X = nuevoPunto.X - x
                nuevoPunto.Y = nuevoPunto.Y - (y - 10)
                Me.Location = nuevoPunto
                Me.Refresh()

            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Guarda los cambios en la nota
    ''' , o crea una nueva en la BD si es necesario
    ''' </summary>
    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click

        ' A note without an id is inserted. The window's values are copied first and are not
        ' restored if GuardarNota fails.
        If (Me.Unanota.PIdNota = 0) Then

            Me.Unanota.PCoordenadaX = Me.Location.X
            Me.Unanota.PCoordenadaY = Me.Location.Y
            Me.Unanota.PTexto = Me.txtNota.Text

            Try

                Me.Cursor = Cursors.WaitCursor
                Fachada.instancia.GuardarNota(Me.Unanota)
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try


        Else

            ' ModificarNota is called only when position or text differs from what Unanota already
            ' holds.
            If Not (Me.Unanota.PCoordenadaX = Me.Location.X And Me.Unanota.PCoordenadaY = Me.Location.Y And Me.Unanota.PTexto = Me.txtNota.Text) Then

                ' Snapshot of the values before the update, so a failed ModificarNota restores
                ' them.
                Dim puntoAnterior As New Point(Me.Unanota.PCoordenadaX, Me.Unanota.PCoordenadaY)
                Dim textoAnterior As String = Me.Unanota.PTexto
                Me.Unanota.PCoordenadaX = Me.Location.X
                Me.Unanota.PCoordenadaY = Me.Location.Y
                Me.Unanota.PTexto = Me.txtNota.Text

                Try

                    Me.Cursor = Cursors.WaitCursor
                    Fachada.instancia.ModificarNota(Me.Unanota)
                    Me.Cursor = Cursors.Default

                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    Me.Unanota.PCoordenadaX = puntoAnterior.X
                    Me.Unanota.PCoordenadaY = puntoAnterior.Y
                    Me.Unanota.PTexto = textoAnterior
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                End Try


            End If

        End If

    End Sub

   
End Class
