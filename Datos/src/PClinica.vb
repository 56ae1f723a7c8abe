''' <summary>
''' Loads the clinic list. CargarClinicas runs one SELECT over CLINICAS, sorted by Nombre, and
''' passes a new typed DSClinica and the table name to the inherited EjecutarSQL. It then merges the
''' result into that same dataset and returns it.
''' </summary>
Public Class PClinica
    Inherits Persistente

#Region "Métodos de instancia"
    Public Overrides Sub Cargar(ByVal objeto As DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer

    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer

    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

    End Function

#End Region

#Region "Métodos Públicos"
    Public Function CargarClinicas() As EntidadesDeNegocio.DSClinica
        Dim Clinica As New EntidadesDeNegocio.DSClinica
        Clinica.Merge(Persistente.EjecutarSQL("SELECT * FROM CLINICAS ORDER BY Nombre", Clinica, "CLINICAS"))
        Return Clinica
    End Function
#End Region

End Class
