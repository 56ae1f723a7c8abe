Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' An entry of the clinic's directory (suppliers, colleagues and the like).
''' </summary>
Public Class Contacto

#Region "Variables"
    ''' <summary>
    ''' Key of the entry. It stays 0 until Guardar stores the id that the data layer returns, and
    ''' Equals compares entries by this value alone.
    ''' </summary>
    Private IdContacto As Integer
    Private Nombre As String
    Private Telefono As String
    Private Categoria As String
    Private Direccion As String
    Private Fax As String
    Private Mail As String
    Private PaginaWeb As String
#End Region

#Region "Propiedades"
    Public Property PIdContacto() As Integer
        Get
            Return IdContacto
        End Get
        Set(ByVal value As Integer)
            IdContacto = value
        End Set
    End Property

    Public Property PNombre() As String
        Get
            Return Nombre
        End Get
        Set(ByVal value As String)
            Nombre = value
        End Set
    End Property

    Public Property PTelefono() As String
        Get
            Return Telefono
        End Get
        Set(ByVal value As String)
            Telefono = value
        End Set
    End Property

    Public Property PCategoria() As String
        Get
            Return Categoria
        End Get
        Set(ByVal value As String)
            Categoria = value
        End Set
    End Property

    Public Property PDireccion() As String
        Get
            Return Direccion
        End Get
        Set(ByVal value As String)
            Direccion = value
        End Set
    End Property

    Public Property PFax() As String
        Get
            Return Fax
        End Get
        Set(ByVal value As String)
            Fax = value
        End Set
    End Property

    Public Property PMail() As String
        Get
            Return Mail
        End Get
        Set(ByVal value As String)
            Mail = value
        End Set
    End Property

    Public Property PPaginaWeb() As String
        Get
            Return PaginaWeb
        End Get
        Set(ByVal value As String)
            PaginaWeb = value
        End Set
    End Property

#End Region

#Region "Constructores"
    Public Sub New()
    End Sub
#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' Sends a one-row dataset to the data layer and keeps the id it returns, so later Modificar
    ''' and Eliminar calls send that id in their row. The result is True whenever the call returns
    ''' without an exception.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosContacto As New PContacto
        PIdContacto = DatosContacto.Guardar(Me.ToDataSet)
        Return True
    End Function

    ''' <summary>
    ''' True when the data layer gives back a nonzero result for the one-row dataset built from the
    ''' current fields.
    ''' </summary>
    Public Function Modificar() As Boolean
        Dim DatosContacto As New PContacto
        Return DatosContacto.Modificar(Me.ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Sends the whole row, id included, and reports False when the data layer answers zero.
    ''' </summary>
    Public Function Eliminar() As Boolean
        Dim DatosContacto As New PContacto
        Return DatosContacto.Eliminar(Me.ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Uses none of this instance's fields, so any instance, even a fresh New Contacto, can load
    ''' the directory. The list is empty when the table has no rows.
    ''' </summary>
    Public Function CargarContactos() As ArrayList
        Dim Lista As New ArrayList
        Dim DS As DSContacto
        Dim Fila As DSContacto.CONTACTOSRow
        Dim i As Integer = 0
        Dim Datos As New PContacto

        DS = Datos.CargarContactos
        ' The loop runs once per row. i keeps that row's position because FromDataSet reads a row
        ' by index, so row 0 fills the first Contacto, row 1 the second, and so on.
        For Each Fila In DS.CONTACTOS.Rows
            Dim unContacto As New Contacto
            unContacto.FromDataSet(DS, i)
            Lista.Add(unContacto)
            i = i + 1
        Next
        Return Lista
    End Function

#End Region

#Region "Metodos de Conversion"
    ''' <summary>
    ''' Builds a fresh typed dataset holding exactly one CONTACTOS row made from the fields.
    ''' </summary>
    Public Function ToDataSet() As DataSet
        Dim DS As New DSContacto
        Dim Fila As DSContacto.CONTACTOSRow = DS.CONTACTOS.NewCONTACTOSRow
        With Fila
            .IdContacto = Me.IdContacto
            .Nombre = Me.Nombre
            .Telefono = Me.Telefono
            .Categoria = Me.Categoria
            .Direccion = Me.Direccion
            .Fax = Me.Fax
            .Mail = Me.Mail
            .PaginaWeb = Me.PaginaWeb
        End With
        ' The new row must be added to the table, or the data layer would receive an empty
        ' CONTACTOS table.
        DS.CONTACTOS.Rows.Add(Fila)
        Return DS
    End Function

    ''' <summary>
    ''' Copies row indice of the CONTACTOS table into the fields. An empty table leaves the object
    ''' unchanged, an index past the last row throws, and a dataset that is not a DSContacto fails
    ''' the cast.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal objeto As DataSet, ByVal indice As Integer)
        Dim DS As DSContacto = CType(objeto, DSContacto)
        Dim Fila As DSContacto.CONTACTOSRow
        If DS.CONTACTOS.Rows.Count > 0 Then
            Fila = DS.CONTACTOS.Rows(indice)
            Me.IdContacto = Fila.IdContacto
            Me.Nombre = Fila.Nombre
            Me.Telefono = Fila.Telefono
            Me.Categoria = Fila.Categoria
            Me.Direccion = Fila.Direccion
            Me.Fax = Fila.Fax
            Me.Mail = Fila.Mail
            Me.PaginaWeb = Fila.PaginaWeb
        End If
    End Sub
#End Region

    ''' <summary>
    ''' By id alone: the directory finds and removes entries with a probe carrying only the id.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Nothing and DBNull give False: the first two tests are joined by And, so both are
        ' evaluated, and AndAlso then skips the cast. Two entries that were never saved both carry
        ' id 0 and so count as equal.
        Return obj IsNot Nothing And TypeOf obj IsNot DBNull AndAlso CType(obj, Contacto).PIdContacto = PIdContacto
    End Function

End Class
