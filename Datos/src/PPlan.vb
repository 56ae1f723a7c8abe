Imports EntidadesDeNegocio

''' <summary>
''' Reads plan rows from the PLANES table into typed DSPlan datasets through the shared
''' PersistenteGlob.EjecutarSQL helper, either every row or the row whose IdPlan matches, merging
''' the helper's result into a fresh dataset under the table name PLAN.
''' </summary>
Public Class PPlan

    Public Sub Cargar(ByVal objeto As DataSet)
    End Sub

    Public Function Eliminar(ByVal objeto As DataSet) As Integer
    End Function

    Public Function Guardar(ByVal objeto As DataSet) As Integer
    End Function

    Public Function Modificar(ByVal objeto As DataSet) As Integer
    End Function

    Public Function CargarPlanXPaciente(ByVal IdPaciente As Integer) As DSPlan
    End Function

    Public Function CargarPlanes() As DSPlan
        Dim Dataset As New DSPlan
        Dataset.Merge(PersistenteGlob.EjecutarSQL("SELECT * FROM PLANES", Dataset, "PLAN"))
        Return Dataset
    End Function
    Public Function CargarPlansXId(ByVal id As Integer) As DSPlan
        Dim Dataset As New DSPlan
        Dataset.Merge(PersistenteGlob.EjecutarSQL("SELECT * FROM PLANES WHERE IdPlan=" & id, Dataset, "PLAN"))
        Return Dataset
    End Function
End Class
