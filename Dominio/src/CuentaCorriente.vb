Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' A patient's current account. It is loaded without its movements: the caller fills PMovimientos,
''' and the balances and date filter work on that list.
''' </summary>
Public Class CuentaCorriente

#Region "Atributos"
    Private IdCuenta As Integer
    Private UnPaciente As Paciente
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

    Public Property PUnPacienteo() As Paciente
        Get
            Return UnPaciente
        End Get
        Set(ByVal value As Paciente)
            UnPaciente = value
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
    ''' Creates no movement, since every Movimiento creates a CuentaCorriente.
    ''' </summary>
    Public Sub New()
        UnPaciente = New Paciente
        Movimientos = New ArrayList
    End Sub

    Public Sub New(ByVal unPaciente As Paciente)
        Me.New()
        Me.UnPaciente = unPaciente
    End Sub
#End Region

#Region "Métodos"
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PCuentaCorriente
        PIdCuenta = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function ToDataSet() As DataSet
        Dim DS As New DSCuentaCorriente
        Dim Fila As DSCuentaCorriente.CUENTAS_CORRIENTESRow = DS.CUENTAS_CORRIENTES.NewCUENTAS_CORRIENTESRow
        With Fila
            .IdCuenta = IdCuenta
            .IdPaciente = UnPaciente.PIdPaciente
        End With
        DS.CUENTAS_CORRIENTES.Rows.Add(Fila)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim DS As DSCuentaCorriente = CType(Objeto, DSCuentaCorriente)
        Dim Fila As DSCuentaCorriente.CUENTAS_CORRIENTESRow
        If DS.CUENTAS_CORRIENTES.Rows.Count > 0 Then
            Fila = DS.CUENTAS_CORRIENTES.Rows(Indice)
            Me.IdCuenta = Fila.IdCuenta
            Me.UnPaciente.PIdPaciente = Fila.IdPaciente
        End If
    End Sub

    ''' <summary>
    ''' Saving first gives the movement its id, which Equals relies on for later lookups.
    ''' </summary>
    Public Function AgregarMovimiento(ByVal unMovimiento As Movimiento) As Boolean
        unMovimiento.Guardar()
        Movimientos.Add(unMovimiento)
        Return True
    End Function

    ''' <summary>
    ''' The list is updated only when it holds the movement, as accounts are often loaded without
    ''' their movements.
    ''' </summary>
    Public Function ModificarMovimiento(ByVal unMovimiento As Movimiento) As Boolean
        unMovimiento.Modificar()
        Dim posicion As Integer = Movimientos.IndexOf(unMovimiento)
        If posicion >= 0 Then
            Movimientos.Item(posicion) = unMovimiento
        End If
        Return True
    End Function

    Public Function EliminarMovimiento(ByVal unMovimiento As Movimiento) As Boolean
        unMovimiento.Eliminar()
        Movimientos.Remove(unMovimiento)
        Return True
    End Function

    ''' <summary>
    ''' Searches only the loaded list. Ids below 1, or not in the list, give Nothing.
    ''' </summary>
    Public Function CargarMovimientoXIdEnCuentaCorriente(ByVal idMovimiento As Integer) As Movimiento
        If idMovimiento >= 1 Then
            Dim unMovimiento As New Movimiento
            unMovimiento.PIdMovimiento = idMovimiento
            Dim posicion As Integer = Movimientos.IndexOf(unMovimiento)
            If posicion >= 0 Then
                Return Movimientos.Item(posicion)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes every movement of the account, keeping the account itself.
    ''' </summary>
    Public Function VaciarCuenta() As Boolean
        Dim CapaDatos As New PCuentaCorriente
        CapaDatos.VaciarCuenta(IdCuenta)
        Movimientos.Clear()
        Return True
    End Function

    ''' <summary>
    ''' Debits minus credits of the loaded movements in one currency, matched by PIdMoneda.
    ''' </summary>
    Public Function GetSaldo(ByVal unaMoneda As Moneda) As Decimal
        Dim saldo As Decimal = 0
        For Each unMovimiento As Movimiento In Movimientos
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
        For Each unMovimiento As Movimiento In Movimientos
            If unMovimiento.PFecha.Date >= fechaDesde.Date And unMovimiento.PFecha.Date <= fechaHasta.Date Then
                Lista.Add(unMovimiento)
            End If
        Next
        Return Lista
    End Function

    ''' <summary>
    ''' The patient's account without its movements; Nothing when the patient has none.
    ''' </summary>
    Public Function CargarCuentaCorrienteXPaciente(ByVal unPaciente As Paciente) As CuentaCorriente
        Dim CapaDatos As New PCuentaCorriente
        Dim DS As DSCuentaCorriente = CapaDatos.CargarCuentaCorrienteXPaciente(unPaciente.PIdPaciente)
        If DS.CUENTAS_CORRIENTES.Rows.Count = 1 Then
            Dim unaCuenta As New CuentaCorriente
            unaCuenta.FromDataSet(DS, 0)
            unaCuenta.PUnPacienteo = unPaciente
            Return unaCuenta
        End If
        Return Nothing
    End Function

    Public Function CargarInformeCuentaCorrienteXPaciente(ByVal idPaciente As Integer) As DataSet
        Dim CapaDatos As New PCuentaCorriente
        Return CapaDatos.CargarInformeCuentaCorrienteXPaciente(idPaciente)
    End Function
#End Region

End Class
