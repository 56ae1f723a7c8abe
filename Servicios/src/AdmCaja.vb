Imports Dominio
''' <summary>
''' Cash box service. With verificacion True (calls from the cash box screen) a closed box refuses
''' changes, and the patient account entry linked to the box entry is kept in step. The account
''' managers pass False, having done their own checks, so the two never call each other back.
''' </summary>
Public Class AdmCaja

    Public Function GuardarCaja(ByVal unaCaja As Caja) As Boolean
        Return unaCaja.Guardar()
    End Function

    'Agrega un movimiento a la caja
    Public Function AgregarMovimientoACaja(ByVal unaCaja As Caja, ByVal unaCajaMovimiento As CajaMovimiento) As Boolean
        If unaCaja Is Nothing Then
            Throw New Exception("Seleccione una caja.")
        End If
        If unaCaja.PEstado = Caja.CERRADA Then
            Throw New Exception("No se puede agregar el movimiento,la caja se encuentra cerrada.")
        End If
        Return unaCaja.AgregarMovimiento(unaCajaMovimiento)
    End Function

    'Elimina un movimiento de la caja
    Public Function EliminarMovimientoACaja(ByVal unaCaja As Caja, ByVal unaCajaMovimiento As CajaMovimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        If verificacion Then
            If unaCaja.PEstado = Caja.CERRADA Then
                Throw New Exception("No se puede eliminar el movimiento,la caja se encuentra cerrada.")
            End If
            'Si el movimiento vino de la cuenta corriente de un paciente, se elimina también de la cuenta
            Dim amov As New AdmMovimiento
            Dim unMovimiento As Movimiento = amov.BuscarMovimientoXCajaMovimiento(unaCajaMovimiento)
            If unMovimiento IsNot Nothing Then
                Dim acc As New AdmCuentaCorriente
                acc.EliminarMovimientoACuentaCorriente(unMovimiento.PUnaCuenta, unMovimiento, unOdontologo, False)
            End If
        End If
        Return unaCaja.EliminarMovimiento(unaCajaMovimiento)
    End Function

    'Modifica un movimiento de la caja
    Public Function ModificarMovimientoACaja(ByVal unaCaja As Caja, ByVal unaCajaMovimiento As CajaMovimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        If verificacion Then
            If unaCaja.PEstado = Caja.CERRADA Then
                Throw New Exception("No se puede modificar el movimiento,la caja se encuentra cerrada.")
            End If
            'Si el movimiento vino de la cuenta corriente de un paciente, el crédito de la cuenta toma los nuevos valores
            Dim amov As New AdmMovimiento
            Dim unMovimiento As Movimiento = amov.BuscarMovimientoXCajaMovimiento(unaCajaMovimiento)
            If unMovimiento IsNot Nothing Then
                unMovimiento.PHaber = unaCajaMovimiento.PMonto
                unMovimiento.PFecha = unaCajaMovimiento.PFecha
                unMovimiento.PUnaMoneda = unaCajaMovimiento.PUnaMoneda
                unMovimiento.PUnaEspecialidad = unaCajaMovimiento.PUnaEspecialidad
                Dim acc As New AdmCuentaCorriente
                acc.ModificarMovimientoACuentaCorriente(unMovimiento.PUnaCuenta, unMovimiento, unOdontologo, False)
            End If
        End If
        Return unaCaja.ModificarMovimiento(unaCajaMovimiento)
    End Function

    ''' <summary>
    ''' Nothing when the dentist has no box for that month.
    ''' </summary>
    Public Function CargarCajaXMesAño(ByVal mes As Integer, ByVal año As Integer, ByVal unOdontologo As Odontologo) As Caja
        Dim unaCaja As New Caja
        Return unaCaja.CargarCajaXMesAño(mes, año, unOdontologo)
    End Function

    Public Function CargarCajaXOdontologo(ByVal unOdontologo As Odontologo) As ArrayList
        Dim unaCaja As New Caja
        Return unaCaja.CargarCajaXOdontologo(unOdontologo)
    End Function

    Public Function GetTotalCaja(ByVal unaCaja As Caja, ByVal unaMoneda As Moneda) As Decimal
        Return unaCaja.GetTotal(unaMoneda)
    End Function

    Public Function GetTotalCajaXEspecialidad(ByVal unaCaja As Caja, ByVal unaMoneda As Moneda, ByVal unaEspeciaidad As Especialidad, ByVal Dia As Integer) As Decimal
        Return unaCaja.GetTotalXEspecialidad(unaMoneda, unaEspeciaidad, Dia)
    End Function

    Public Function CambiarEstadoCaja(ByVal unaCaja As Caja, ByVal estado As String) As Boolean
        Return unaCaja.CambiarEstadoCaja(estado)
    End Function

    Public Function CargarCajaMovimientoXIdEnCaja(ByVal unaCaja As Caja, ByVal idCajaMovimiento As Integer) As CajaMovimiento
        Return unaCaja.CargarCajaMovimientoXIdEnCaja(idCajaMovimiento)
    End Function

    Public Function CargarInformeCaja(ByVal unaCaja As Caja, ByVal Dia As Integer) As DataSet
        Return unaCaja.CargarInformeCaja(unaCaja.PIdCaja, Dia)
    End Function

    ''' <summary>
    ''' Every dentist's box for the month; unaCaja only serves to reach the loader.
    ''' </summary>
    Public Function CargarInformeTodasCajas(ByVal unaCaja As Caja, ByVal mes As Integer, ByVal anio As Integer, ByVal Dia As Integer) As DataSet
        Return unaCaja.CargarInformeTodasCajas(mes, anio, Dia)
    End Function

    Public Function CargarUltimaCajaAbierta(ByVal unOdontologo As Odontologo) As Caja
        Dim unaCaja As New Caja
        Return unaCaja.CargarUltimaCajaAbierta(unOdontologo)
    End Function

    Public Function CargarCajaXId(ByVal idCaja As Integer) As Caja
        Dim unaCaja As New Caja
        Return unaCaja.CargarCajaXId(idCaja)
    End Function

End Class
