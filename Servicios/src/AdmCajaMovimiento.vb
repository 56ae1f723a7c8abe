Imports Dominio
''' <summary>
''' Thin entry point to cash box movements. Each query builds a fresh domain object only to reach
''' its loader.
''' </summary>
Public Class AdmCajaMovimiento

    Public Function CargarCajaMovimientosXCaja(ByVal unaCaja As Caja) As ArrayList
        Dim unaCajaMovimiento As New CajaMovimiento
        Return unaCajaMovimiento.CargarCajaMovimientosXCaja(unaCaja)
    End Function

    ''' <summary>
    ''' The month's movements of every dentist's box.
    ''' </summary>
    Public Function CargarCajaMovimientosXFecha(ByVal mes As Integer, ByVal anio As Integer) As ArrayList
        Dim unaCajaMovimiento As New CajaMovimiento
        Return unaCajaMovimiento.CargarCajaMovimientosXFecha(mes, anio)
    End Function

    Public Function CargarCajaMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList
        Dim unaCajaMovimiento As New CajaMovimiento
        Return unaCajaMovimiento.CargarCajaMovimientosXEspecialidad(idEspecialidad)
    End Function

    ''' <summary>
    ''' The box entry linked to a patient account entry, or Nothing.
    ''' </summary>
    Public Function BuscarCajaMovimientoXMovimiento(ByVal unMovimiento As Movimiento) As CajaMovimiento
        Dim unaCajaMovimiento As New CajaMovimiento
        Return unaCajaMovimiento.BuscarCajaMovimientoXMovimiento(unMovimiento)
    End Function

    ''' <summary>
    ''' The box entry linked to a laboratory account entry, or Nothing.
    ''' </summary>
    Public Function BuscarCajaMovimientoXMovimiento(ByVal unMovimiento As MovimientoLaboratorio) As CajaMovimiento
        Dim unaCajaMovimiento As New CajaMovimiento
        Return unaCajaMovimiento.BuscarCajaMovimientoXMovimiento(unMovimiento)
    End Function

End Class
