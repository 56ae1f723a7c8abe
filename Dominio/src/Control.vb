Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' A patient's periodic check-up: every how many months, and when the next one is due.
''' </summary>
Public Class Control

#Region "Atributos"
    ''' <summary>
    ''' Key of the check-up. Guardar sets it from the data layer's result, and FromDataSet reads it
    ''' back.
    ''' </summary>
    Private IdControl As Integer
    ''' <summary>
    ''' Created by New so that ToDataSet and FromDataSet can reach its PIdPaciente. A caller that
    ''' sets PUnPaciente to Nothing makes both of them fail.
    ''' </summary>
    Private UnPaciente As Paciente
    Private Cada As Integer
    Private FechaProximo As Date
#End Region

#Region "Propiedades"
    Public Property PIdControl() As Integer
        Get
            Return IdControl
        End Get
        Set(ByVal value As Integer)
            IdControl = value
        End Set
    End Property

    Public Property PUnPaciente() As Paciente
        Get
            Return UnPaciente
        End Get
        Set(ByVal value As Paciente)
            UnPaciente = value
        End Set
    End Property

    ''' <summary>
    ''' Months between check-ups.
    ''' </summary>
    Public Property PCada() As Integer
        Get
            Return Cada
        End Get
        Set(ByVal value As Integer)
            Cada = value
        End Set
    End Property

    Public Property PFechaProximo() As Date
        Get
            Return FechaProximo
        End Get
        Set(ByVal value As Date)
            FechaProximo = value
        End Set
    End Property
#End Region

#Region "Constructores"
    Public Sub New()
        UnPaciente = New Paciente
    End Sub

    ''' <summary>
    ''' Me.New() runs first to create the default Paciente, which the next line then replaces. The
    ''' parameters share the fields' names apart from case, and Visual Basic ignores case, so Me. is
    ''' what makes each assignment target a field.
    ''' </summary>
    Public Sub New(ByVal unPaciente As Paciente, ByVal cada As Integer, ByVal fechaProximo As Date)
        Me.New()
        Me.UnPaciente = unPaciente
        Me.Cada = cada
        Me.FechaProximo = fechaProximo
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Stores the id returned by the data layer. The result is True whenever no exception is
    ''' raised.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PControl
        PIdControl = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim CapaDatos As New PControl
        Return CapaDatos.Modificar(ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim CapaDatos As New PControl
        Return CapaDatos.Eliminar(ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Flattens the check-up into a single CONTROLES row, keeping only the patient's id and not the
    ''' Paciente object.
    ''' </summary>
    Public Function ToDataSet() As DataSet
        Dim DS As New DSControl
        Dim Fila As DSControl.CONTROLESRow = DS.CONTROLES.NewCONTROLESRow
        With Fila
            .IdControl = IdControl
            .IdPaciente = UnPaciente.PIdPaciente
            .Cada = Cada
            .FechaProximo = FechaProximo
        End With
        ' Adding the row to the table is what makes the data layer see it. A row that is only
        ' created stays detached.
        DS.CONTROLES.Rows.Add(Fila)
        Return DS
    End Function

    ''' <summary>
    ''' Only the patient's id is set, on the Paciente created by New().
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim DS As DSControl = CType(Objeto, DSControl)
        Dim Fila As DSControl.CONTROLESRow
        If DS.CONTROLES.Rows.Count > 0 Then
            Fila = DS.CONTROLES.Rows(Indice)
            Me.IdControl = Fila.IdControl
            Me.UnPaciente.PIdPaciente = Fila.IdPaciente
            Me.Cada = Fila.Cada
            Me.FechaProximo = Fila.FechaProximo
        End If
    End Sub

    ''' <summary>
    ''' Both loaders hand the data layer's dataset to CargarLista, and neither uses this instance's
    ''' fields.
    ''' </summary>
    Public Function CargarControlesXPaciente(ByVal idPaciente As Integer) As ArrayList
        Dim CapaDatos As New PControl
        Return CargarLista(CapaDatos.CargarControlesXPaciente(idPaciente))
    End Function

    ''' <summary>
    ''' Check-ups due from fechaDesde to fechaHasta, soonest first.
    ''' </summary>
    Public Function CargarControlesEntreFechas(ByVal fechaDesde As DateTime, ByVal fechaHasta As DateTime) As ArrayList
        Dim CapaDatos As New PControl
        Return CargarLista(CapaDatos.CargarControlesentreFechas(fechaDesde, fechaHasta))
    End Function

    Private Function CargarLista(ByVal DS As DSControl) As ArrayList
        Dim Lista As New ArrayList
        Dim Fila As DSControl.CONTROLESRow
        Dim i As Integer = 0
        ' Builds one Control per row by index i, which follows the row's position. Each Control
        ' gets its own new Paciente holding only the id, so the list carries no other patient
        ' details.
        For Each Fila In DS.CONTROLES.Rows
            Dim unControl As New Control
            unControl.FromDataSet(DS, i)
            Lista.Add(unControl)
            i = i + 1
        Next
        Return Lista
    End Function
#End Region

End Class
