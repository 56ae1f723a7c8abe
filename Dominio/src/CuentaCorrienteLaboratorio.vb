Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' A laboratory's current account. Like the patient account, it is loaded without its movements:
''' the caller fills PMovimientos, and the balances and date filter work on that list.
''' </summary>
Public Class CuentaCorrienteLaboratorio

#Region "Atributos"
    Private IdCuenta As Integer
    Private UnLaboratorio As Laboratorio
    Private Movimientos As ArrayList
#End Region

#Region "Propiedades"
    Public Property PIdCuenta() As Integer
        Get
            Return IdCuenta
        End Get
        Set(ByVal value As Integer)
            IdCuenta = value
        End Set
    End Property

    Public Property PMovimientos() As ArrayList
        Get
            Return Movimientos
        End Get
        Set(ByVal value As ArrayList)
            Movimientos = value
        End Set
    End Property
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Creates no movement, since every MovimientoLaboratorio creates a CuentaCorrienteLaboratorio.
    ''' </summary>
    Public Sub New()
        UnLaboratorio = New Laboratorio
        Movimientos = New ArrayList
    End Sub

    Public Sub New(ByVal unLaboratorio As Laboratorio)
        Me.New()
        Me.UnLaboratorio = unLaboratorio
    End Sub
#End Region

#Region "Métodos"
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PCuentaCorrienteLaboratorio
        PIdCuenta = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function ToDataSet() As DataSet
        Dim DS As New DSCuentaCorrienteLaboratorio
        Dim Fila As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = DS.CUENTAS_CORRIENTES_LABORATORIOS.NewCUENTAS_CORRIENTES_LABORATORIOSRow
        With Fila
            .IdCuenta = IdCuenta
            .IdLaboratorio = UnLaboratorio.PIdLaboratorio
        End With
        DS.CUENTAS_CORRIENTES_LABORATORIOS.Rows.Add(Fila)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim DS As DSCuentaCorrienteLaboratorio = CType(Objeto, DSCuentaCorrienteLaboratorio)
        Dim Fila As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow
        If DS.CUENTAS_CORRIENTES_LABORATORIOS.Rows.Count > 0 Then
            Fila = DS.CUENTAS_CORRIENTES_LABORATORIOS.Rows(Indice)
            Me.IdCuenta = Fila.IdCuenta
            Me.UnLaboratorio.PIdLaboratorio = Fila.IdLaboratorio
        End If
    End Sub

    Public Function AgregarMovimiento(ByVal unMovimiento As MovimientoLaboratorio) As Boolean
        unMovimiento.Guardar()
        Movimientos.Add(unMovimiento)
        Return True
    End Function

    ''' <summary>
    ''' The list is updated only when it holds the movement: lab jobs pass an account loaded
    ''' without its movements.
    ''' </summary>
    Public Function ModificarMovimiento(ByVal unMovimiento As MovimientoLaboratorio) As Boolean
        unMovimiento.Modificar()
        Dim posicion As Integer = Movimientos.IndexOf(unMovimiento)
        If posicion >= 0 Then
            Movimientos.Item(posicion) = unMovimiento
        End If
        Return True
    End Function

    Public Function EliminarMovimiento(ByVal unMovimiento As MovimientoLaboratorio) As Boolean
        unMovimiento.Eliminar()
        Movimientos.Remove(unMovimiento)
        Return True
    End Function

    ''' <summary>
    ''' Searches only the loaded list. Ids below 1, or not in the list, give Nothing.
    ''' </summary>
    Public Function CargarMovimientoXIdEnCuentaCorriente(ByVal idMovimiento As Integer) As MovimientoLaboratorio
        If idMovimiento >= 1 Then
            Dim unMovimiento As New MovimientoLaboratorio
            unMovimiento.PIdMovimiento = idMovimiento
            Dim posicion As Integer = Movimientos.IndexOf(unMovimiento)
            If posicion >= 0 Then
                Return Movimientos.Item(posicion)
            End If
        End If
        Return Nothing
    End Function

    Public Function VaciarCuenta() As Boolean
        Dim CapaDatos As New PCuentaCorrienteLaboratorio
        CapaDatos.VaciarCuenta(IdCuenta)
        Movimientos.Clear()
        Return True
    End Function

    ''' <summary>
    ''' Debits minus credits of the loaded movements in one currency, matched by PIdMoneda.
    ''' </summary>
    Public Function GetSaldo(ByVal unaMoneda As Moneda) As Decimal
        Dim saldo As Decimal = 0
        For Each unMovimiento As MovimientoLaboratorio In Movimientos
            If unMovimiento.PUnaMoneda.PIdMoneda = unaMoneda.PIdMoneda Then
                saldo = saldo + unMovimiento.GetSaldo
            End If
        Next
        Return saldo
    End Function

    ''' <summary>
    ''' The loaded movements dated from fechaDesde to fechaHasta, both days included; the time of
    ''' day is ignored.
    ''' </summary>
    Public Function CargarMovimientosPorFechas(ByVal fechaDesde As Date, ByVal fechaHasta As Date) As ArrayList
        Dim Lista As New ArrayList
        For Each unMovimiento As MovimientoLaboratorio In Movimientos
            If unMovimiento.PFecha.Date >= fechaDesde.Date And unMovimiento.PFecha.Date <= fechaHasta.Date Then
                Lista.Add(unMovimiento)
            End If
        Next
        Return Lista
    End Function

    ''' <summary>
    ''' The laboratory's account without its movements; Nothing when the laboratory has none.
    ''' </summary>
    Public Function CargarCuentaCorrienteXLaboratorio(ByVal unLaboratorio As Laboratorio) As CuentaCorrienteLaboratorio
        Dim CapaDatos As New PCuentaCorrienteLaboratorio
        Dim DS As DSCuentaCorrienteLaboratorio = CapaDatos.CargarCuentaCorrienteLaboratorioXLaboratorio(unLaboratorio.PIdLaboratorio)
        If DS.CUENTAS_CORRIENTES_LABORATORIOS.Rows.Count = 1 Then
            Dim unaCuenta As New CuentaCorrienteLaboratorio
            unaCuenta.FromDataSet(DS, 0)
            unaCuenta.UnLaboratorio = unLaboratorio
            Return unaCuenta
        End If
        Return Nothing
    End Function

    Public Function CargarInformeCuentaCorrienteXLaboratorio(ByVal idLaboratorio As Integer) As DataSet
        Dim CapaDatos As New PCuentaCorrienteLaboratorio
        Return CapaDatos.CargarInformeCuentaCorrienteLaboratorioXLaboratorio(idLaboratorio)
    End Function
#End Region

End Class
