Imports MySql.Data.MySqlClient

''' <summary>
''' Holds an id, a name, a generic flag and an idProgPadre value behind read/write properties with
''' no validation.
''' </summary>
Public Class Programa
    ''' <summary>
    ''' No constructor sets idProgPadre; it stays 0 until pIdProgPadre is assigned, just as generico
    ''' stays False until pGenerico is set.
    ''' </summary>
    Private id, idProgPadre As Integer
    Private Nombre As String
    Private generico As Boolean
    Public Sub New(ByVal id As Integer, ByVal nombre As String)
        Me.id = id
        Me.Nombre = nombre
    End Sub
    ''' <summary>
    ''' Leaves Nombre as Nothing, so ToString returns Nothing until pNombre is set.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        Me.id = id
    End Sub

    Public Sub New()

    End Sub
    Property pId() As Integer
        Get
            Return id
        End Get
        Set(ByVal value As Integer)
            id = value
        End Set
    End Property
    Property pNombre() As String
        Get
            Return Nombre
        End Get
        Set(value As String)
            Nombre = value
        End Set
    End Property
    Property pGenerico() As Boolean
        Get
            Return generico
        End Get
        Set(value As Boolean)
            generico = value
        End Set
    End Property
    Property pIdProgPadre() As Integer
        Get
            Return idProgPadre
        End Get
        Set(value As Integer)
            idProgPadre = value
        End Set
    End Property
    ''' <summary>
    ''' Returns only the bare name, so any text display of the object shows Nombre alone.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Nombre
    End Function
End Class
