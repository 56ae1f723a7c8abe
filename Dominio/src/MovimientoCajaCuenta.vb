Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' Links a cash-box entry to the patient account entry it came from, so that changing or
''' deleting one can find the other.
''' </summary>
Public Class MovimientoCajaCuenta

#Region "Atributos"
    Private UnaCajaMovimiento As CajaMovimiento
    Private UnMovimiento As Movimiento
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

    Public Property PUnMovimiento() As Movimiento
        Get
            Return UnMovimiento
        End Get
        Set(ByVal value As Movimiento)
            UnMovimiento = value
        End Set
    End Property
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Both objects must already be saved, since only their ids are stored.
    ''' </summary>
    Public Sub New(ByVal unaCajaMovimiento As CajaMovimiento, ByVal unMovimiento As Movimiento)
        Me.UnaCajaMovimiento = unaCajaMovimiento
        Me.UnMovimiento = unMovimiento
    End Sub
#End Region

#Region "Métodos"
    Public Function Guardar() As Boolean
        Dim CapaDatos As New PMovimientoCajaCuenta
        CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function ToDataSet() As DataSet
        Dim DS As New DSMovimientoCajaCuenta
        Dim Fila As DSMovimientoCajaCuenta.MOVIMIENTO_CAJA_CUENTARow = DS.MOVIMIENTO_CAJA_CUENTA.NewMOVIMIENTO_CAJA_CUENTARow
        With Fila
            .IdCajaMovimiento = UnaCajaMovimiento.PIdCajaMovimiento
            .IdMovimiento = UnMovimiento.PIdMovimiento
        End With
        DS.MOVIMIENTO_CAJA_CUENTA.Rows.Add(Fila)
        Return DS
    End Function
#End Region

End Class
