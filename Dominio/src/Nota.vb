' Represents a note with text, two integer coordinates and an owning user, and converts it to and
' from a typed one-row DSNota DataSet for the PNota data layer. Saving, updating and deleting each
' send the output of ToDataSet. Cargar and the list loaders take DataSets back from the data layer
' and fill instances row by row with FromDataSet.
#Region "Imports"
Imports EntidadesDeNegocio.DSNota
Imports Datos
#End Region
Public Class Nota
#Region "Atributos"
    Private IdNota As Integer
    Private CoordenadaX As Integer
    Private CoordenadaY As Integer
    Private Texto As String
    Private UnUsuario As Usuario
#End Region
#Region "Propiedades"
    Public Property PIdNota() As Integer
        Get
            Return IdNota
        End Get
        Set(ByVal Value As Integer)
            IdNota = Value
        End Set
    End Property

    Public Property PCoordenadaX() As Integer
        Get
            Return CoordenadaX
        End Get
        Set(ByVal Value As Integer)
            CoordenadaX = Value
        End Set
    End Property

    Public Property PCoordenadaY() As Integer
        Get
            Return CoordenadaY
        End Get
        Set(ByVal Value As Integer)
            CoordenadaY = Value
        End Set
    End Property

    Public Property PTexto() As String
        Get
            Return Texto
        End Get
        Set(ByVal Value As String)
            Texto = Value
        End Set
    End Property

    Public Property PUsuario() As Usuario
        Get
            Return UnUsuario
        End Get
        Set(ByVal Value As Usuario)
            UnUsuario = Value
        End Set
    End Property

#End Region
#Region "Constructores"
    Public Sub New()
        ' The default user object lets ToDataSet and FromDataSet read and write its id without a
        ' Nothing check.
        UnUsuario = New Usuario
    End Sub

    Public Sub New(ByVal coordenadaX As Integer, ByVal coordenadaY As Integer, ByVal texto As String, ByVal unUsuario As Usuario)
        Me.New()
        Me.CoordenadaX = coordenadaX
        Me.CoordenadaY = coordenadaY
        Me.Texto = texto
        Me.UnUsuario = unUsuario
    End Sub
#End Region
#Region "Metodos"


    ' <summary>
    ' Guarda la nota en la base de datos por medio de la capa de datos
    ' </summary>
    ' <returns>Devuelce True si se concretó el guardado. False en caso de falla</returns>
    ' <remarks>Si existió un error en alguna capa subyacente, se propagará la excepción</remarks>
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PNota
        ' The id returned by the data layer is stored on the note, and the result is True unless
        ' an exception escapes.
        PIdNota = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim CapaDatos As New PNota
        ' A non-zero result from the data layer means success.
        Return CapaDatos.Modificar(ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim CapaDatos As New PNota
        Return CapaDatos.Eliminar(ToDataSet) <> 0
    End Function


    Public Function ToDataSet() As DataSet
        Dim DS As New EntidadesDeNegocio.DSNota
        ' Each call builds a new DSNota with a single row, and only the user's id is stored, not
        ' the user object.
        Dim Renglon As EntidadesDeNegocio.DSNota.NOTASRow = DS.NOTAS.NewNOTASRow
        With Renglon
            .IdNota = IdNota
            .CoordenadaX = CoordenadaX
            .CoordenadaY = CoordenadaY
            .Texto = Texto
            .IdUsuario = UnUsuario.PIdUsuario
        End With
        DS.NOTAS.Rows.Add(Renglon)
        Return DS
    End Function

    ''' <summary>
    ''' The id is set first so that ToDataSet puts it in the row handed to PNota.Cargar. Row 0 of
    ''' that same DataSet is then read back, so the note ends up with whatever values the data layer
    ''' left there.
    ''' </summary>
    Public Sub Cargar(ByVal IdNota As Integer)
        Dim CapaDatos As New PNota
        Me.PIdNota = IdNota
        Dim DS As EntidadesDeNegocio.DSNota
        DS = Me.ToDataSet
        CapaDatos.Cargar(DS)
        Me.FromDataSet(DS, 0)
    End Sub

    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim DS As EntidadesDeNegocio.DSNota
        Dim Renglon As EntidadesDeNegocio.DSNota.NOTASRow
        'Convierte el objeto que va como parámetro a un objeto DSNota del tipo EntidadesDeNegocio
        DS = Objeto
        ' With an empty table the note keeps its current values; otherwise Indice must point at an
        ' existing row.
        If DS.NOTAS.Rows.Count > 0 Then
            'Toma el renglón pasado por parámetro
            Renglon = DS.NOTAS.Rows.Item(Indice)
            'Carga los datos del renglón seleccionado en las variables miembros
            Me.PIdNota = Renglon.IdNota
            Me.PCoordenadaX = Renglon.CoordenadaX
            Me.PCoordenadaY = Renglon.CoordenadaY
            Me.Texto = Renglon.Texto
            ' The id goes into the existing user object, which may be shared with the caller that
            ' passed it to the constructor.
            Me.UnUsuario.PIdUsuario = Renglon.IdUsuario
        End If
    End Sub

    Public Function CargarNotas() As ArrayList
        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSNota
        Dim Renglon As EntidadesDeNegocio.DSNota.NOTASRow
        Dim Capa As New PNota
        DS = Capa.CargarNotas()
        Dim i As Integer = 0
        Dim unaNota As Dominio.Nota
        ' i follows the enumeration so each new note reads its own row, and no rows gives an empty
        ' list.
        For Each Renglon In DS.NOTAS.Rows
            unaNota = New Dominio.Nota
            unaNota.FromDataSet(DS, i)
            Lista.Add(unaNota)
            i = i + 1
        Next
        Return Lista
    End Function


    Public Overrides Function ToString() As String
        Return Me.Texto
    End Function
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' And and AndAlso share one precedence level and evaluate left to right, so Nothing or
        ' DBNull gives False before the cast is reached; any other argument that is not a Nota
        ' makes the cast throw.
        Return Not obj Is Nothing And Not TypeOf (obj) Is DBNull AndAlso CType(obj, Nota).IdNota = Me.IdNota
    End Function

    Public Function CargarNotaXIdUsuario(ByVal idUsuario As Integer) As ArrayList
        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSNota
        Dim Renglon As EntidadesDeNegocio.DSNota.NOTASRow
        Dim Capa As New PNota
        ' Filtering by user happens in the data layer, and this instance's own state is not used.
        DS = Capa.CargarNotaXIdUsuario(idUsuario)
        Dim i As Integer = 0
        Dim unaNota As Dominio.Nota
        For Each Renglon In DS.NOTAS.Rows
            unaNota = New Dominio.Nota
            unaNota.FromDataSet(DS, i)
            Lista.Add(unaNota)
            i = i + 1
        Next
        Return Lista

    End Function
#End Region
End Class
