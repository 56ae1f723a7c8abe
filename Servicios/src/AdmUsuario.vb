''' <summary>
''' Validates and stores users and checks credentials, delegating all storage and the credential
''' lookup to Dominio.Usuario. Saving and editing require a user name, password, clinic and type,
''' and both enforce unique user names. Login turns blank input or a failed match into an exception,
''' while LoginConfig passes the result of the same lookup straight back.
''' </summary>
Public Class AdmUsuario

    Public Function GuardarUsuario(ByVal unUsuario As Dominio.Usuario) As Boolean

        If unUsuario Is Nothing Then Throw New Exception("Seleccione un usuario.")
        If unUsuario.PNombreUsuario.Trim = String.Empty Then Throw New Exception("Ingrese el nombre de usuario.")
        If unUsuario.PPassword.Trim = String.Empty Then Throw New Exception("Ingrese el password.")
        If unUsuario.PUnaClinica Is Nothing Then Throw New Exception("Seleccione la clinica del usuario.")
        If unUsuario.PTipoUsuario Is Nothing Then Throw New Exception("Seleccione el tipo de usuario.")

        ' User names must be unique: any stored user with this name blocks the save. The lookup
        ' uses PNombreUsuario as given, untrimmed.
        Dim usuarioExistente As Dominio.Usuario = Me.CargarUsuarioXNombreUsuario(unUsuario.PNombreUsuario)
        If usuarioExistente IsNot Nothing Then Throw New Exception("Ya existe el usuario " + unUsuario.PNombreUsuario + ".")

        unUsuario.Guardar()

        Return True

    End Function

    Public Function ModificarUsuario(ByVal unUsuario As Dominio.Usuario) As Boolean

        If unUsuario Is Nothing Then Throw New Exception("Seleccione un usuario.")
        If unUsuario.PNombreUsuario.Trim = String.Empty Then Throw New Exception("Ingrese el nombre de usuario.")
        If unUsuario.PPassword.Trim = String.Empty Then Throw New Exception("Ingrese el password.")
        If unUsuario.PUnaClinica Is Nothing Then Throw New Exception("Seleccione la clinica del usuario.")
        If unUsuario.PTipoUsuario Is Nothing Then Throw New Exception("Seleccione el tipo de usuario.")

        Dim usuarioExistente As Dominio.Usuario = Me.CargarUsuarioXNombreUsuario(unUsuario.PNombreUsuario)
        ' A match with the same PIdUsuario is the user being edited, so keeping one's own name is
        ' allowed.
        If usuarioExistente IsNot Nothing Then
            If unUsuario.PIdUsuario <> usuarioExistente.PIdUsuario Then Throw New Exception("Ya existe el usuario " + unUsuario.PNombreUsuario + ".")
        End If

        Return unUsuario.Modificar()

    End Function

    Public Function EliminarUsuario(ByVal unUsuario As Dominio.Usuario) As Boolean

        ' Only a Nothing argument is rejected; deletion is left entirely to Usuario.Eliminar.
        If unUsuario Is Nothing Then Throw New Exception("Seleccione un usuario.")

        Return unUsuario.Eliminar()

    End Function

    Public Function CargarUsuarios() As ArrayList
        Dim unUsuario As New Dominio.Usuario
        Return unUsuario.CargarUsuarios()
    End Function

    Public Function CargarUsuarioXTipo(ByVal tipo As Integer) As ArrayList
        Dim unUsuario As New Dominio.Usuario
        Return unUsuario.CargarUsuarioXTipo(tipo)
    End Function


    Public Function CargarUsuarioXId(ByVal idUsuario As Integer) As Dominio.Usuario
        Dim unUsuario As New Dominio.Usuario
        Return unUsuario.CargarUsuarioXId(idUsuario)
    End Function

    Public Function CargarUsuarioXNombreUsuario(ByVal nombreUsuario As String) As Dominio.Usuario
        Dim unUsuario As New Dominio.Usuario
        Return unUsuario.CargarUsuarioXNombreUsuario(nombreUsuario)
    End Function

    Public Function Login(ByVal nombreUsuario As String, ByVal password As String) As Dominio.Usuario

        ' Blank input and a failed lookup raise the same message, so the caller cannot tell which
        ' part was wrong. nombreUsuario and password must not be Nothing, because Trim is called
        ' on them.
        If nombreUsuario.Trim = String.Empty Then Throw New Exception("Usuario y/o clave incorrectos.")
        If password.Trim = String.Empty Then Throw New Exception("Usuario y/o clave incorrectos.")

        Dim unUsuario As New Dominio.Usuario
        unUsuario = unUsuario.Login(nombreUsuario, password)

        If unUsuario Is Nothing Then Throw New Exception("Usuario y/o clave incorrectos.")

        Return unUsuario

    End Function

    Public Function LoginConfig(ByVal nombreUsuario As String, ByVal password As String) As Dominio.Usuario
        ' No checks: arguments go straight to Usuario.Login and its result, possibly Nothing, is
        ' returned instead of raising an exception.
        Dim unUsuario As New Dominio.Usuario
        unUsuario = unUsuario.Login(nombreUsuario, password)
        Return unUsuario
    End Function

End Class
