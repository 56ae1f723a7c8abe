''' <summary>
''' Serves user types from a fixed in-memory list of three, with ids 1, 2 and 3, and finds one by
''' name or id by scanning a freshly built list on each call, returning Nothing when none matches.
''' </summary>
Public Class AdmTipoUsuario

  Public Function CargarTipoUsuario() As ArrayList
    Dim tusuarios As New ArrayList
    tusuarios.Add(New Dominio.TipoUsuario(1, Dominio.TipoUsuario.ODONTOLOGO))
    tusuarios.Add(New Dominio.TipoUsuario(2, Dominio.TipoUsuario.ADMINISTRADOR))
    tusuarios.Add(New Dominio.TipoUsuario(3, Dominio.TipoUsuario.GESTOR))
    Return tusuarios
  End Function

  Public Function CargarTipoUsuarioXNombre(ByVal nombre As String) As Dominio.TipoUsuario
    For Each tipoUsuario As Dominio.TipoUsuario In CargarTipoUsuario()
      ' Plain = comparison, so the name must match PNombre exactly.
      If nombre = tipoUsuario.PNombre Then
        Return tipoUsuario
      End If
    Next

    Return Nothing

  End Function

  Public Function CargarTipoUsuarioXid(ByVal idTipoUsuario As Integer) As Dominio.TipoUsuario
    For Each tipoUsuario As Dominio.TipoUsuario In CargarTipoUsuario()
      If idTipoUsuario = tipoUsuario.PIdTipoUsuario Then
        Return tipoUsuario
      End If
    Next

    Return Nothing

  End Function

End Class
