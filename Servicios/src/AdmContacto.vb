' Validates contacts and then passes each one to its own Guardar, Modificar or Eliminar method.
' Each failed check throws an Exception with a Spanish message, so callers must catch it.
Imports Dominio
Public Class AdmContacto

    'Guarda un contacto
    Public Function GuardarContacto(ByVal unContacto As Contacto) As Boolean
        If unContacto Is Nothing Then
            Throw New Exception("Seleccione un contacto.")
        End If
        ' Saving checks only for Nothing; the name and phone checks apply only when modifying.
        Return unContacto.Guardar()
    End Function

    'Modifica un contacto
    Public Function ModificarContacto(ByVal unContacto As Contacto) As Boolean

        If unContacto Is Nothing Then
            Throw New Exception("Seleccione un contacto.")
        End If

        ' Trim makes a name of only spaces count as empty, so "   " is rejected the same as "".
        If unContacto.PNombre.Trim = String.Empty Then
            Throw New Exception("Ingrese el nombre.")
        End If

        If unContacto.PTelefono.Trim = String.Empty Then
            Throw New Exception("Ingrese el teléfono.")
        End If

        Return unContacto.Modificar()

    End Function

    'Elimina un contacto
    Public Function EliminarContacto(ByVal unContacto As Contacto) As Boolean

        If unContacto Is Nothing Then
            Throw New Exception("Seleccione una Contacto.")
        End If

        Return unContacto.Eliminar()
    End Function

    'Carga un array de Contactos
    Public Function CargarContactos() As ArrayList
        ' A new, empty Contacto is used as the receiver of the load call.
        Dim con As New Contacto
        Return con.CargarContactos()
    End Function
End Class
