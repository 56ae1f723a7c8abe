' Validates specialties and passes storage to the Especialidad object. Saving and modifying
' require a name that is not blank. Deletion first looks for account movements and then for
' cash-box movements that use the specialty's id. If either list is non-empty it throws the same
' message, so Eliminar runs only when both lists are empty.
Imports Dominio
Public Class AdmEspecialidad
    'Guarda una Especialidad
    Public Function GuardarEspecialidad(ByVal unaEspecialidad As Especialidad) As Boolean

        If unaEspecialidad Is Nothing Then
            Throw New Exception("Seleccione una especialidad.")
        End If

        ' A name of spaces only trims to empty and is rejected.
        If unaEspecialidad.PNombre.Trim = String.Empty Then
            Throw New Exception("Ingrese el nombre.")
        End If

        Return unaEspecialidad.Guardar()
    End Function

    'Modifica una Especialidad
    Public Function ModificarEspecialidad(ByVal unaEspecialidad As Especialidad) As Boolean
        If unaEspecialidad Is Nothing Then
            Throw New Exception("Seleccione una especialidad.")
        End If

        If unaEspecialidad.PNombre.Trim = String.Empty Then
            Throw New Exception("Ingrese el nombre.")
        End If

        Return unaEspecialidad.Modificar()
    End Function

    'Elimina una Especialidad
    Public Function EliminarEspecialidad(ByVal unaEspecialidad As Especialidad) As Boolean

        If unaEspecialidad Is Nothing Then
            Throw New Exception("Seleccione una especialidad.")
        End If

        Dim amov As New AdmMovimiento
        Dim cantMov As ArrayList = amov.CargarMovimientosXEspecialidad(unaEspecialidad.PIdEspecialidad)

        If cantMov.Count > 0 Then
            Throw New Exception("No se puede eliminar, hay información relacionada a la especialidad.")
        End If

        ' This is reached only when no account movement uses the specialty. The cash-box check is
        ' the second guard, so a specialty with 0 movements but 2 cash-box entries is still
        ' refused.
        Dim amcaju As New AdmCajaMovimiento
        Dim cantCaM As ArrayList = amcaju.CargarCajaMovimientosXEspecialidad(unaEspecialidad.PIdEspecialidad)

        If cantCaM.Count > 0 Then
            Throw New Exception("No se puede eliminar, hay información relacionada a la especialidad.")
        End If

        Return unaEspecialidad.Eliminar()
    End Function

    'Carga un array de especialidades
    Public Function CargarEspecialidades() As ArrayList
        Dim esp As New Especialidad
        Return esp.CargarEspecialidades()
    End Function

End Class
