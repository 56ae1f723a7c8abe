Imports System.Text
Imports System.Security.Cryptography


Public Class CifSha1

    Public Function Cifrar(ByVal Cadena As String, ByVal Codificacion As String) As String
        'obtengo el proveedor de cifrado
        Dim HashSha As SHA1CryptoServiceProvider = New System.Security.Cryptography.SHA1CryptoServiceProvider

        'Se necesitan datos Binarios
        Dim DatosDeEntrada() As Byte = System.Text.Encoding.GetEncoding(Codificacion).GetBytes(Cadena)

        'Hasing de cadena
        Dim DatosDeSalida() As Byte = HashSha.ComputeHash(DatosDeEntrada)

        'Strings de cadena normalmente en Hexa
        Dim HashStr As New StringBuilder(DatosDeSalida.Length)

        For i As Integer = 0 To DatosDeSalida.Length - 1
            HashStr.Append(DatosDeSalida(i).ToString("X2"))
        Next

        'retorno en minusculas (se agrega ".ToLower" para eso)
        Return HashStr.ToString().ToLower()

    End Function

End Class
