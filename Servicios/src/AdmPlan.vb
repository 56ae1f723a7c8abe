''' <summary>
''' Forwards plan lookups, by id or for the full list, to a new Dominio.Plan instance and returns
''' its result.
''' </summary>
Public Class AdmPlan

    Public Function CargarPlansXId(ByVal id As Integer) As Dominio.Plan
        Dim plan1 As New Dominio.Plan
        Return plan1.CargarPlansXId(id)
    End Function

    Public Function CargarPlanes() As ArrayList
        Dim unPlan As New Dominio.Plan
        Return unPlan.CargarPlanes()
    End Function

End Class
