''' <summary>
''' Pairs a user type id with a name and exposes three shared strings, Odontologo, Gestor and
''' Administrador. ToString returns the name, and Equals compares ids only, so two instances with id
''' 3 and different names are equal. Nothing or DBNull gives False, and any other non-TipoUsuario
''' argument makes DirectCast throw.
''' </summary>
Public Class TipoUsuario
    Private IdTipoUsuario As Integer
    Private Nombre As String

    Public Shared ODONTOLOGO As String = "Odontologo"
    Public Shared GESTOR As String = "Gestor"
    Public Shared ADMINISTRADOR As String = "Administrador"

    Public Property PIdTipoUsuario() As Integer
        Get
            Return Me.IdTipoUsuario
        End Get
        Set(ByVal value As Integer)
            Me.IdTipoUsuario = value
        End Set
    End Property

    Public Property PNombre() As String
        Get
            Return Me.Nombre
        End Get
        Set(ByVal value As String)
            Me.Nombre = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal idTipoUsuario As Integer, ByVal nombre As String)
        Me.IdTipoUsuario = idTipoUsuario
        Me.Nombre = nombre
    End Sub

    Public Overrides Function ToString() As String
        Return Me.PNombre
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return Not obj Is Nothing And Not TypeOf obj Is DBNull _
                AndAlso DirectCast(obj, TipoUsuario).PIdTipoUsuario = Me.PIdTipoUsuario
    End Function

End Class
