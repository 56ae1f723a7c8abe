''' <summary>
''' Passes notes straight to Dominio.Nota for save, modify and delete with no validation here. List
''' queries run through a blank Nota, returning either all notes or the notes for one user id.
''' </summary>
Public Class AdmNota
    Public Function GuardarNota(ByVal unaNota As Dominio.Nota) As Boolean
        Return unaNota.Guardar()
    End Function

    Public Function ModificarNota(ByVal unaNota As Dominio.Nota) As Boolean
        Return unaNota.Modificar()
    End Function

    Public Function EliminarNota(ByVal unaNota As Dominio.Nota) As Boolean
        Return unaNota.Eliminar()
    End Function

    Public Function CargarNotas() As ArrayList
        Dim dNota As Dominio.Nota = New Dominio.Nota()
        Return dNota.CargarNotas()
    End Function

    Public Function CargarNotaXIdUsuario(ByVal IdUsuario As Integer) As ArrayList
        Dim dNota As Dominio.Nota = New Dominio.Nota()
        Return dNota.CargarNotaXIdUsuario(IdUsuario)
    End Function

End Class
