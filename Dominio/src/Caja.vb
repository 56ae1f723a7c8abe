' Represents one month's cash register for an Odontologo, identified by month, year and an open or
' closed state, and keeps a list of its CajaMovimiento entries. Saving, updating and deleting go
' through PCaja, which receives the object as a one-row DSCaja built by ToDataSet. The loaders run
' a query and rebuild new Caja objects from the DSCaja rows with FromDataSet. A loaded Caja has
' only its own columns filled, and its movement list stays empty until callers add movements or
' assign PCajaMovimientos. The totals methods sum that list in memory, so they count only the
' movements already in it.
Imports Datos
Imports EntidadesDeNegocio
Public Class Caja

#Region "atributos"

    Private IdCaja As Integer
    Private Mes As Integer
    Private Año As Integer
    Private Estado As String
    Private UnOdontologo As Odontologo
    ''' <summary>
    ''' Untyped list of CajaMovimiento. Add, Remove and IndexOf find entries through
    ''' CajaMovimiento.Equals, which compares only ids.
    ''' </summary>
    Private CajaMovimientos As ArrayList
    Public Shared ABIERTA As String = "Abierta"
    Public Shared CERRADA As String = "Cerrada"

#End Region

#Region "propiedades"
    Public Property PIdCaja() As Integer
        Get
            Return IdCaja
        End Get
        Set(ByVal Value As Integer)
            IdCaja = Value
        End Set
    End Property
    Public Property PMes() As Integer
        Get
            Return Mes
        End Get
        Set(ByVal Value As Integer)
            Mes = Value
        End Set
    End Property
    Public Property PAño() As Integer
        Get
            Return Año
        End Get
        Set(ByVal Value As Integer)
            Año = Value
        End Set
    End Property
    Public Property PEstado() As String
        Get
            Return Estado
        End Get
        Set(ByVal Value As String)
            Estado = Value
        End Set
    End Property
    Public Property POdontologo() As Odontologo
        Get
            Return UnOdontologo
        End Get
        Set(ByVal Value As Odontologo)
            UnOdontologo = Value
        End Set
    End Property

    Public Property PCajaMovimientos() As ArrayList
        Get
            Return CajaMovimientos
        End Get
        Set(ByVal Value As ArrayList)
            CajaMovimientos = Value
        End Set
    End Property
#End Region

