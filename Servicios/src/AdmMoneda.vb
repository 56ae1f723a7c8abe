''' <summary>
''' Validates currency records before each Dominio.Moneda persists itself. Save and modify require a
''' non-blank symbol, delete only requires an instance, and listing runs through a blank Moneda used
''' just for the query. Each result comes straight from the entity's own method.
''' </summary>
Public Class AdmMoneda

    Public Function GuardarMoneda(ByVal unMoneda As Dominio.Moneda) As Boolean
        If (unMoneda Is Nothing) Then
            Throw New Exception("Seleccione un Moneda.")
        End If
        If (unMoneda.PSimbolo.Trim() = String.Empty) Then
            Throw New Exception("Ingrese Simbólo.")
        End If

        Return unMoneda.Guardar()
    End Function

    Public Function ModificarMoneda(ByVal unMoneda As Dominio.Moneda) As Boolean
        If (unMoneda Is Nothing) Then
            Throw New Exception("Seleccione un Moneda.")
        End If
        If (unMoneda.PSimbolo.Trim() = String.Empty) Then
            Throw New Exception("Ingrese Simbólo.")
        End If

        Return unMoneda.Modificar()
    End Function

    Public Function EliminarMoneda(ByVal unMoneda As Dominio.Moneda) As Boolean
        If (unMoneda Is Nothing) Then
            Throw New Exception("Seleccione un Moneda.")
        End If
        Return unMoneda.Eliminar()
    End Function

    Public Function CargarMonedas() As ArrayList
        Dim dmoneda As Dominio.Moneda = New Dominio.Moneda()
        Return dmoneda.CargarMonedas()
    End Function

End Class
