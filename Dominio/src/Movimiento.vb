' Holds one account entry and copies it to and from a one-row DSMovimiento. ToDataSet feeds the
' Guardar, Modificar and Eliminar methods of PMovimiento, and FromDataSet fills a Movimiento from
' a row the data layer returns; CargarLista does this for each row of the list queries. The linked
' account, currency and specialty are kept as objects, but only their ids travel through the
' DataSet. Equality is by id alone, which CuentaCorriente relies on when it looks up, replaces or
' removes entries in its loaded list. GetSaldo gives the signed amount that the account balance
' sums per currency.
#Region "Imports"
Imports EntidadesDeNegocio.DSMovimiento
Imports Datos
#End Region

''' <summary>
''' A patient account entry: a debit or credit amount in one currency, tied to one account, with the
''' tooth, specialty and treatment flags the clinical history reads.
''' </summary>
Public Class Movimiento

#Region "Atributos"
    ''' <summary>
    ''' Set by Guardar or FromDataSet. It is the only field Equals compares, so list lookups in
    ''' CuentaCorriente find a movement by id alone.
    ''' </summary>
    Private IdMovimiento As Integer
    Private UnaCuenta As CuentaCorriente
    Private UnaMoneda As Moneda
    Private Descripcion As String
    ''' <summary>
    ''' Stored with its time of day, but the account's date filter compares only the .Date part.
    ''' </summary>
    Private Fecha As DateTime
    ''' <summary>
    ''' Both amounts are kept as entered, and only GetSaldo combines them, as Debe minus Haber.
    ''' </summary>
    Private Debe, Haber As Decimal
    Private NroPieza As Integer
    Private UnaEspecialidad As Especialidad
    Private Tratamiento As Boolean
    Private Destacado As Boolean
#End Region