#Region "metodos"

    ''' <summary>
    ''' Creates an empty Odontologo and an empty list so that FromDataSet can write the dentist id
    ''' and the totals can loop without null checks.
    ''' </summary>
    Public Sub New()

        UnOdontologo = New Odontologo()
        CajaMovimientos = New ArrayList()
    End Sub

    ''' <summary>
    ''' Calls the default constructor first, then replaces the placeholder Odontologo with the
    ''' caller's instance. IdCaja stays 0 until Guardar or FromDataSet sets it.
    ''' </summary>
    Public Sub New(ByVal mes As Integer, ByVal año As Integer, ByVal estado As String, _
                   ByVal unOdontologo As Odontologo)
        Me.New()
        Me.Mes = mes
        Me.Año = año
        Me.Estado = estado
        Me.UnOdontologo = unOdontologo

    End Sub

    ''' <summary>
    ''' Stores the id returned by PCaja.Guardar, which Modificar, Eliminar and CambiarEstadoCaja
    ''' send back later. The result is True whatever the data layer does.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim pDatos As New PCaja()
        Me.PIdCaja = pDatos.Guardar(Me.ToDataSet())
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim pDatos As New PCaja()
        Return pDatos.Modificar(Me.ToDataSet())
    End Function

    Public Function Eliminar() As Boolean
        Dim pDatos As New PCaja()
        Return pDatos.Eliminar(Me.ToDataSet())
    End Function

    ''' <summary>
    ''' Builds a new DSCaja with exactly one CAJAS row. Año goes to the Anio column, and the
    ''' Odontologo is reduced to its id.
    ''' </summary>
    Function ToDataSet() As DataSet
        Dim ds As New DSCaja()
        Dim objRow As DSCaja.CAJASRow
        objRow = ds.CAJAS.NewCAJASRow
        With objRow
            .IdCaja = Me.IdCaja
            .Mes = Me.mes
            .Anio = Me.Año
            .Estado = Me.Estado
            .IdOdontologo = Me.UnOdontologo.PIdOdontologo

        End With

        ds.CAJAS.Rows.Add(objRow)
        Return ds
    End Function


    ''' <summary>
    ''' Copies row Indice only when CAJAS has rows, so an empty table leaves every field unchanged.
    ''' The dentist id is written into the current Odontologo, which after the parameterized
    ''' constructor is the caller's object.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim miDataSet As DSCaja = CType(Objeto, DSCaja)
        Dim objRow As DSCaja.CAJASRow

        If miDataSet.CAJAS.Rows.Count > 0 Then

            objRow = miDataSet.CAJAS.Item(Indice)
            PIdCaja = objRow.IdCaja
            Me.mes = objRow.Mes
            Me.Año = objRow.Anio
            Me.Estado = objRow.Estado
            Me.UnOdontologo.PIdOdontologo = objRow.IdOdontologo

        End If
    End Sub

    ''' <summary>
    ''' Month and year are joined without padding, so month 3 gives "3/" followed by the year.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Mes & "/" & Año
    End Function

    ''' <summary>
    ''' Persists the movement before adding it, so it joins the list already carrying its new id,
    ''' and id-based lookups can find it.
    ''' </summary>
    Public Function AgregarMovimiento(ByVal unaCajaMovimiento As CajaMovimiento) As Boolean

        unaCajaMovimiento.Guardar()
        CajaMovimientos.Add(unaCajaMovimiento)
        Return True
    End Function

    ''' <summary>
    ''' After deleting the stored row, removes the first list entry with the same id, which need not
    ''' be this same instance.
    ''' </summary>
    Public Function EliminarMovimiento(ByVal unaCajaMovimiento As CajaMovimiento) As Boolean

        unaCajaMovimiento.Eliminar()
        CajaMovimientos.Remove(unaCajaMovimiento)
        Return True
    End Function

    ''' <summary>
    ''' Updates the stored row, then puts the passed instance in the slot of the list entry with the
    ''' same id. The movement must already be in the list.
    ''' </summary>
    Public Function ModificarMovimiento(ByVal unaCajaMovimiento As CajaMovimiento) As Boolean

        unaCajaMovimiento.Modificar()
        Dim posicion As Integer

        posicion = CajaMovimientos.IndexOf(unaCajaMovimiento)
        caJaMovimientos.Item(posicion) = unaCajaMovimiento

        Return True
    End Function

    ''' <summary>
    ''' Returns a new Caja only when the query yields exactly one row; zero or several rows give
    ''' Nothing. The result's movement list is empty.
    ''' </summary>
    Public Function CargarCajaXMesAño(ByVal mes As Integer, ByVal año As Integer, _
    ByVal unOdontologo As Odontologo) As Caja
        Dim unDs As DSCaja
        Dim pDatos As New PCaja()
        Dim unaCaja As Caja


        unDs = pDatos.CargarCajaXMesAnio(mes, año, unOdontologo.PIdOdontologo)
        If unDs.CAJAS.Rows.Count = 1 Then
            unaCaja = New Caja()
            unaCaja.FromDataSet(unDs, CInt(0))
            Return unaCaja
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' Builds one Caja per CAJAS row, and Cont keeps the row index in step with the loop. An empty
    ''' result gives an empty list.
    ''' </summary>
    Public Function CargarCajaXOdontologo(ByVal unOdontologo As Odontologo) As ArrayList
        Dim unDs As DSCaja
        Dim pDatos As New PCaja()
        Dim Cont As Integer
        Dim listaCaja As New ArrayList
        Dim registro As DSCaja.CAJASRow
        Dim unaCaja As Caja

        unDs = pDatos.CargarCajaXOdontologo(unOdontologo.PIdOdontologo)
        Cont = 0
        For Each registro In unDs.CAJAS.Rows

            unaCaja = New caja()
            unaCaja.FromDataSet(unDs, Cont)
            listaCaja.Add(unaCaja)
            unaCaja = Nothing
            Cont += 1

        Next

        Return listaCaja
    End Function

    ''' <summary>
    ''' Changes only the stored state for IdCaja. Estado in this object keeps its old value.
    ''' </summary>
    Public Function CambiarEstadoCaja(ByVal estado As String) As Boolean

        Dim pdatos As New PCaja()
        Return pDatos.CambiarEstadoCaja(Me.IdCaja, estado)

    End Function

    ''' <summary>
    ''' Net balance for one currency over the whole list: Ingreso amounts add, Egreso amounts
    ''' subtract, and other types are ignored. Example: Ingreso 100, Egreso 30 and Ingreso 50 give
    ''' 120.
    ''' </summary>
    Public Function GetTotal(ByVal unaMoneda As Moneda) As Decimal
        Dim total As Decimal = 0
        For Each movimiento As CajaMovimiento In Me.CajaMovimientos
            If movimiento.PUnaMoneda.PIdMoneda = unaMoneda.PIdMoneda Then
                If movimiento.PTipoMovimiento = cajaMovimiento.INGRESO Then
                    total = total + movimiento.PMonto
                ElseIf movimiento.PTipoMovimiento = cajaMovimiento.EGRESO Then
                    total = total - movimiento.PMonto

                End If

            End If
        Next
        Return total
    End Function

    ''' <summary>
    ''' Balance at the end of day Dia: the opening balance of earlier days plus that day's net.
    ''' Example: Ingreso 100 on day 3, then Egreso 30 and Ingreso 50 on day 5. Day 5 gives 100 + 50
    ''' - 30 = 120, and day 4 gives 100. Only the day of the month is compared, so the list is taken
    ''' to hold a single month.
    ''' </summary>
    Public Function GetTotalXDia(ByVal unaMoneda As Moneda, ByVal Dia As Integer) As Decimal
        Dim total As Decimal = Me.GetSaldoInicialXDia(unaMoneda, Dia)
        For Each movimiento As CajaMovimiento In Me.CajaMovimientos
            If movimiento.PFecha.Day = Dia AndAlso movimiento.PUnaMoneda.PIdMoneda = unaMoneda.PIdMoneda Then

                If movimiento.PTipoMovimiento = cajaMovimiento.INGRESO Then
                    total = total + movimiento.PMonto
                ElseIf movimiento.PTipoMovimiento = cajaMovimiento.EGRESO Then
                    total = total - movimiento.PMonto

                End If

            End If
        Next
        Return total

    End Function


    ''' <summary>
    ''' Net of the movements in this currency dated before day Dia. A Dia of 1 or less gives 0.
    ''' </summary>
    Public Function GetSaldoInicialXDia(ByVal unaMoneda As Moneda, ByVal Dia As Integer) As Decimal
        Dim total As Decimal = 0
        Dim cont As Integer = 0
        For Each movimiento As CajaMovimiento In Me.CajaMovimientos
            If movimiento.PFecha.Day < Dia AndAlso movimiento.PUnaMoneda.PIdMoneda = unaMoneda.PIdMoneda Then

                If movimiento.PTipoMovimiento = cajaMovimiento.INGRESO Then
                    total = total + movimiento.PMonto
                ElseIf movimiento.PTipoMovimiento = cajaMovimiento.EGRESO Then
                    total = total - movimiento.PMonto

                End If

            End If
        Next
        Return total

    End Function


    ''' <summary>
    ''' Sums only Ingreso amounts for one currency and one specialty. Dia 0 covers every day, and
    ''' any other value covers just that day of the month. And does not short-circuit, so every
    ''' movement needs a non-null currency and specialty.
    ''' </summary>
    Public Function GetTotalXEspecialidad(ByVal unaMoneda As Moneda, ByVal unaEspeciaidad As Especialidad, ByVal Dia As Integer) As Decimal
        Dim total As Decimal = 0
        For Each movimiento As CajaMovimiento In Me.CajaMovimientos
            If Dia = 0 Then
                If movimiento.PUnaMoneda.PIdMoneda = unaMoneda.PIdMoneda And movimiento.PUnaEspecialidad.PIdEspecialidad = unaEspeciaidad.PIdEspecialidad And movimiento.PTipoMovimiento = cajaMovimiento.INGRESO Then

                    total = total + movimiento.PMonto

                End If
            Else
                If movimiento.PFecha.Day = Dia And movimiento.PUnaMoneda.PIdMoneda = unaMoneda.PIdMoneda And movimiento.PUnaEspecialidad.PIdEspecialidad = unaEspeciaidad.PIdEspecialidad And movimiento.PTipoMovimiento = cajaMovimiento.INGRESO Then

                    total = total + movimiento.PMonto

                End If
            End If


        Next
        Return total
    End Function

    ''' <summary>
    ''' Looks the movement up with a probe that carries only the id, which works because IndexOf
    ''' uses the id-based Equals. Ids below 1 return Nothing, and any other id must belong to a
    ''' movement already in the list.
    ''' </summary>
    Public Function CargarCajaMovimientoXIdEnCaja(ByVal idCajaMovimiento As Integer) As CajaMovimiento

        If idCajaMovimiento >= 1 Then
            Dim unaCajaMovimiento As New CajaMovimiento()
            unaCajaMovimiento.PIdCajaMovimiento = idCajaMovimiento

            Dim posicion As Integer
            posicion = cajaMovimientos.IndexOf(unaCajaMovimiento)
            Return cajaMovimientos.Item(posicion)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Passes ABIERTA as the state filter. Exactly one row gives a new Caja; otherwise the result
    ''' is Nothing.
    ''' </summary>
    Public Function CargarUltimaCajaAbierta(ByVal unOdontologo As Odontologo) As Caja
        Dim unDs As DSCaja
        Dim pDatos As New PCaja()
        Dim unaCaja As Caja


        unDs = pDatos.CargarUltimaCajaAbierta(unOdontologo.PIdOdontologo, Caja.ABIERTA)
        If unDs.CAJAS.Rows.Count = 1 Then
            unaCaja = New Caja()
            unaCaja.FromDataSet(unDs, CInt(0))
            Return unaCaja
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' idCaja has no declared type, so it arrives as Object and CInt converts it. The same one-row
    ''' rule applies.
    ''' </summary>
    Public Function CargarCajaXId(ByVal idCaja) As Caja
        Dim unDs As DSCaja
        Dim pDatos As New PCaja()
        Dim unaCaja As Caja


        unDs = pDatos.CargarCajaXId(CInt(idCaja))
        If unDs.CAJAS.Rows.Count = 1 Then
            unaCaja = New Caja()
            unaCaja.FromDataSet(unDs, CInt(0))
            Return unaCaja
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the report DataSet from PCaja unchanged.
    ''' </summary>
    Public Function CargarInformeCaja(ByVal idCaja As Integer, ByVal Dia As Integer) As DataSet
        Dim pDatos As New PCaja()

        Return pDatos.CargarInformeCaja(idCaja, Dia)
    End Function

    Public Function CargarInformeTodasCajas(ByVal mes As Integer, ByVal anio As Integer, ByVal dia As Integer) As DataSet
        Dim pDatos As New PCaja()

        Return pDatos.CargarInformeTodasCajas(mes,anio,dia)
    End Function


#End Region

End Class
