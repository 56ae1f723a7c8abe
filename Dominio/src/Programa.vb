''' <summary>
''' Pairs an integer id with a name, set either by the two-argument constructor or through pId and
''' pNombre. It has no storage code, and ToString returns the name alone, which is Nothing until one
''' is set.
''' </summary>
Public Class Programa
    Private id As Integer
    Private Nombre As String

    Public Sub New(ByVal id As Integer, ByVal nombre As String)
        Me.id = id
        Me.Nombre = nombre
    End Sub

    Public Sub New()

    End Sub

    Public Property pId() As Integer
        Get
            Return id
        End Get
        Set(ByVal value As Integer)
            id = value
        End Set
    End Property

    Public Property pNombre() As String
        Get
            Return Nombre
        End Get
        Set(ByVal value As String)
            Nombre = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return Me.Nombre
    End Function

End Class
