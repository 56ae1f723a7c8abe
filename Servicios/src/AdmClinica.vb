''' <summary>
''' Thin pass-through; a new Clinica is built only to reach its loader.
''' </summary>
Public Class AdmClinica

    Public Function CargarClinicas() As ArrayList
        Dim unaClinica As New Dominio.Clinica
        Return unaClinica.CargarClinicas()
    End Function

End Class
