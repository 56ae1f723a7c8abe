''' <summary>
''' Read-only laboratory movement queries, by laboratory current account, specialty or Trabajo. Each
''' method builds a blank Dominio.MovimientoLaboratorio just to call its query and returns the list
''' unchanged, with no argument checks; CargarMovimientosXEspecialidadLab maps onto the entity's
''' CargarMovimientosXEspecialidad.
''' </summary>
Public Class AdmMovimientoLaboratorio
    Function CargarMovimientosXCuentaCorrienteLaboratorio(ByVal unaCuenta As Dominio.CuentaCorrienteLaboratorio) As ArrayList
        Dim dmovimiento As Dominio.MovimientoLaboratorio = New Dominio.MovimientoLaboratorio()
        Return dmovimiento.CargarMovimientosXCuentaCorrienteLaboratorio(unaCuenta)
    End Function
    Function CargarMovimientosXEspecialidadLab(ByVal idEspecialidad As Integer) As ArrayList
        Dim dmovimiento As Dominio.MovimientoLaboratorio = New Dominio.MovimientoLaboratorio()
        Return dmovimiento.CargarMovimientosXEspecialidad(idEspecialidad)
    End Function
    Function BuscarMovimientoXTrabajo(ByVal unTrabajo As Dominio.Trabajo) As ArrayList
        Dim dmovimiento As Dominio.MovimientoLaboratorio = New Dominio.MovimientoLaboratorio()
        Return dmovimiento.BuscarMovimientoXTrabajo(unTrabajo)
    End Function
End Class
