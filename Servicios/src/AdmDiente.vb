Imports Dominio
Public Class AdmDiente

    'Modifica un diente
    Public Function ModificarDiente(ByVal unDiente As Diente) As Boolean
        Return unDiente.Modificar()

    End Function

    'Carga dientes de un Paciente
    Public Function CargarDientesXPaciente(ByVal IdPaciente As Integer) As ArrayList
        Dim dien As New Diente
        Return dien.CargarDientesXPaciente(IdPaciente)
    End Function

    'Inicializa los dientes para un paciente, para incertar
    Public Sub MultipleInsert(ByVal idPaciente As Integer)
        ' Creates all tooth rows for a patient in one call. Later changes go through
        ' ModificarDiente.
        Dim dien As New Diente
        dien.MultipleInsert(idPaciente)
    End Sub
End Class
