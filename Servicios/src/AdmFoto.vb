Imports System.Drawing
Imports Dominio
Public Class AdmFoto
    'Guarda una Foto
    Public Function GuardarFoto(ByVal unaFoto As Foto) As Boolean
        Return unaFoto.Guardar()
    End Function

    'Modifica una Foto
    Public Function ModificarFoto(ByVal unaFoto As Foto) As Boolean
        Return unaFoto.Modificar()
    End Function

    'Elimina una Foto
    Public Function EliminarFoto(ByVal unaFoto As Foto) As Boolean
        Return unaFoto.Eliminar()
    End Function

    'Carga todas las Fotos
    Public Function CargarFotos() As ArrayList
        Dim unaFoto As New Foto
        Return unaFoto.CargarFotos()
    End Function

    'Carga todas las fotos de un paciente
    Public Function CargarFotoXIdPaciente(ByVal IdPaciente As Integer) As ArrayList
        Dim unaFoto As New Foto
        Return unaFoto.CargarFotoXIdPaciente(IdPaciente)
    End Function

    'Funcion que codifica el bitmap en un codigo de texto
    Public Function Condificar(ByVal foto As Bitmap) As String
        ' The image is encoded as JPEG, so a round trip through Decodificar loses quality.
        Dim mstream As New System.IO.MemoryStream
        foto.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
        Dim result As String = Convert.ToBase64String(mstream.ToArray)
        mstream.Close()
        Return result

    End Function

    'Funcion que decodifica el codigo de texto y lo pasa a un bitmap
    Public Function Decodificar(ByVal foto As String) As Bitmap
        Dim newImage() As Byte
        Dim mstream As New System.IO.MemoryStream
        ' Base64 text that passed through URL-style encoding can have '+' turned into spaces. This
        ' puts them back before decoding.
        foto = foto.Replace(" ", "+")

        newImage = Convert.FromBase64String(foto)
        Dim tamano As Integer = foto.Length
        newImage = Convert.FromBase64String(foto)
        ' The stream is left open because a Bitmap from Image.FromStream needs its stream for as
        ' long as the image is used.
        mstream = New System.IO.MemoryStream(newImage)
        Dim imagen As Bitmap = CType(Image.FromStream(mstream), Bitmap)
        Return imagen

    End Function

End Class
