' Represents one laboratory account movement (account, currency, description, date, debit and
' credit) and converts it to and from a typed one-row DataSet for the PMovimientoLaboratorio data
' layer. Guardar, Modificar and Eliminar each build that DataSet with ToDataSet and pass it to the
' data layer. The loader methods ask the data layer for a filtered DataSet and turn every row into
' a new instance through FromDataSet. ToDataSet and FromDataSet both read or write ids on the
' account and currency objects, so those objects must not be Nothing; the parameterless
' constructor creates them.
#Region "Imports"
Imports EntidadesDeNegocio.DSMovimientoLaboratorio
Imports Datos
#End Region

Public Class MovimientoLaboratorio
    Implements IComparable

#Region "Atributos"
    Private IdMovimiento As Integer
    ''' <summary>
    ''' Only the account's id goes to and from the DataSet, and FromDataSet writes the loaded id
    ''' into this same object.
    ''' </summary>
    Private UnaCuenta As CuentaCorrienteLaboratorio
    Private UnaMoneda As Moneda
    Private Descripcion As String
    Private Fecha As DateTime
    Private Debe, Haber As Decimal
    Private NroPieza As Integer
    Private Tratamiento As Boolean
    Private UnaEspecialidad As Especialidad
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

    Public Property PUnaCuenta() As CuentaCorrienteLaboratorio
        Get
            Return UnaCuenta
        End Get
        Set(ByVal value As CuentaCorrienteLaboratorio)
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
#End Region

