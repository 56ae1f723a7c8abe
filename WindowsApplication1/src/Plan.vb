Imports MySql.Data.MySqlClient
''' <summary>
''' In-memory plan record holding an id, a name and three costs. Its loaders turn rows of the typed
''' DSPLan dataset returned by PPlan into Plan objects, one object per row.
''' </summary>
Public Class Plan
    Private IdPlan As Integer
    Private Nombre As String
    Private CostoMensual As Decimal
    Private CostoAnual As Decimal
    Private CostoUnico As Decimal

    Property pIdPlan() As Integer
        Get
            Return IdPlan
        End Get
        Set(value As Integer)
            IdPlan = value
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
    Property pCostoMensual() As Decimal
        Get
            Return CostoMensual
        End Get
        Set(value As Decimal)
            CostoMensual = value
        End Set
    End Property
    Property pCostoAnual() As Decimal
        Get
            Return CostoAnual
        End Get
        Set(value As Decimal)
            CostoAnual = value
        End Set
    End Property

    Property pCostoUnico() As Decimal
        Get
            Return CostoUnico
        End Get
        Set(value As Decimal)
            CostoUnico = value
        End Set
    End Property

    Public Sub New()

    End Sub
    ''' <summary>
    ''' This constructor leaves IdPlan at 0, so only plans filled through FromDataSet carry a
    ''' database id.
    ''' </summary>
    Public Sub New(ByVal Nombre As String, ByVal CostoMensual As Decimal, ByVal CostoAnual As Decimal, ByVal CostoUnico As Decimal)
        Me.Nombre = Nombre
        Me.CostoMensual = CostoMensual
        Me.CostoUnico = CostoUnico
        Me.CostoAnual = CostoAnual
    End Sub
    'Funciones
    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        ' Objeto must actually be a DSPLan, because this assignment casts it and any other DataSet
        ' type throws InvalidCastException. Indice must be below PLAN.Rows.Count. When the table
        ' is empty the object is left unchanged.
        Dim ObjetoCast As DSPLan
        ObjetoCast = Objeto
        'Si la tabla contiene al menos una fila
        If ObjetoCast.PLAN.Rows.Count > 0 Then
            Dim fila As DSPLan.PLANRow
            fila = ObjetoCast.PLAN.Rows(Indice)
            Me.IdPlan = fila.IdPlan
            Me.Nombre = fila.Nombre
            Me.pCostoAnual = fila.CostoAnual
            Me.CostoMensual = fila.CostoMensual
            ' The one-time cost is read from the column named UnicoCosto, not CostoUnico.
            Me.CostoUnico = fila.UnicoCosto
        End If
    End Sub

    Public Overrides Function ToString() As String

        Return ""
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim bEquals As Boolean
        Return bEquals
    End Function


    ''' <summary>
    ''' Returns a Plan only when PPlan's query yields exactly one row. Zero rows or several rows
    ''' give Nothing. The instance it is called on is not read.
    ''' </summary>
    Public Function CargarPlansXId(ByVal id As Integer) As Plan
        Dim Persistente As New PPlan
        Dim rs As DSPLan
        rs = Persistente.CargarPlansXId(id)
        If rs.PLAN.Rows.Count = 1 Then
            Dim p As Plan
            p = New Plan
            p.FromDataSet(rs, 0)
            Return p
        Else
            Return Nothing
        End If

    End Function

    Public Function CargarPlanes() As System.Collections.ArrayList
        Dim col As New ArrayList
        Dim Persistente As New PPlan
        Dim rs As DSPLan
        rs = Persistente.CargarPlanes
        'Recorro las filas de resultados 
        Dim fila As DSPLan.PLANRow
        Dim Indice As Integer = 0
        Dim pPlan As Plan
        ' Indice advances in step with the For Each, and both start at 0, so FromDataSet reads the
        ' row the loop is currently on. An empty result gives an empty ArrayList.
        For Each fila In rs.PLAN.Rows
            'Dependiendo de la Persistencia utilizada por la capa logica llamada a la funcion FromDataset() de 
            'la clase respectiva para obtener los datos
            pPlan = New Plan
            pPlan.FromDataSet(rs, Indice)
            'Una vez instanciadoel objeto lo agrego a la colección de retorno
            col.Add(pPlan)
            pPlan = Nothing
            Indice += 1
        Next
        Return col
    End Function


End Class
