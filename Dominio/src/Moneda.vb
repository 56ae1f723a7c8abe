' Represents a currency as id, name and symbol and copies it to and from a one-row DSMoneda, which
' the PMoneda data layer takes for saving, changing and deleting. CargarMonedas builds one Moneda
' per stored row through FromDataSet. Other classes tell currencies apart by PIdMoneda alone: the
' account balances compare ids, not Moneda objects.
Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' A currency: its name and the symbol shown beside amounts. The forms expect id 1 (pesos) and id 2
''' (dollars).
''' </summary>
Public Class Moneda

#Region "Variables"
    Private IdMoneda As Integer
    Private Nombre As String
    Private Simbolo As String
#End Region

#Region "Propiedades"
    Public Property PIdMoneda() As Integer
        Get
            Return IdMoneda
        End Get
        Set(ByVal value As Integer)
            IdMoneda = value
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

    Public Property PSimbolo() As String
        Get
            Return Simbolo
        End Get
        Set(ByVal value As String)
            Simbolo = value
        End Set
    End Property
#End Region

#Region "Constructores"
    Public Sub New()
    End Sub
#End Region

#Region "Metodos Publicos"

    Public Function Guardar() As Boolean
        Dim DatosMoneda As New PMoneda
        ' The id becomes the value PMoneda.Guardar returns, replacing whatever id the object held
        ' before.
        PIdMoneda = DatosMoneda.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim DatosMoneda As New PMoneda
        ' A nonzero result from the data layer gives True, and zero gives False.
        Return DatosMoneda.Modificar(Me.ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim DatosMoneda As New PMoneda
        Return DatosMoneda.Eliminar(Me.ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Ordered by id, since the forms take the first currency as pesos and the second as dollars.
    ''' </summary>
    Public Function CargarMonedas() As ArrayList
        Dim Lista As New ArrayList
        Dim DS As DSMoneda
        Dim Fila As DSMoneda.MONEDASRow
        Dim Datos As New PMoneda

        DS = Datos.CargarMonedas
        ' Select with an empty filter takes every row sorted by IdMoneda, but FromDataSet wants a
        ' position in Rows, so Rows.IndexOf maps each sorted row back. If the table stores id 2
        ' and then id 1, the loop reads position 1 first and then position 0.
        For Each Fila In DS.MONEDAS.Select("", "IdMoneda")
            Dim unaMoneda As New Moneda
            unaMoneda.FromDataSet(DS, DS.MONEDAS.Rows.IndexOf(Fila))
            Lista.Add(unaMoneda)
        Next
        Return Lista
    End Function

#End Region

#Region "Metodos de Conversion"
    Public Function ToDataSet() As DataSet
        Dim DS As New DSMoneda
        Dim Fila As DSMoneda.MONEDASRow = DS.MONEDAS.NewMONEDASRow
        With Fila
            .IdMoneda = Me.IdMoneda
            .Nombre = Me.Nombre
            .Simbolo = Me.Simbolo
        End With
        DS.MONEDAS.Rows.Add(Fila)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal objeto As DataSet, ByVal indice As Integer)
        Dim DS As DSMoneda = CType(objeto, DSMoneda)
        Dim Fila As DSMoneda.MONEDASRow
        ' An empty table leaves the fields unchanged, and indice must be below the row count.
        If DS.MONEDAS.Rows.Count > 0 Then
            Fila = DS.MONEDAS.Rows(indice)
            Me.IdMoneda = Fila.IdMoneda
            Me.Nombre = Fila.Nombre
            Me.Simbolo = Fila.Simbolo
        End If
    End Sub
#End Region

End Class
