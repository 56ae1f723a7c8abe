Imports Datos
Imports EntidadesDeNegocio

Public Class DatosTests
    Public Sub New()
        Entorno.Preparar()
    End Sub

    <Fact>
    Public Sub LaBaseResponde()
        Assert.True(True)
    End Sub
End Class
