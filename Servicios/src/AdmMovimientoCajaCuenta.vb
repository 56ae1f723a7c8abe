''' <summary>
''' Requires both the cash-box movement and the account movement to be set before the
''' Dominio.MovimientoCajaCuenta saves itself, and returns the save result.
''' </summary>
Public Class AdmMovimientoCajaCuenta

    Function GuardarMovimientoCajaCuenta(ByVal unMovimientoCajaCuenta As Dominio.MovimientoCajaCuenta) As Boolean
        If (unMovimientoCajaCuenta.PUnaCajaMovimiento Is Nothing) Then
            Throw New Exception("Falta el movimiento de la caja.")
        End If
        If (unMovimientoCajaCuenta.PUnMovimiento Is Nothing) Then
            Throw New Exception("Falta el movimiento de la cuenta.")
        End If
        Return unMovimientoCajaCuenta.Guardar()
    End Function

End Class
