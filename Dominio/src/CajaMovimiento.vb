' Represents one cash entry, with a concept, date, amount and an Ingreso or Egreso type, tied to a
' Caja, a Moneda and an Especialidad. It is saved, updated and deleted through PCajaMovimiento,
' which receives a one-row DSCajaMovimiento. The loaders turn each returned row into a new
' CajaMovimiento with FromDataSet; its related objects carry only ids, plus the dentist name on
' the placeholder Caja. Equals compares only the id, which is how Caja finds, replaces and removes
' entries in its list. CompareTo orders entries by currency id.
Imports Datos
Imports EntidadesDeNegocio
Public Class CajaMovimiento
    Implements IComparable

#Region "atributos"
    Private IdCajaMovimiento As Integer
    Private Concepto As String
    Private Fecha As Date
    Private Monto As Decimal
    Private TipoMovimiento As String
    Private UnaCaja As Caja
    Private UnaMoneda As Moneda
    Private UnaEspecialidad As Especialidad

#End Region

    ''' <summary>
    ''' The Caja totals match these strings exactly, so any other text in TipoMovimiento is left out
    ''' of every sum.
    ''' </summary>
    Public Shared INGRESO As String = "Ingreso"
    Public Shared EGRESO As String = "Egreso"

#Region "propiedades"
    Public Property PIdCajaMovimiento() As Integer
        Get
            Return IdCajaMovimiento
        End Get
        Set(ByVal Value As Integer)
            IdCajaMovimiento = Value
        End Set
    End Property
    Public Property PConcepto() As String
        Get
            Return Concepto
        End Get
        Set(ByVal Value As String)
            Concepto = Value
        End Set
    End Property
    Public Property PFecha() As Date
        Get
            Return Fecha
        End Get
        Set(ByVal Value As Date)
            Fecha = Value
        End Set
    End Property
    Public Property PMonto() As Decimal
        Get
            Return Monto
        End Get
        Set(ByVal Value As Decimal)
            Monto = Value
        End Set
    End Property
    Public Property PTipoMovimiento() As String
        Get
            Return TipoMovimiento
        End Get
        Set(ByVal Value As String)
            TipoMovimiento = Value
        End Set
    End Property
    Public Property PUnaCaja() As Caja
        Get
            Return UnaCaja
        End Get
        Set(ByVal Value As Caja)
            UnaCaja = Value
        End Set
    End Property

    Public Property PUnaMoneda() As Moneda
        Get
            Return UnaMoneda
        End Get
        Set(ByVal Value As Moneda)
            UnaMoneda = Value
        End Set
    End Property

    Public Property PUnaEspecialidad() As Especialidad
        Get
            Return UnaEspecialidad
        End Get
        Set(ByVal Value As Especialidad)
            UnaEspecialidad = Value
        End Set
    End Property


#End Region

