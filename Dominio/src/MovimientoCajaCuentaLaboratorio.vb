' Pairs one cash-box entry with one laboratory account entry and writes the pair as a single row
' of their two ids through PMovimientoCajaCuentaLaboratorio. The link carries no id of its own,
' and this class only saves it.
Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' Links a cash-box entry to the laboratory account entry it came from.
''' </summary>
Public Class MovimientoCajaCuentaLaboratorio

#Region "Atributos"
    Private UnaCajaMovimiento As CajaMovimiento
    Private UnMovimiento As MovimientoLaboratorio
#End Region

#Region "Propiedades"
    Public Property PUnaCajaMovimiento() As CajaMovimiento
        Get
            Return UnaCajaMovimiento
        End Get
        Set(ByVal value As CajaMovimiento)
            UnaCajaMovimiento = value
        End Set
    End Property

    Public Property PUnMovimiento() As MovimientoLaboratorio
        Get
            Return UnMovimiento
        End Get
        Set(ByVal value As MovimientoLaboratorio)
            UnMovimiento = value
        End Set
    End Property
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Both objects must already be saved, since only their ids are stored.
    ''' </summary>
    Public Sub New(ByVal unaCajaMovimiento As CajaMovimiento, ByVal unMovimiento As MovimientoLaboratorio)
        Me.UnaCajaMovimiento = unaCajaMovimiento
        Me.UnMovimiento = unMovimiento
    End Sub
#End Region

#Region "Métodos"
    Public Function Guardar() As Boolean
        ' The data layer's return value is ignored, and True comes back whenever no exception is
        ' raised.
        Dim CapaDatos As New PMovimientoCajaCuentaLaboratorio
        CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function ToDataSet() As DataSet
        Dim DS As New DSMovimientoCajaCuentaLaboratorio
        Dim Fila As DSMovimientoCajaCuentaLaboratorio.MOVIMIENTO_CAJA_CUENTA_LABORATORIORow = DS.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.NewMOVIMIENTO_CAJA_CUENTA_LABORATORIORow
        With Fila
            ' Both references must be set when this runs, since their ids are read here; the
            ' properties allow either one to be replaced before saving.
            .IdCajaMovimiento = UnaCajaMovimiento.PIdCajaMovimiento
            .IdMovimiento = UnMovimiento.PIdMovimiento
        End With
        DS.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.Rows.Add(Fila)
        Return DS
    End Function
#End Region

End Class
