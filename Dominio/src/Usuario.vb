Imports EntidadesDeNegocio
Imports Datos
''' <summary>
''' Holds a login account bound to a Clinica and a TipoUsuario and persists it through PUsuario in
''' the Datos layer. ToDataSet flattens the account into a one-row DSUsuario, reducing the related
''' objects to their ids. FromDataSet reads a row back and writes those ids into the Clinica and
''' TipoUsuario instances it already holds. Save, update and delete send that one-row dataset, while
''' Cargar hands PUsuario a dataset built from this instance and reads its first row back
''' afterwards. The list, lookup and Login methods build new instances from the rows PUsuario
''' returns and never read this instance's fields.
''' </summary>
Public Class Usuario
    Private IdUsuario As Integer
    Private NombreUsuario As String
    Private Password As String

    Private UnaClinica As Clinica
    Private TipoUsuario As TipoUsuario

    Public Property PIdUsuario() As Integer
        Get
            Return IdUsuario
        End Get
        Set(ByVal Value As Integer)
            IdUsuario = Value
        End Set
    End Property

    Public Property PNombreUsuario() As String
        Get
            Return NombreUsuario
        End Get
        Set(ByVal Value As String)
            NombreUsuario = Value
        End Set

    End Property

    Public Property PPassword() As String
        Get
            Return Password
        End Get
        Set(ByVal Value As String)
            Password = Value
        End Set
    End Property

    Public Property PUnaClinica() As Clinica
        Get
            Return UnaClinica
        End Get
        Set(ByVal Value As Clinica)
            UnaClinica = Value
        End Set
    End Property

    Public Property PTipoUsuario() As TipoUsuario
        Get
            Return Me.TipoUsuario
        End Get
        Set(ByVal Value As TipoUsuario)
            Me.TipoUsuario = Value
        End Set
    End Property

    ''' <summary>
    ''' Gives every instance its own Clinica and TipoUsuario so FromDataSet can store ids into them.
    ''' </summary>
    Public Sub New()
        UnaClinica = New Clinica
        Me.TipoUsuario = New TipoUsuario
    End Sub

    ''' <summary>
    ''' Runs the parameterless constructor first, then replaces its Clinica and TipoUsuario with the
    ''' arguments. Passing Nothing for either leaves that field Nothing, and ToDataSet then fails.
    ''' </summary>
    Public Sub New(ByVal nombreUsuario As String, ByVal password As String, ByVal unaClinica As Clinica, ByVal tipoUsuario As TipoUsuario)
        Me.New()
        Me.PNombreUsuario = nombreUsuario
        Me.PPassword = password
        Me.PUnaClinica = unaClinica
        Me.PTipoUsuario = tipoUsuario
    End Sub

    Public Function Guardar() As Boolean
        Dim unPUsuario As New PUsuario
        ' The value returned by PUsuario.Guardar becomes PIdUsuario, and True is returned whatever
        ' that value is.
        Me.PIdUsuario = unPUsuario.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim unPUsuario As New PUsuario
        Return unPUsuario.Modificar(Me.ToDataSet)

    End Function
    Public Function Eliminar() As Boolean
        Dim unPUsuario As New PUsuario
        Return unPUsuario.Eliminar(Me.ToDataSet)
    End Function

    ''' <summary>
    ''' Builds a one-row DSUsuario whose IdClinica and IdTipoUsuario columns hold the related
    ''' objects' ids; for example, a Clinica with PIdClinica 3 is stored as IdClinica 3.
    ''' </summary>
    Public Function ToDataSet() As System.Data.DataSet
        Dim DS As New DSUsuario
        Dim FilaUsuario As DSUsuario.UsuariosRow
        FilaUsuario = DS.Usuarios.NewUsuariosRow()
        With FilaUsuario
            .IdUsuario = Me.PIdUsuario
            .NombreUsuario = Me.PNombreUsuario
            .Password = Me.PPassword
            .IdClinica = Me.PUnaClinica.PIdClinica
            .IdTipoUsuario = Me.PTipoUsuario.PIdTipoUsuario

        End With
            DS.Usuarios.Rows.Add(FilaUsuario)
            Return DS
    End Function

    Public Sub Cargar(ByVal IdUsuario As Integer)
        Dim unPUsuario As New PUsuario
        ' The id must be set before ToDataSet runs so the row sent to PUsuario carries it; the
        ' other columns carry the current values, which may still be empty.
        Me.PIdUsuario = IdUsuario
        Dim DS As DSUsuario = CType(Me.ToDataSet, DSUsuario)
        unPUsuario.Cargar(DS)
        ' Row 0 of the same dataset is read after PUsuario.Cargar, so this object takes whatever
        ' that row holds after the call; if the call left the row as it was, the values just sent
        ' come back.
        Me.FromDataSet(DS, 0)
    End Sub

    ''' <summary>
    ''' Copies row Indice of the Usuarios table into this object. An empty table leaves the object
    ''' as it was, and the argument must be a DSUsuario.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim DS As DSUsuario
        Dim Fila As DSUsuario.UsuariosRow
        DS = CType(Objeto, DSUsuario)
            If DS.Usuarios.Rows.Count > 0 Then
            Fila = DS.Usuarios.Rows(Indice)
            Me.PIdUsuario = Fila.IdUsuario
            Me.PNombreUsuario = Fila.NombreUsuario
            Me.Password = Fila.Password
            Me.PUnaClinica.PIdClinica = Fila.IdClinica
            Me.PTipoUsuario.PIdTipoUsuario = Fila.IdTipoUsuario
        End If
    End Sub


    Public Overrides Function ToString() As String
        Return Me.PNombreUsuario
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Equality is by PIdUsuario alone, so accounts not yet saved, which all have id 0, compare
        ' equal.
        Return (Not obj Is Nothing) And Not TypeOf (obj) Is DBNull AndAlso CType(obj, Usuario).PIdUsuario = Me.PIdUsuario
    End Function


    Public Function CargarUsuarios() As System.Collections.ArrayList
        Dim Usuarios As New System.Collections.ArrayList
        Dim unPUsuario As New PUsuario
        Dim DS As DSUsuario = unPUsuario.CargarUsuarios
        Dim Indice As Integer = 0
        Dim Fila As DSUsuario.UsuariosRow
        ' The loop variable is never read; Indice walks 0 to n-1 so each row becomes a new
        ' Usuario, in table order.
        For Each Fila In DS.Usuarios.Rows
            Dim unUsuario As New Usuario
            unUsuario.FromDataSet(DS, Indice)
            Usuarios.Add(unUsuario)
            unUsuario = Nothing
            Indice += 1
        Next
        Return Usuarios

    End Function

    ''' <summary>
    ''' Same loop as CargarUsuarios, with tipo passed straight through to
    ''' PUsuario.CargarUsuarioXTipo.
    ''' </summary>
    Public Function CargarUsuarioXTipo(ByVal tipo As Integer) As System.Collections.ArrayList
        Dim Usuarios As New System.Collections.ArrayList
        Dim unPUsuario As New PUsuario
        Dim DS As DSUsuario = unPUsuario.CargarUsuarioXTipo(tipo)
        Dim Indice As Integer = 0
        Dim Fila As DSUsuario.UsuariosRow
        For Each Fila In DS.Usuarios.Rows
            Dim unUsuario As New Usuario
            unUsuario.FromDataSet(DS, Indice)
            Usuarios.Add(unUsuario)
            unUsuario = Nothing
            Indice += 1
        Next
        Return Usuarios

    End Function

    Public Function CargarUsuarioXId(ByVal idUsuario As Integer) As Usuario
        Dim unPUsuario As New PUsuario
        Dim DS As DSUsuario = unPUsuario.CargarUsuarioXId(idUsuario)
        ' Exactly one row is required; zero rows or more than one row both return Nothing.
        If DS.Usuarios.Rows.Count = 1 Then
            Dim unUsuario As New Usuario
            unUsuario.FromDataSet(DS, 0)
            Return unUsuario
        End If
        Return Nothing
    End Function


    Public Function CargarUsuarioXNombreUsuario(ByVal nombreUsuario As String) As Usuario
        Dim unPUsuario As New PUsuario
        Dim DS As DSUsuario = unPUsuario.CargarUsuarioXNombreUsuario(nombreUsuario)
        If DS.Usuarios.Rows.Count = 1 Then
            Dim unUsuario As New Usuario
            unUsuario.FromDataSet(DS, 0)
            Return unUsuario
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a new Usuario only when PUsuario.Login yields exactly one row for the given name and
    ''' password. Any other row count, duplicates included, returns Nothing, and this instance is
    ''' left untouched either way.
    ''' </summary>
    Public Function Login(ByVal nombreUsuario As String, ByVal password As String) As Usuario
        Dim unPUsuario As New PUsuario
        Dim DS As DSUsuario = unPUsuario.Login(nombreUsuario, password)
        If DS.Usuarios.Rows.Count = 1 Then
            Dim unUsuario As New Usuario
            unUsuario.FromDataSet(DS, 0)
            Return unUsuario
        End If
        Return Nothing
    End Function

End Class