#Region "Constructores"
    Public Sub New()
        UnaCuenta = New CuentaCorrienteLaboratorio
        UnaMoneda = New Moneda
    End Sub
    ''' <summary>
    ''' Me.New() runs first so the default objects exist, then the arguments replace them; passing
    ''' Nothing for the account or currency makes ToDataSet and FromDataSet fail when they reach the
    ''' id.
    ''' </summary>
    Public Sub New(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unaMoneda As Moneda, ByVal descripcion As String, ByVal fecha As Date, ByVal debe As Decimal, ByVal haber As Decimal)
        Me.New()
        Me.UnaCuenta = unaCuenta
        Me.UnaMoneda = unaMoneda
        Me.Descripcion = descripcion
        Me.Fecha = fecha
        Me.Debe = debe
        Me.Haber = haber
    End Sub
#End Region

#Region "Métodos"

    ' <summary>
    ' Guarda el movimiento en la base de datos por medio de la capa de datos
    ' </summary>
    ' <returns>Devuelce True si se concretó el guardado. False en caso de falla</returns>
    ' <remarks>Si existió un error en alguna capa subyacente, se propagará la excepción</remarks>
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PMovimientoLaboratorio
        ' The value returned by the data layer becomes this movement's id, so later Modificar and
        ' Eliminar calls send it through ToDataSet; the function returns True whenever no
        ' exception escapes.
        PIdMovimiento = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim CapaDatos As New PMovimientoLaboratorio
        ' A non-zero result from the data layer counts as success and zero gives False.
        Return CapaDatos.Modificar(ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim CapaDatos As New PMovimientoLaboratorio
        Return CapaDatos.Eliminar(ToDataSet) <> 0
    End Function

    Public Function ToDataSet() As DataSet
        Dim DS As New EntidadesDeNegocio.DSMovimientoLaboratorio
        ' A new typed DataSet with exactly one row is built on every call; for an unsaved movement
        ' IdMovimiento is still 0 here.
        Dim Renglon As EntidadesDeNegocio.DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow = DS.MOVIMIENTOS_LABORATORIOS.NewMOVIMIENTOS_LABORATORIOSRow
        With Renglon
            .IdMovimiento = IdMovimiento
            .IdCuenta = UnaCuenta.PIdCuenta
            .IdMoneda = UnaMoneda.PIdMoneda
            .Descripcion = Descripcion
            .Fecha = Fecha
            .Debe = Debe
            .Haber = Haber
        End With
        DS.MOVIMIENTOS_LABORATORIOS.Rows.Add(Renglon)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)

        Dim DS As EntidadesDeNegocio.DSMovimientoLaboratorio
        Dim Renglon As EntidadesDeNegocio.DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
        ' The argument must be a DSMovimientoLaboratorio, since this assignment converts it to
        ' that type and fails otherwise.
        DS = Objeto

        ' An empty table leaves every field unchanged; when rows exist, Indice must be a valid row
        ' position.
        If DS.MOVIMIENTOS_LABORATORIOS.Rows.Count > 0 Then
            Renglon = DS.MOVIMIENTOS_LABORATORIOS.Rows(Indice)
            'Almacena los datos de la base en el cliente
            Me.PIdMovimiento = Renglon.IdMovimiento
            ' The ids are written into the existing account and currency objects rather than new
            ' ones, so an object passed to the constructor and shared elsewhere changes too.
            Me.PUnaCuenta.PIdCuenta = Renglon.IdCuenta
            Me.UnaMoneda.PIdMoneda = Renglon.IdMoneda
            Me.Descripcion = Renglon.Descripcion
            Me.Fecha = Renglon.Fecha
            Me.Debe = Renglon.Debe
            Me.Haber = Renglon.Haber
        End If
    End Sub

    Public Overrides Function ToString() As String
        Return Me.Descripcion
    End Function

    Public Function GetSaldo() As Decimal
        ' Positive when debits exceed credits: Debe 150 and Haber 40 give 110, while Debe 0 and
        ' Haber 25 give -25.
        Return Debe - Haber
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' For Nothing the function reaches its end without a Return and yields False; any other
        ' argument is cast to MovimientoLaboratorio and only the ids are compared.
        If Not obj Is Nothing Then
            Return CType(obj, MovimientoLaboratorio).PIdMovimiento = PIdMovimiento
        End If
    End Function

    Public Function CargarMovimientosXCuentaCorrienteLaboratorio(ByVal unaCuenta As CuentaCorrienteLaboratorio) As ArrayList

        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSMovimientoLaboratorio
        Dim Renglon As EntidadesDeNegocio.DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
        Dim Capa As New PMovimientoLaboratorio
        ' The method reads no state of its own instance and filters by the account's id alone.
        DS = Capa.CargarMovimientosXCuentaCorriente(unaCuenta.PIdCuenta)
        Dim i As Integer = 0
        Dim Movimiento As MovimientoLaboratorio
        ' Renglon only drives the loop, and i keeps pace with it so FromDataSet reads row i into
        ' each new instance; an empty result gives an empty list.
        For Each Renglon In DS.MOVIMIENTOS_LABORATORIOS.Rows
            Movimiento = New MovimientoLaboratorio
            Movimiento.FromDataSet(DS, i)
            Lista.Add(Movimiento)
            Movimiento = Nothing
            i = i + 1
        Next
        Return Lista
    End Function

    Public Function CargarHistoriaClinicaXPaciente(ByVal idPaciente As Integer) As ArrayList
        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSMovimientoLaboratorio
        Dim Renglon As EntidadesDeNegocio.DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
        Dim Capa As New PMovimientoLaboratorio
        DS = Capa.CargarHistoriaClinicaXPaciente(idPaciente)
        Dim i As Integer = 0
        Dim Movimiento As MovimientoLaboratorio
        For Each Renglon In DS.MOVIMIENTOS_LABORATORIOS.Rows
            Movimiento = New MovimientoLaboratorio
            Movimiento.FromDataSet(DS, i)
            Lista.Add(Movimiento)
            Movimiento = Nothing
            i = i + 1
        Next
        Return Lista
    End Function

    Public Function CargarMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList

        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSMovimientoLaboratorio
        Dim Renglon As EntidadesDeNegocio.DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
        Dim Capa As New PMovimientoLaboratorio
        DS = Capa.CargarMovimientosXEspecialidad(idEspecialidad)
        Dim i As Integer = 0
        Dim Movimiento As MovimientoLaboratorio
        For Each Renglon In DS.MOVIMIENTOS_LABORATORIOS.Rows
            Movimiento = New MovimientoLaboratorio
            Movimiento.FromDataSet(DS, i)
            Lista.Add(Movimiento)
            Movimiento = Nothing
            i = i + 1
        Next
        Return Lista

    End Function

    Public Function BuscarMovimientoXTrabajo(ByVal UnTrabajo As Trabajo) As ArrayList
        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSMovimientoLaboratorio
        Dim Renglon As EntidadesDeNegocio.DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
        Dim Capa As New PMovimientoLaboratorio
        ' Same row-to-object loop as the other loaders, filtered by the job's id.
        DS = Capa.BuscarMovimientoXTrabajo(UnTrabajo.PIdTrabajo)
        Dim i As Integer = 0
        Dim Movimiento As MovimientoLaboratorio
        For Each Renglon In DS.MOVIMIENTOS_LABORATORIOS.Rows
            Movimiento = New MovimientoLaboratorio
            Movimiento.FromDataSet(DS, i)
            Lista.Add(Movimiento)
            i = i + 1
        Next
        Return Lista
    End Function

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        ' The other object's currency id is compared against this one's, which reverses the usual
        ' order, so sorting gives descending currency ids. With this movement at 1 and the other
        ' at 3, 3.CompareTo(1) returns 1, and this movement sorts after the other.
        Return CType(obj, MovimientoLaboratorio).PUnaMoneda.PIdMoneda.CompareTo(PUnaMoneda.PIdMoneda)

    End Function
#End Region

End Class