#Region "Propiedades"
    Public Property PIdMovimiento() As Integer
        Get
            Return IdMovimiento
        End Get
        Set(ByVal value As Integer)
            IdMovimiento = value
        End Set
    End Property

    Public Property PUnaCuenta() As CuentaCorriente
        Get
            Return UnaCuenta
        End Get
        Set(ByVal value As CuentaCorriente)
            UnaCuenta = value
        End Set
    End Property

    Public Property PUnaMoneda() As Moneda
        Get
            Return UnaMoneda
        End Get
        Set(ByVal value As Moneda)
            UnaMoneda = value
        End Set
    End Property

    Public Property PDescripcion() As String
        Get
            Return Descripcion
        End Get
        Set(ByVal value As String)
            Descripcion = value
        End Set
    End Property

    Public Property PFecha() As DateTime
        Get
            Return Fecha
        End Get
        Set(ByVal value As DateTime)
            Fecha = value
        End Set
    End Property

    Public Property PDebe() As Decimal
        Get
            Return Debe
        End Get
        Set(ByVal value As Decimal)
            Debe = value
        End Set
    End Property

    Public Property PHaber() As Decimal
        Get
            Return Haber
        End Get
        Set(ByVal value As Decimal)
            Haber = value
        End Set
    End Property

    Public Property PNroPieza() As Integer
        Get
            Return NroPieza
        End Get
        Set(ByVal value As Integer)
            NroPieza = value
        End Set
    End Property

    Public Property PUnaEspecialidad() As Especialidad
        Get
            Return UnaEspecialidad
        End Get
        Set(ByVal value As Especialidad)
            UnaEspecialidad = value
        End Set
    End Property

    Public Property PTratamiento() As Boolean
        Get
            Return Tratamiento
        End Get
        Set(ByVal value As Boolean)
            Tratamiento = value
        End Set
    End Property

    Public Property PDestacado() As Boolean
        Get
            Return Destacado
        End Get
        Set(ByVal value As Boolean)
            Destacado = value
        End Set
    End Property
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Creates empty account, currency and specialty objects so that ToDataSet can read their ids
    ''' and FromDataSet can set ids on them without a Nothing check. CuentaCorriente's own
    ''' constructor creates no movement, so this does not recurse.
    ''' </summary>
    Public Sub New()
        UnaCuenta = New CuentaCorriente
        UnaMoneda = New Moneda
        UnaEspecialidad = New Especialidad
    End Sub

    ''' <summary>
    ''' The account, currency and specialty passed in replace the defaults from New(). They must not
    ''' be Nothing, since ToDataSet reads their ids.
    ''' </summary>
    Public Sub New(ByVal unaCuenta As CuentaCorriente, ByVal unaMoneda As Moneda, ByVal descripcion As String, ByVal fecha As Date, ByVal debe As Decimal, ByVal haber As Decimal, ByVal nroPieza As Integer, ByVal unaEspecialidad As Especialidad, ByVal tratamiento As Boolean, ByVal destacado As Boolean)
        Me.New()
        Me.UnaCuenta = unaCuenta
        Me.UnaMoneda = unaMoneda
        Me.Descripcion = descripcion
        Me.Fecha = fecha
        Me.Debe = debe
        Me.Haber = haber
        Me.NroPieza = nroPieza
        Me.UnaEspecialidad = unaEspecialidad
        Me.Tratamiento = tratamiento
        Me.Destacado = destacado
    End Sub
#End Region

#Region "Métodos"

    ' <summary>
    ' Guarda el movimiento en la base de datos por medio de la capa de datos
    ' </summary>
    ' <returns>Devuelce True si se concretó el guardado. False en caso de falla</returns>
    ' <remarks>Si existió un error en alguna capa subyacente, se propagará la excepción</remarks>
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PMovimiento
        ' The value PMovimiento.Guardar returns becomes the id, and it must be in place before a
        ' link such as MovimientoCajaCuenta reads PIdMovimiento. The method returns True whenever
        ' no exception is raised.
        PIdMovimiento = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim CapaDatos As New PMovimiento
        ' Sends the full row, id included, and a nonzero result from the data layer gives True.
        Return CapaDatos.Modificar(ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim CapaDatos As New PMovimiento
        Return CapaDatos.Eliminar(ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Destacado is a Single column: True is written as -1 and any nonzero value reads back as True.
    ''' </summary>
    Public Function ToDataSet() As DataSet
        Dim DS As New EntidadesDeNegocio.DSMovimiento
        Dim Renglon As EntidadesDeNegocio.DSMovimiento.MOVIMIENTOSRow = DS.MOVIMIENTOS.NewMOVIMIENTOSRow
        With Renglon
            .IdMovimiento = IdMovimiento
            ' Only the ids of the account, currency and specialty go into the row; their other
            ' fields are not saved here.
            .IdCuenta = UnaCuenta.PIdCuenta
            .IdMoneda = UnaMoneda.PIdMoneda
            .Descripcion = Descripcion
            .Fecha = Fecha
            .Debe = Debe
            .Haber = Haber
            .NroPieza = NroPieza
            .IdEspecialidad = UnaEspecialidad.PIdEspecialidad
            .Tratamiento = Tratamiento
            .Destacado = CSng(Destacado)
        End With
        DS.MOVIMIENTOS.Rows.Add(Renglon)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim DS As EntidadesDeNegocio.DSMovimiento
        Dim Renglon As EntidadesDeNegocio.DSMovimiento.MOVIMIENTOSRow
        ' Assigned without a cast, so Objeto must really be a DSMovimiento or the assignment fails
        ' at run time.
        DS = Objeto
        ' An empty table leaves the object as it was, and Indice must be below the row count.
        If DS.MOVIMIENTOS.Rows.Count > 0 Then
            Renglon = DS.MOVIMIENTOS.Rows(Indice)
            Me.PIdMovimiento = Renglon.IdMovimiento
            ' Only the ids of the account, currency and specialty are set, on the objects created
            ' by New().
            Me.UnaCuenta.PIdCuenta = Renglon.IdCuenta
            Me.UnaMoneda.PIdMoneda = Renglon.IdMoneda
            Me.Descripcion = Renglon.Descripcion
            Me.Fecha = Renglon.Fecha
            Me.Debe = Renglon.Debe
            Me.Haber = Renglon.Haber
            Me.NroPieza = Renglon.NroPieza
            Me.UnaEspecialidad.PIdEspecialidad = Renglon.IdEspecialidad
            Me.Tratamiento = Renglon.Tratamiento
            Me.Destacado = CBool(Renglon.Destacado)
        End If
    End Sub

    ''' <summary>
    ''' Anything that displays the object through ToString shows the description.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Descripcion
    End Function

    Public Function GetSaldo() As Decimal
        ' Debe 100 and Haber 30 give 70, while Debe 0 and Haber 50 give -50;
        ' CuentaCorriente.GetSaldo adds each result to the total of its currency.
        Return Debe - Haber
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' The first two tests rule out Nothing and DBNull, and only then does AndAlso compare ids.
        ' Any other Movimiento with the same PIdMovimiento counts as equal, whatever its other
        ' fields, so a new object carrying only an id finds the loaded one through
        ' ArrayList.IndexOf.
        Return obj IsNot Nothing And TypeOf obj IsNot DBNull AndAlso CType(obj, Movimiento).PIdMovimiento = PIdMovimiento
    End Function

    Public Function CargarMovimientosXCuentaCorriente(ByVal unaCuenta As CuentaCorriente) As ArrayList
        Dim Capa As New PMovimiento
        ' The query methods here read only their arguments, not the instance's fields, so any
        ' Movimiento, even a fresh one, can run them.
        Return CargarLista(Capa.CargarMovimientosXCuentaCorriente(unaCuenta.PIdCuenta))
    End Function

    ''' <summary>
    ''' Treatment entries of all the patient's accounts, newest first.
    ''' </summary>
    Public Function CargarHistoriaClinicaXPaciente(ByVal idPaciente As Integer) As ArrayList
        Dim Capa As New PMovimiento
        Return CargarLista(Capa.CargarHistoriaClinicaXPaciente(idPaciente))
    End Function

    Public Function CargarMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList
        Dim Capa As New PMovimiento
        Return CargarLista(Capa.CargarMovimientosXEspecialidad(idEspecialidad))
    End Function

    ''' <summary>
    ''' Exactly one linked entry gives the movement; none or several give Nothing.
    ''' </summary>
    Public Function BuscarMovimientoXCajaMovimiento(ByVal unaCajaMovimiento As CajaMovimiento) As Movimiento
        Dim Capa As New PMovimiento
        Dim DS As EntidadesDeNegocio.DSMovimiento = Capa.BuscarMovimientoXCajaMovimiento(unaCajaMovimiento.PIdCajaMovimiento)
        If DS.MOVIMIENTOS.Rows.Count = 1 Then
            Dim unMovimiento As New Movimiento
            ' The account, currency and specialty of the result hold only ids, so callers needing
            ' more must load them.
            unMovimiento.FromDataSet(DS, 0)
            Return unMovimiento
        End If
        Return Nothing
    End Function

    Private Function CargarLista(ByVal DS As EntidadesDeNegocio.DSMovimiento) As ArrayList
        Dim Lista As New ArrayList
        Dim Renglon As EntidadesDeNegocio.DSMovimiento.MOVIMIENTOSRow
        ' i tracks the row position alongside the For Each, because FromDataSet takes an index
        ' rather than the row itself. An empty table gives an empty list.
        Dim i As Integer = 0
        Dim unMovimiento As Movimiento
        For Each Renglon In DS.MOVIMIENTOS.Rows
            unMovimiento = New Movimiento
            unMovimiento.FromDataSet(DS, i)
            Lista.Add(unMovimiento)
            i = i + 1
        Next
        Return Lista
    End Function
#End Region

End Class
