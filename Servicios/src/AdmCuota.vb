Imports Dominio
Public Class AdmCuota
    'Guarda una Cuota
    Public Function GuardarCuota(ByVal unaCuota As Cuota) As Boolean
        ' A description is required and the value must be at least 1, so any value below 1, such
        ' as 0.50, is rejected. Modify applies the same rules.
        If unaCuota.PDescripcion = "" Then
            Throw New Exception("Debe ingresar una descripción")
        ElseIf unaCuota.PValor < 1 Then
            Throw New Exception("El valor de la cuota debe ser mayor a cero.")
        End If
        Return unaCuota.Guardar()
    End Function

    'Modifica una Cuota
    Public Function ModificarCuota(ByVal unaCuota As Cuota) As Boolean
        If unaCuota.PDescripcion = "" Then
            Throw New Exception("Debe ingresar una descripción")
        ElseIf unaCuota.PValor < 1 Then
            Throw New Exception("El valor de la cuota debe ser mayor a cero.")
        End If
        Return unaCuota.Modificar()
    End Function

    'Elimina una Cuota
    Public Function EliminarCuota(ByVal unaCuota As Cuota) As Boolean
        Return unaCuota.Eliminar()
    End Function



    'Carga Cuotas de un Paciente
    Public Function CargarCuotasXPaciente(ByVal IdPaciente As Integer) As ArrayList
        Dim unaCuota As New Cuota
        Return unaCuota.CargarCuotasXPaciente(IdPaciente)
    End Function

    'Guarda una cuota generada
    Public Function GuardarCuotaGenerada(ByVal unaCuota As Cuota, ByVal fecha As Date) As Boolean
        Return unaCuota.GuardarCuotaGenerada(unaCuota, fecha)
    End Function

    'Carga todas las cuotas activas (para generar)
    Public Function CargarCuotasParaGenerar(ByVal fecha As Date) As ArrayList
        Dim unaCuota As New Cuota
        Return unaCuota.CargarCuotasParaGenerar(fecha)
    End Function
    ''' <summary>
    ''' Records the instalment as generated for this month, then charges it to the patient's account
    ''' through the Fachada singleton.
    ''' </summary>
    Public Sub GenerarCuotaYMovEnCuenta(ByVal unaCuota As Cuota, ByVal unPaciente As Paciente)
        ' The date is day PDia of the current month and year. For example, PDia 5 gives the 5th of
        ' this month.
        Dim f As Fachada = Fachada.instancia
        'crea la fecha
        f.GuardarCuotaGenerada(unaCuota, New Date(Now.Year, Now.Month, unaCuota.PDia))

        'crear el movimiento
        Dim valor As Decimal = unaCuota.PValor.ToString("##,##0.00")
        ' The value is first rounded to two decimals by the format string. For example, 1234.567
        ' becomes 1234.57.
        Dim moneda As New Moneda
        moneda.PIdMoneda = 1
        Dim especialidad As New Especialidad
        especialidad.PIdEspecialidad = 1
        Dim iva As Integer = 0

        Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
        Dim Mov As New Movimiento(cuenta, moneda, unaCuota.PDescripcion, New Date(Now.Year, Now.Month, unaCuota.PDia), valor, 0, 0, especialidad, False, False)

        ' Nothing is passed as the dentist.
        Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, Mov, Nothing)
    End Sub
End Class
