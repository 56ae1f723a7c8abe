Imports Dominio

Public Class IUDirectorio

    ''' <summary>
    ''' The in-memory contact list behind the grid. It is handed by reference to each IUABMContacto
    ''' dialog, and CargarContactos replaces it outright.
    ''' </summary>
    Public listaContactos As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the list with what the facade returns. On failure the message is shown and the
    ''' previous list stays. The grid is not refreshed here, so CargarListaContactos must follow.
    ''' </summary>
    Public Sub CargarContactos()
        Try
            listaContactos = Servicios.Fachada.instancia.CargarContactos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub CargarListaContactos()
        ' The grid is rebuilt from the whole list. The contact id goes in the first column, which
        ' the modify and delete handlers read back through Cells(0).
        dgvDirectorio.Rows.Clear()
        Dim cont As Contacto
        For Each cont In listaContactos
            dgvDirectorio.Rows.Add(cont.PIdContacto, cont.PNombre, cont.PTelefono, cont.PCategoria, cont.PDireccion, cont.PFax, cont.PMail, cont.PPaginaWeb)
        Next
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' Nothing stands in for the contact, unlike the modify path, which passes the selected
        ' one.
        Dim IUCont As New IUABMContacto(listaContactos, Nothing, Me)
        IUCont.Text = "Nuevo contacto"
        IUCont.CargarCategorias()
        IUCont.ShowDialog()
    End Sub

    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        If dgvDirectorio.SelectedCells.Count > 0 Then
            Dim contacto As New Contacto
            ' The probe carries only the id from the selected row. IndexOf then finds the full
            ' entry through Contacto's Equals.
            contacto.PIdContacto = CInt(dgvDirectorio.SelectedCells(0).OwningRow.Cells(0).Value)
            Dim i As Integer = listaContactos.IndexOf(contacto)
            contacto = listaContactos.Item(i)
            Dim IUCont As New IUABMContacto(listaContactos, contacto, Me)
            IUCont.Text = "Modificar contacto"
            IUCont.CargarDatosContacto()
            IUCont.CargarCategorias()
            IUCont.ShowDialog()
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            If dgvDirectorio.SelectedCells.Count > 0 Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim contacto As New Contacto
                    contacto.PIdContacto = CInt(dgvDirectorio.SelectedCells(0).OwningRow.Cells(0).Value)
                    ' The contact is deleted through the facade before it leaves the local list.
                    ' If that call throws, the list and grid stay untouched.
                    Servicios.Fachada.instancia.EliminarContacto(contacto)
                    ' Remove also matches through Equals, using the id-only probe.
                    listaContactos.Remove(contacto)
                    Me.CargarListaContactos()
                    Me.Cursor = Cursors.Default
                    MsgBox("El contacto se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            ' The exception skips the normal cursor reset, so it is restored here.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub txtFiltroNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltroNombre.TextChanged
        dgvDirectorio.Rows.Clear()
        Dim cont As Contacto
        For Each cont In listaContactos
            ' Matching ignores case by upper-casing both sides. Empty filter text matches every
            ' contact. Each filter rebuilds from the full list and ignores the other filter's
            ' text.
            If cont.PNombre.ToString.ToUpper.Contains(txtFiltroNombre.Text.ToUpper) Then
                dgvDirectorio.Rows.Add(cont.PIdContacto, cont.PNombre, cont.PTelefono, cont.PCategoria, cont.PDireccion, cont.PFax, cont.PMail, cont.PPaginaWeb)
            End If
        Next
    End Sub

    Private Sub txtFiltroCategoria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltroCategoria.TextChanged
        dgvDirectorio.Rows.Clear()
        Dim cont As Contacto
        For Each cont In listaContactos
            ' Same matching as the name filter, applied to the category.
            If cont.PCategoria.ToString.ToUpper.Contains(txtFiltroCategoria.Text.ToUpper) Then
                dgvDirectorio.Rows.Add(cont.PIdContacto, cont.PNombre, cont.PTelefono, cont.PCategoria, cont.PDireccion, cont.PFax, cont.PMail, cont.PPaginaWeb)
            End If
        Next
    End Sub
End Class
