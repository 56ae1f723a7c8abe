Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' An agreement (insurance or mutual) a patient may come through.
''' </summary>
Public Class Convenio

#Region "Variables"
    ''' <summary>
    ''' Key of the agreement. Guardar stores the data layer's id here, and Equals and the update and
    ''' delete rows rely on it.
    ''' </summary>
    Private IdConvenio As Integer
    Private Nombre As String
    ''' <summary>
    ''' Free text sent as is in the Contacto column. It is a string, not a reference to the Contacto
    ''' class.
    ''' </summary>
    Private Contacto As String
#End Region

#Region "Propiedades"
    Public Property PIdConvenio() As Integer
        Get
            Return IdConvenio
        End Get
        Set(ByVal value As Integer)
            IdConvenio = value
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

    Public Property PContacto() As String
        Get
            Return Contacto
        End Get
        Set(ByVal value As String)
            Contacto = value
        End Set
    End Property
#End Region

#Region "Constructores"
    Public Sub New()
    End Sub
#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' Keeps the id returned by the data layer and reports True whenever no exception is raised.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosConvenio As New PConvenio
        PIdConvenio = DatosConvenio.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim DatosConvenio As New PConvenio
        Return DatosConvenio.Modificar(Me.ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim DatosConvenio As New PConvenio
        Return DatosConvenio.Eliminar(Me.ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Turns each row of the Convenios table into a new Convenio by its row position i. An empty
    ''' table gives an empty list.
    ''' </summary>
    Public Function CargarConvenios() As ArrayList
        Dim Lista As New ArrayList
        Dim DS As DSConvenio
        Dim Fila As DSConvenio.ConveniosRow
        Dim i As Integer = 0
        Dim Datos As New PConvenio

        DS = Datos.CargarConvenios
        For Each Fila In DS.Convenios.Rows
            Dim unConvenio As New Convenio
            unConvenio.FromDataSet(DS, i)
            Lista.Add(unConvenio)
            i = i + 1
        Next
        Return Lista
    End Function

#End Region

#Region "Metodos de Conversion"
    Public Function ToDataSet() As DataSet
        Dim DS As New DSConvenio
        Dim Fila As DSConvenio.ConveniosRow = DS.Convenios.NewConveniosRow
        With Fila
            .IdConvenio = Me.IdConvenio
            .Nombre = Me.Nombre
            .Contacto = Me.Contacto
        End With
        ' The single row must be added to the Convenios table, or the data layer would receive an
        ' empty table.
        DS.Convenios.Rows.Add(Fila)
        Return DS
    End Function

    ''' <summary>
    ''' An empty Convenios table leaves the fields as they were. indice must be a valid row
    ''' position.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal objeto As DataSet, ByVal indice As Integer)
        Dim DS As DSConvenio = CType(objeto, DSConvenio)
        Dim Fila As DSConvenio.ConveniosRow
        If DS.Convenios.Rows.Count > 0 Then
            Fila = DS.Convenios.Rows(indice)
            Me.IdConvenio = Fila.IdConvenio
            Me.Nombre = Fila.Nombre
            Me.Contacto = Fila.Contacto
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Lets anything that shows the object as text display the name. It gives Nothing while the
    ''' name is unset.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Nombre
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Matches by id only. Nothing and DBNull give False before the cast, and two unsaved
        ' agreements, both with id 0, count as equal.
        Return obj IsNot Nothing And TypeOf obj IsNot DBNull AndAlso CType(obj, Convenio).PIdConvenio = PIdConvenio
    End Function

End Class
