''' <summary>
''' Loads rows of the PLANES table into a typed DSPLan dataset under the table name "PLAN", either
''' all rows or only those matching one IdPlan.
''' </summary>
Public Class PPlan
    Public Function CargarPlanes() As DSPLan
        Dim ds = New DSPLan()
        ds.Merge(PersistenteGlob.EjecutarSQL("SELECT * FROM PLANES", ds, "PLAN"))
        Return ds
    End Function

    Public Function CargarPlansXId(ByVal id As Integer) As DSPLan
        Dim ds = New DSPLan()
        ds.Merge(PersistenteGlob.EjecutarSQL("SELECT * FROM PLANES WHERE IdPlan=" & id, ds, "PLAN"))
        Return ds
    End Function
End Class
