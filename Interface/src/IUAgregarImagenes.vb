Imports Dominio
Imports Servicios
Imports System.IO

''' <summary>
''' Elige imágenes para el paciente, cada una con su nombre y descripción, y las deja en
''' FotosParaGuardar de IUGestionPaciente, que las guarda con GuardarFotos al cerrarse este
''' formulario.
''' </summary>
Public Class IUAgregarImagenes

    Private unPaciente As Paciente
    Private iu As IUGestionPaciente
    'Imagen elegida con Examinar y todavía no agregada
    Private imagenSeleccionada As Bitmap

    Public Sub New(ByVal unPaciente As Paciente, ByVal iu As IUGestionPaciente)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.unPaciente = unPaciente
        Me.iu = iu

    End Sub

    Private Sub btnExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminar.Click
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            CargarImagen(OpenFileDialog1.FileName)
        End If
    End Sub

    Sub CargarImagen(ByVal uriFoto As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            Using fileReader As New FileStream(uriFoto, System.IO.FileMode.Open)
                Dim imgfoto As Image = Image.FromStream(fileReader)
                ' Igual que la foto del paciente: la copia de 512x384 se toma antes de cerrar el
                ' archivo.
                imagenSeleccionada = New Bitmap(imgfoto, 512, 384)
            End Using
            PictureBox1.Image = imagenSeleccionada
            txtNombre.Text = Path.GetFileNameWithoutExtension(uriFoto)
            txtDescripcion.Text = ""
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        If imagenSeleccionada Is Nothing Then
            MsgBox("Seleccione una imagen.", MsgBoxStyle.Exclamation)
        Else
            AgregarImagen()
        End If
    End Sub

    Private Sub AgregarImagen()
        Dim unaFoto As New Foto(txtNombre.Text, txtDescripcion.Text, Fachada.instancia.CondificarFoto(imagenSeleccionada), unPaciente)
        iu.FotosParaGuardar.Add(unaFoto)
        lstImagenes.Items.Add(unaFoto)
        imagenSeleccionada = Nothing
        PictureBox1.Image = Nothing
        txtNombre.Text = ""
        txtDescripcion.Text = ""
    End Sub

    Private Sub btnListo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListo.Click
        ' Una imagen elegida y no agregada también se guarda.
        If Not imagenSeleccionada Is Nothing Then
            AgregarImagen()
        End If
        Me.Close()
    End Sub

End Class
