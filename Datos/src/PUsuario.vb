Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient

''' <summary>
''' Manages user accounts in the USUARIOS table on top of Persistente. Insert, update and delete
''' read the first Usuarios row of a DSUsuario and send SQL built from escaped text and numeric ids,
''' rewrapping any failure with a Spanish message. The lookup methods fill a fresh DSUsuario with
''' every user, users of one type, one id, one name, or a matching name and password pair.
''' </summary>
Public Class PUsuario : Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsUsuario As DSUsuario = objeto
            Dim Usuariorow As DSUsuario.UsuariosRow
            ' Deletes by the IdUsuario of the first row. An empty Usuarios table throws at Rows(0)
            ' and is reported through the wrapped exception.
            Usuariorow = dsUsuario.Usuarios.Rows(0)

            Return EjecutarNonQuery("DELETE FROM USUARIOS WHERE IdUsuario = " & Usuariorow.IdUsuario)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar el usuario. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsUsuario As DSUsuario = objeto
            Dim Usuariorow As DSUsuario.UsuariosRow
            ' The explicit CType throws if the first row is not a UsuariosRow, and the Catch below
            ' rewraps that error like any other.
            Usuariorow = CType(dsUsuario.Usuarios.Rows(0), DSUsuario.UsuariosRow)

            Dim sql As String = "INSERT INTO USUARIOS (NombreUsuario,Password, IdClinica, IdTipoUsuario)VALUES ('" & _
            MySqlHelper.EscapeString(Usuariorow.NombreUsuario) & "','" & _
            MySqlHelper.EscapeString(Usuariorow.Password) & "'," & _
            Usuariorow.IdClinica & "," & _
            Usuariorow.IdTipoUsuario & ")"

            ' Returns the new user's id rather than a count of affected rows.
            Return EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el usuario. " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Replaces the name, password, clinic and user type of the account matching IdUsuario, so the
    ''' row must carry every field, not just the changed ones.
    ''' </summary>
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsUsuario As DSUsuario = objeto
            Dim Usuariorow As DSUsuario.UsuariosRow
            Usuariorow = CType(dsUsuario.Usuarios.Rows(0), DSUsuario.UsuariosRow)


            'DEBe COINCIDIR CON EL NOMBRE DEL WHERE 
            Dim sql As String = "UPDATE USUARIOS SET NombreUsuario='" & MySqlHelper.EscapeString(Usuariorow.NombreUsuario) & "', " & _
            "Password='" & MySqlHelper.EscapeString(Usuariorow.Password) & "', " & _
            "IdClinica=" & Usuariorow.IdClinica & ", " & _
            "IdTipoUsuario=" & Usuariorow.IdTipoUsuario & " " & _
            "WHERE IdUsuario = " & Usuariorow.IdUsuario

            Return EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Usuario. " & ex.Message)
        End Try

    End Function

    Public Function CargarUsuarios() As DSUsuario
        Dim Dataset As New DSUsuario
        Dataset.Merge(EjecutarSQL("SELECT * FROM USUARIOS ORDER BY NombreUsuario", Dataset, "USUARIOS"))
        Return Dataset
    End Function
    Public Function CargarUsuarioXTipo(ByVal tipo As Integer) As DSUsuario
        Dim Dataset As New DSUsuario
        ' Results are sorted by NombreUsuario, the same as in CargarUsuarios.
        Dataset.Merge(EjecutarSQL("SELECT * FROM USUARIOS WHERE IdTipoUsuario=" & tipo & " ORDER BY NombreUsuario", Dataset, "USUARIOS"))
        Return Dataset
    End Function
    Public Function CargarUsuarioXId(ByVal idUsuario As Integer) As DSUsuario
        Dim Dataset As New DSUsuario
        Dataset.Merge(EjecutarSQL("SELECT * FROM USUARIOS WHERE idUsuario =" & idUsuario, Dataset, "USUARIOS"))
        Return Dataset
    End Function
    Public Function CargarUsuarioXNombreUsuario(ByVal nombreUsuario As String) As DSUsuario
        Dim Dataset As New DSUsuario
        ' Uppercases both the stored name and the argument, so the match ignores letter case; for
        ' example, "admin" finds "Admin". A Nothing argument throws at ToUpper before any query
        ' runs.
        Dataset.Merge(EjecutarSQL("SELECT * FROM USUARIOS WHERE UPPER(NombreUsuario) ='" & MySqlHelper.EscapeString(nombreUsuario.ToUpper) & "'", Dataset, "USUARIOS"))
        Return Dataset
    End Function
    ''' <summary>
    ''' Looks up the account whose name and password both match. If(..., "") turns Nothing into an
    ''' empty string before escaping, so a null argument still runs a query instead of failing. A
    ''' match leaves a row in the returned Usuarios table; no match leaves it empty.
    ''' </summary>
    Public Function Login(ByVal nombreUsuario As String, ByVal password As String) As DSUsuario
        Dim Dataset As New DSUsuario

        Dataset.Merge(EjecutarSQL("SELECT * FROM USUARIOS WHERE NombreUsuario ='" & _
                MySqlHelper.EscapeString(If(nombreUsuario, "")) & "' AND Password='" & MySqlHelper.EscapeString(If(password, "")) & "'", Dataset, "USUARIOS"))

        Return Dataset
    End Function

End Class