#Region "metodos"

    ''' <summary>
    ''' Creates placeholder Caja, Moneda and Especialidad objects so that FromDataSet can write
    ''' their ids and the dentist name without null checks. The Caja placeholder creates its own
    ''' Odontologo as well.
    ''' </summary>
    Public Sub New()
        UnaCaja = New Caja()
        UnaMoneda = New Moneda()
        UnaEspecialidad = New Especialidad()

    End Sub

    ''' <summary>
    ''' Runs the default constructor, then replaces the placeholders with the caller's objects,
    ''' which are shared rather than copied.
    ''' </summary>
    Public Sub New(ByVal concepto As String, ByVal fecha As Date, ByVal monto As Decimal, ByVal tipoMovimiento As String, _
                   ByVal unaCaja As Caja, ByVal unaMoneda As Moneda, ByVal unaEspecialidad As Especialidad)
        Me.New()
        Me.Concepto = concepto
        Me.Fecha = fecha
        Me.Monto = monto
        Me.UnaCaja = unaCaja
        Me.UnaMoneda = unaMoneda
        Me.UnaEspecialidad = unaEspecialidad
        Me.TipoMovimiento = tipoMovimiento
    End Sub

    ''' <summary>
    ''' Stores the id returned by the data layer, which Caja.AgregarMovimiento relies on before
    ''' adding the entry to its list. Returns True unconditionally.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim pDatos As New PCajaMovimiento()
        Me.PIdCajaMovimiento = pDatos.Guardar(Me.ToDataSet())
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim pDatos As New PCajaMovimiento()
        Return pDatos.Modificar(Me.ToDataSet())
    End Function

    Public Function Eliminar() As Boolean
        Dim pDatos As New PCajaMovimiento()
        Return pDatos.Eliminar(Me.ToDataSet())
    End Function

    ''' <summary>
    ''' Builds one row with the related objects reduced to ids. IdCaja is read from the Caja as it
    ''' is now, so a Caja that has not been saved gives 0.
    ''' </summary>
    Function ToDataSet() As DataSet
        Dim ds As New DSCajaMovimiento()
        Dim objRow As DSCajaMovimiento.CAJA_MOVIMIENTOSRow
        objRow = ds.CAJA_MOVIMIENTOS.NewCAJA_MOVIMIENTOSRow
        With objRow
            .IdCajaMovimiento = Me.IdCajaMovimiento
            .Concepto = Me.Concepto
            .Fecha = Me.Fecha
            .Monto = Me.Monto
            .Fecha = Me.Fecha
            .TipoMovimiento = Me.TipoMovimiento
            .IdCaja = Me.UnaCaja.PIdcaja
            .IdMoneda = Me.UnaMoneda.PIdMoneda
            .IdEspecialidad = Me.UnaEspecialidad.PIdEspecialidad

        End With

        ds.CAJA_MOVIMIENTOS.Rows.Add(objRow)
        Return ds
    End Function


    ''' <summary>
    ''' Reads row Indice only when the table has rows. Reading the Odontologo column can throw, for
    ''' example when a typed row holds DBNull. The catch then stores "No Definido" as the name, so
    ''' the rest of the load still goes through.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim miDataSet As DSCajaMovimiento = CType(Objeto, DSCajaMovimiento)
        Dim objRow As DSCajaMovimiento.CAJA_MOVIMIENTOSRow

        If miDataSet.CAJA_MOVIMIENTOS.Rows.Count > 0 Then

            objRow = miDataSet.CAJA_MOVIMIENTOS.Item(Indice)
            PIdCajaMovimiento = objRow.IdCajaMovimiento
            Me.Concepto = objRow.Concepto
            Me.Fecha = objRow.Fecha
            Me.Monto = objRow.Monto
            Me.TipoMovimiento = objRow.TipoMovimiento
            Me.PUnaCaja.PIdCaja = objRow.IdCaja
            Me.UnaMoneda.PIdMoneda = objRow.IdMoneda
            Me.UnaEspecialidad.PIdEspecialidad = objRow.IdEspecialidad
            Try
                Me.PUnaCaja.POdontologo.PNombre = objRow.Odontologo
            Catch ex As Exception
                Me.PUnaCaja.POdontologo.PNombre = "No Definido"
            End Try
            
        End If
    End Sub

    Public Overrides Function ToString() As String
        Return Me.Concepto
    End Function

    ''' <summary>
    ''' And is evaluated before AndAlso, so Nothing or DBNull returns False without reaching the
    ''' cast. Any other argument must be a CajaMovimiento. Only ids are compared, so two unsaved
    ''' entries, both with id 0, count as equal.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return (Not obj Is Nothing) And Not TypeOf (obj) Is System.DBNull _
   AndAlso DirectCast(obj, CajaMovimiento).PIdCajaMovimiento = Me.PIdCajaMovimiento

    End Function

    ''' <summary>
    ''' Creates one new entry per row, with Cont matching the row position. Each entry's Caja is a
    ''' fresh placeholder with only the id and dentist name, not the unaCaja passed in.
    ''' </summary>
    Public Function CargarCajaMovimientosXCaja(ByVal unaCaja As Caja) As ArrayList
        Dim unDs As DSCajaMovimiento
        Dim pDatos As New PCajaMovimiento()
        Dim Cont As Integer
        Dim listaCajaMovimiento As New ArrayList
        Dim registro As DSCajaMovimiento.CAJA_MOVIMIENTOSRow
        Dim unaCajaMovimiento As CajaMovimiento

        unDs = pDatos.CargarCajaMovimientosXCaja(unaCaja.PIdCaja)
        Cont = 0
        For Each registro In unDs.CAJA_MOVIMIENTOS.Rows

            unaCajaMovimiento = New CajaMovimiento()
            unaCajaMovimiento.FromDataSet(unDs, Cont)
            listaCajaMovimiento.Add(unaCajaMovimiento)
            unaCajaMovimiento = Nothing
            Cont += 1

        Next

        Return listaCajaMovimiento
    End Function

    ''' <summary>
    ''' Same row-to-object loop, with the data layer filtering by mes and anio.
    ''' </summary>
    Public Function CargarCajaMovimientosXFecha(ByVal mes As Integer,ByVal anio As Integer) As ArrayList
        Dim unDs As DSCajaMovimiento
        Dim pDatos As New PCajaMovimiento()
        Dim Cont As Integer
        Dim listaCajaMovimiento As New ArrayList
        Dim registro As DSCajaMovimiento.CAJA_MOVIMIENTOSRow
        Dim unaCajaMovimiento As CajaMovimiento

        unDs = pDatos.CargarCajaMovimientosXFecha(mes, anio)
        Cont = 0
        For Each registro In unDs.CAJA_MOVIMIENTOS.Rows

            unaCajaMovimiento = New CajaMovimiento()
            unaCajaMovimiento.FromDataSet(unDs, Cont)
            listaCajaMovimiento.Add(unaCajaMovimiento)
            unaCajaMovimiento = Nothing
            Cont += 1

        Next

        Return listaCajaMovimiento
    End Function


    ''' <summary>
    ''' Same loop, filtered by specialty id.
    ''' </summary>
    Public Function CargarCajaMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList
        Dim unDs As DSCajaMovimiento
        Dim pDatos As New PCajaMovimiento()
        Dim Cont As Integer
        Dim listaCajaMovimiento As New ArrayList
        Dim registro As DSCajaMovimiento.CAJA_MOVIMIENTOSRow
        Dim unaCajaMovimiento As CajaMovimiento

        unDs = pDatos.CargarCajaMovimientosXEspecialidad(idEspecialidad)
        Cont = 0
        For Each registro In unDs.CAJA_MOVIMIENTOS.Rows

            unaCajaMovimiento = New CajaMovimiento()
            unaCajaMovimiento.FromDataSet(unDs, Cont)
            listaCajaMovimiento.Add(unaCajaMovimiento)
            unaCajaMovimiento = Nothing
            Cont += 1

        Next

        Return listaCajaMovimiento
    End Function

    ''' <summary>
    ''' Finds the entry linked to a Movimiento. Exactly one row gives a new entry; zero or several
    ''' rows give Nothing.
    ''' </summary>
    Public Function BuscarCajaMovimientoXMovimiento(ByVal unMovimiento As Movimiento) As CajaMovimiento
        Dim unDs As DSCajaMovimiento
        Dim pDatos As New PCajaMovimiento()
        Dim unaCajaMovimiento As CajaMovimiento


        unDs = pDatos.BuscarCajaMovimientoXMovimiento(unMovimiento.PIdMovimiento)
        If unDs.CAJA_MOVIMIENTOS.Rows.Count = 1 Then
            unaCajaMovimiento = New CajaMovimiento()
            unaCajaMovimiento.FromDataSet(unDs, CInt(0))
            Return unaCajaMovimiento
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload for MovimientoLaboratorio. It calls a separate data-layer query and keeps the same
    ''' one-row rule.
    ''' </summary>
    Public Function BuscarCajaMovimientoXMovimiento(ByVal unMovimiento As MovimientoLaboratorio) As CajaMovimiento
        Dim unDs As DSCajaMovimiento
        Dim pDatos As New PCajaMovimiento()
        Dim unaCajaMovimiento As CajaMovimiento


        unDs = pDatos.BuscarCajaMovimientoXMovimientoLaboratorio(unMovimiento.PIdMovimiento)
        If unDs.CAJA_MOVIMIENTOS.Rows.Count = 1 Then
            unaCajaMovimiento = New CajaMovimiento()
            unaCajaMovimiento.FromDataSet(unDs, CInt(0))
            Return unaCajaMovimiento
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same one-row rule, for the entry linked to a Trabajo.
    ''' </summary>
    Public Function BuscarCajaMovimientoXTrabajo(ByVal unTrabajo As Trabajo) As CajaMovimiento
        Dim unDs As DSCajaMovimiento
        Dim pDatos As New PCajaMovimiento()
        Dim unaCajaMovimiento As CajaMovimiento


        unDs = pDatos.BuscarCajaMovimientoXTrabajo(unTrabajo.PIdTrabajo)
        If unDs.CAJA_MOVIMIENTOS.Rows.Count = 1 Then
            unaCajaMovimiento = New CajaMovimiento()
            unaCajaMovimiento.FromDataSet(unDs, CInt(0))
            Return unaCajaMovimiento
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Compares the other entry's currency id with this one's, the reverse of the usual order, so
    ''' ArrayList.Sort puts higher currency ids first. Example: this id 1 and other id 2 give 1,
    ''' which places this entry after the other. Equal currency ids compare as 0.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        Return ((DirectCast(obj, CajaMovimiento)).PUnaMoneda.PIdMoneda.CompareTo(Me.PUnaMoneda.PIdMoneda))

    End Function
#End Region


End Class
