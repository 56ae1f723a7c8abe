Imports System.Security.Cryptography
Imports System.Text

Public Class CifSha1

Function Cifrar(ByVal Cadena As String, ByVal Codificacion As String) As String
        Dim DatosSHA1 As SHA1CryptoServiceProvider
        Dim CadenaBytes As Byte()
        Dim Resultado As String
        Dim ValorHash As Byte()

        DatosSHA1 = New SHA1CryptoServiceProvider()
        ' The encoding is chosen by name, so one string hashes differently under UTF-8 and
        ' Latin-1; an unknown encoding name makes GetEncoding throw.
        CadenaBytes = Encoding.GetEncoding(Codificacion).GetBytes(Cadena)
        ValorHash = DatosSHA1.ComputeHash(CadenaBytes)

        Dim stb As New StringBuilder(ValorHash.Length)

        For i As Integer = 0 To ValorHash.Length - 1
            ' Each of the 20 SHA-1 bytes becomes two hex digits, so the result is 40 characters,
            ' which are then lowercased.
            stb.Append(ValorHash(i).ToString("X2"))
        Next

        Resultado = stb.ToString.ToLower()
        Return Resultado
    End Function
End Class
