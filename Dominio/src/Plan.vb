' Holds a plan's id, name and three Decimal costs, and relies on PPlan for storage and on the PLAN
' table of a DSPlan typed DataSet for loading. Guardar, Modificar and Eliminar pass ToDataSet's
' result to a new PPlan. CargarPlansXId and CargarPlanes ask PPlan for a DSPlan and fill new Plan
' instances row by row through FromDataSet, without reading or changing the instance they are
' called on.
Imports EntidadesDeNegocio
Imports Datos
Public Class Plan
    Private IdPlan As Integer
    Private Nombre As String
    Private CostoMensual As Decimal
    Private CostoAnual As Decimal
    Private CostoUnico As Decimal

    Public Property pIdPlan() As Integer
        Get
            Return IdPlan
        End Get
        Set(ByVal value As Integer)
            IdPlan = value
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

    Public Property pCostoMensual() As Decimal
        Get
            Return CostoMensual
        End Get
        Set(ByVal value As Decimal)
            CostoMensual = value
        End Set
    End Property

    Public Property pCostoAnual() As Decimal
        Get
            Return CostoAnual
        End Get
        Set(ByVal value As Decimal)
            CostoAnual = value
        End Set
    End Property

    Public Property pCostoUnico() As Decimal
        Get
            Return CostoUnico
        End Get
        Set(ByVal value As Decimal)
            CostoUnico = value
        End Set
    End Property

    Public Sub New()

    End Sub

    ''' <summary>
    ''' IdPlan is left at 0 here, and Guardar later sets it from the value PPlan.Guardar returns.
    ''' </summary>
    Public Sub New(ByVal Nombre As String, _
                   ByVal CostoMensual As Decimal, _
                   ByVal CostoAnual As Decimal, _
                   ByVal CostoUnico As Decimal)
        Me.Nombre = Nombre
        Me.CostoMensual = CostoMensual
        Me.CostoUnico = CostoUnico
        Me.CostoAnual = CostoAnual
    End Sub

    Public Function Guardar() As Boolean
        Dim PlansBD As PPlan
        PlansBD = New PPlan()
        ' The returned value becomes this plan's id, and True is returned whenever the call
        ' completes, so failures show only as exceptions.
        IdPlan = PlansBD.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim PlansBD As PPlan
        PlansBD = New PPlan()
        Return PlansBD.Modificar(Me.ToDataSet)
    End Function

    Public Function Eliminar() As Boolean
        Dim PlansBD As PPlan
        PlansBD = New PPlan()
        Return PlansBD.Eliminar(Me.ToDataSet)
    End Function

    Public Function ToDataSet() As System.Data.DataSet

    End Function


    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim ds As DSPlan
        ' The parameter must be a DSPlan. An empty PLAN table leaves the fields unchanged, and an
        ' Indice at or past the row count throws.
        ds = Objeto
        Dim FILA As DSPlan.PLANRow
        If ds.PLAN.Rows.Count > 0 Then
            FILA = ds.PLAN.Rows(Indice)
            Me.IdPlan = FILA.IdPlan
            Me.Nombre = FILA.Nombre
            Me.pCostoAnual = FILA.CostoAnual
            Me.CostoMensual = FILA.CostoMensual
            ' The column is named UnicoCosto while the field is CostoUnico. Assigning through
            ' pCostoAnual above has the same effect as assigning the field.
            Me.CostoUnico = FILA.UnicoCosto
        End If
    End Sub


    Function CargarPlansXPaciente(ByVal IdPAciente As Integer) As ArrayList

    End Function

    Public Overrides Function ToString() As String
        Return ""
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean

    End Function


    Function CargarPlansXId(ByVal id As Integer) As Plan
        Dim PlansBD As PPlan
        PlansBD = New PPlan
        Dim DS As DSPlan
        DS = PlansBD.CargarPlansXId(id)
        ' Only exactly one row yields a Plan, and no row or several rows give Nothing.
        If DS.PLAN.Rows.Count = 1 Then
            Dim planes As Plan
            planes = New Plan()
            planes.FromDataSet(DS, 0)
            Return planes
        Else
            Return Nothing
        End If
    End Function

    Public Function CargarPlanes() As ArrayList
        Dim Lista As ArrayList
        Lista = New ArrayList()
        Dim PlansBD As PPlan
        PlansBD = New PPlan()
        Dim DS As DSPlan
        DS = PlansBD.CargarPlanes()
        Dim FILAS As DSPlan.PLANRow
        Dim i As Integer
        i = 0
        ' i stays in step with the loop so each new Plan reads its own row. An empty table gives
        ' an empty list.
        For Each FILAS In DS.PLAN.Rows
            Dim Plans As Plan
            Plans = New Plan()
            Plans.FromDataSet(DS, i)
            Lista.Add(Plans)
            Plans = Nothing
            i = i + 1
        Next
        Return Lista

    End Function
End Class
