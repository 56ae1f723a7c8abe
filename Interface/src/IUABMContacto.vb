Imports Dominio
Imports Servicios

''' <summary>
''' Alta (contacto Nothing) o modificación de un contacto del directorio. Al guardar actualiza la
''' lista de contactos del directorio y su grilla, ya que IUDirectorio no recarga al cerrarse.
''' </summary>
Public Class IUABMContacto

    Private listaContactos As ArrayList
    Private unContacto As Contacto
    Private iu As IUDirectorio

    Public Sub New(ByVal listaContactos As ArrayList, ByVal unContacto As Contacto, ByVal iu As IUDirectorio)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.listaContactos = listaContactos
        Me.unContacto = unContacto
        Me.iu = iu

    End Sub

    'Carga en el combo las categorías ya usadas en el directorio, sin repetir
    Public Sub CargarCategorias()
        For Each cont As Contacto In listaContactos
            If cont.PCategoria IsNot Nothing AndAlso cont.PCategoria.Trim <> String.Empty AndAlso Not cboCategoria.Items.Contains(cont.PCategoria) Then
                cboCategoria.Items.Add(cont.PCategoria)
            End If
        Next
    End Sub

    'Muestra los datos del contacto a modificar
    Public Sub CargarDatosContacto()
        txtNombre.Text = unContacto.PNombre
        txtTelefono.Text = unContacto.PTelefono
        cboCategoria.Text = unContacto.PCategoria
        txtDireccion.Text = unContacto.PDireccion
        txtFax.Text = unContacto.PFax
        txtMail.Text = unContacto.PMail
        txtPaginaWeb.Text = unContacto.PPaginaWeb
    End Sub

    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim contactoNuevo As New Contacto
            contactoNuevo.PNombre = txtNombre.Text
            contactoNuevo.PTelefono = txtTelefono.Text
            contactoNuevo.PCategoria = cboCategoria.Text
            contactoNuevo.PDireccion = txtDireccion.Text
            contactoNuevo.PFax = txtFax.Text
            contactoNuevo.PMail = txtMail.Text
            contactoNuevo.PPaginaWeb = txtPaginaWeb.Text
            If unContacto Is Nothing Then
                Fachada.instancia.GuardarContacto(contactoNuevo)
                listaContactos.Add(contactoNuevo)
            Else
                ' El contacto de la lista se reemplaza solo si la modificación se guardó.
                contactoNuevo.PIdContacto = unContacto.PIdContacto
                Fachada.instancia.ModificarContacto(contactoNuevo)
                listaContactos(listaContactos.IndexOf(unContacto)) = contactoNuevo
            End If
            iu.CargarListaContactos()
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
