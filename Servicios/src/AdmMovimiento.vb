''' <summary>
''' Read-only lookups of account movements, by current account, patient clinical history, specialty
''' or cash-box movement. Each method builds a blank Dominio.Movimiento just to call the matching
''' query and returns its result unchanged, with no argument checks.
''' </summary>
Public Class AdmMovimiento
    Function CargarMovimientosXCuentaCorriente(ByVal unaCuenta As Dominio.CuentaCorriente) As ArrayList
        Dim dmovimiento As Dominio.Movimiento = New Dominio.Movimiento()
        Return dmovimiento.CargarMovimientosXCuentaCorriente(unaCuenta)
    End Function

    Function CargarHistoriaClinicaXPaciente(ByVal idPaciente As Integer) As ArrayList
        Dim dmovimiento As Dominio.Movimiento = New Dominio.Movimiento()
        Return dmovimiento.CargarHistoriaClinicaXPaciente(idPaciente)
    End Function
    Function CargarMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList
        Dim dmovimiento As Dominio.Movimiento = New Dominio.Movimiento()
        Return dmovimiento.CargarMovimientosXEspecialidad(idEspecialidad)
    End Function

    ''' <summary>
    ''' Returns a single Movimiento rather than a list.
    ''' </summary>
    Function BuscarMovimientoXCajaMovimiento(ByVal unaCajaMovimiento As Dominio.CajaMovimiento) As Dominio.Movimiento
        Dim dmovimiento As Dominio.Movimiento = New Dominio.Movimiento()
        Return dmovimiento.BuscarMovimientoXCajaMovimiento(unaCajaMovimiento)
    End Function

End Class
