Imports Datos
Imports EntidadesDeNegocio

Public Class Especialidad

#Region "Variables"
    Private IdEspecialidad As Integer
    Private Nombre As String
#End Region

#Region "Propiedades"
    Public Property PIdEspecialidad() As Integer
        Get
            Return IdEspecialidad
        End Get
        Set(ByVal value As Integer)
            IdEspecialidad = value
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
#End Region

#Region "Constructores"
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Leaves IdEspecialidad at 0 until Guardar assigns the id the data layer returns.
    ''' </summary>
    Public Sub New(ByVal Nombre As String)
        Me.Nombre = Nombre
    End Sub

    ''' <summary>
    ''' Sets both fields, so Modificar and Eliminar send the given id.
    ''' </summary>
    Public Sub New(ByVal idEspeciaidad As Integer, ByVal nombre As String)
        Me.IdEspecialidad = idEspeciaidad
        Me.Nombre = nombre
    End Sub

#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' Writes the returned id through PIdEspecialidad and reports True whatever the data layer
    ''' returned.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosEspecialidad As New Datos.PEspecialidad
        PIdEspecialidad = DatosEspecialidad.Guardar(Me.ToDataSet)
        Return True
    End Function

    ''' <summary>
    ''' Modificar and Eliminar both send a one-row copy and return the data layer's Boolean
    ''' unchanged.
    ''' </summary>
    Public Function Modificar() As Boolean
        Dim DatosEspecialidad As New Datos.PEspecialidad
        Return DatosEspecialidad.Modificar(Me.ToDataSet)
    End Function

    Public Function Eliminar() As Boolean
        Dim DatosEspecialidad As New Datos.PEspecialidad
        Return DatosEspecialidad.Eliminar(Me.ToDataSet)
    End Function

#End Region

#Region "Metodos de Conversion"
    ''' <summary>
    ''' Builds a new DSEspecialidad with one ESPECIALIDADES row holding the id and the name.
    ''' </summary>
    Public Function ToDataSet() As DataSet

        Dim DSEspecialidad As New DSEspecialidad

        Dim fila As DSEspecialidad.ESPECIALIDADESRow

        fila = DSEspecialidad.ESPECIALIDADES.NewESPECIALIDADESRow

        With fila
            .IdEspecialidad = Me.IdEspecialidad
            .Nombre = Me.Nombre

        End With

        DSEspecialidad.ESPECIALIDADES.Rows.Add(fila)

        Return DSEspecialidad

    End Function

    ''' <summary>
    ''' Objeto must be a DSEspecialidad for the cast to succeed. With no rows nothing is copied, and
    ''' indice must be a valid row index.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal objeto As DataSet, ByVal indice As Integer)

        Dim DSEspecialidad As New DSEspecialidad
        DSEspecialidad = CType(objeto, DSEspecialidad)
        Dim fila As DSEspecialidad.ESPECIALIDADESRow

        If DSEspecialidad.ESPECIALIDADES.Rows.Count > 0 Then
            fila = DSEspecialidad.ESPECIALIDADES.Rows(indice)

            With Me
                .PIdEspecialidad = fila.IdEspecialidad
                .PNombre = fila.Nombre
            End With
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Returns Nombre, which is Nothing for an object built with the parameterless constructor.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Nombre
    End Function

    ''' <summary>
    ''' Equal when the ids match, so two specialties not yet saved (both id 0) are equal even with
    ''' different names.
    ''' </summary>
    Public Overrides Function Equals(ByVal Obj As Object) As Boolean
        Return Obj IsNot Nothing And TypeOf Obj IsNot DBNull AndAlso CType(Obj, Especialidad).PIdEspecialidad = PIdEspecialidad
    End Function

    ''' <summary>
    ''' Loads every specialty without a filter and maps each row to a new Especialidad, keeping i in
    ''' step with the loop so each object reads its own row. An empty table gives an empty list.
    ''' </summary>
    Public Function CargarEspecialidades() As ArrayList

        Dim Lista As New ArrayList

        Dim DS As DSEspecialidad
        Dim Fila As DSEspecialidad.ESPECIALIDADESRow
        Dim i As Integer

        Dim Datos As New Datos.PEspecialidad

        DS = Datos.CargarEspecialidades

        i = 0

        For Each Fila In DS.ESPECIALIDADES.Rows
            Dim unObeto As New Especialidad
            unObeto.FromDataSet(DS, i)
            Lista.Add(unObeto)
            unObeto = Nothing
            i = i + 1
        Next

        Return Lista


    End Function

End Class
