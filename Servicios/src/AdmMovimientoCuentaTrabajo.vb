''' <summary>
''' Requires both the account movement and the Trabajo to be set before the
''' Dominio.MovimientoCuentaTrabajo saves itself, and returns the result of Guardar as is.
''' </summary>
Public Class AdmMovimientoCuentaTrabajo
    Function GuardarMovimientoCuentaTrabajo(ByVal unMovimientoCuentaTrabajo As Dominio.MovimientoCuentaTrabajo) As Boolean
        If (unMovimientoCuentaTrabajo.PUnMovimientoCuenta Is Nothing) Then
            Throw New Exception("Falta el movimiento de la Cuenta.")
        End If
        If (unMovimientoCuentaTrabajo.PUnTrabajo Is Nothing) Then
            Throw New Exception("Falta el movimiento de la Trabajo.")
        End If
        Return unMovimientoCuentaTrabajo.Guardar()
    End Function
   
End Class
