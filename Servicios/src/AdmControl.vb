Imports Dominio
''' <summary>
''' Pass-through for check-ups with no input checks, so a Nothing argument fails on the member call.
''' </summary>
Public Class AdmControl

    'Guarda un control
    Public Function GuardarControl(ByVal unControl As Control) As Boolean
        Return unControl.Guardar()
    End Function

    'Modifica un control
    Public Function ModificarControl(ByVal unControl As Control) As Boolean
        Return unControl.Modificar()

    End Function

    'Elimina un control
    Public Function EliminarControl(ByVal unControl As Control) As Boolean
        Return unControl.Eliminar()
    End Function

    'Carga Controles de un Paciente
    Public Function CargarControlsXPaciente(ByVal IdPaciente As Integer) As ArrayList
        Dim con As New Control
        Return con.CargarControlesXPaciente(IdPaciente)
    End Function

    'Carga Controles que estan entre dos fechas
    Public Function CargarControlesEntreFechas(ByVal fechaDesde As DateTime, ByVal fechaHasta As DateTime) As ArrayList
        ' Both date bounds go unchanged to the domain query.
        Dim con As New Control
        Return con.CargarControlesEntreFechas(fechaDesde, fechaHasta)
    End Function

End Class
