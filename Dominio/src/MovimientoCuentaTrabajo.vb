' Records that a laboratory account entry belongs to a Trabajo by writing their two ids as one row
' through PMovimientoCuentaTrabajo. The link keeps no id of its own.
Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' Links a laboratory account entry to the lab job it charges or pays.
''' </summary>
Public Class MovimientoCuentaTrabajo

#Region "Atributos"
    ''' <summary>
    ''' Held as full objects, but only their ids leave this class, through ToDataSet.
    ''' </summary>
    Private UnMovimientoCuenta As MovimientoLaboratorio
    Private UnTrabajo As Trabajo
#End Region

#Region "Propiedades"
    Public Property PUnMovimientoCuenta() As MovimientoLaboratorio
        Get
            Return UnMovimientoCuenta
        End Get
        Set(ByVal value As MovimientoLaboratorio)
            UnMovimientoCuenta = value
        End Set
    End Property

    Public Property PUnTrabajo() As Trabajo
        Get
            Return UnTrabajo
        End Get
        Set(ByVal value As Trabajo)
            UnTrabajo = value
        End Set
    End Property
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Both objects must already be saved, since only their ids are stored.
    ''' </summary>
    Public Sub New(ByVal unMovimientoCuenta As MovimientoLaboratorio, ByVal unTrabajo As Trabajo)
        Me.UnMovimientoCuenta = unMovimientoCuenta
        Me.UnTrabajo = unTrabajo
    End Sub
#End Region

#Region "Métodos"
    Public Function Guardar() As Boolean
        ' Returns True whenever no exception is raised; the data layer's result is not used.
        Dim CapaDatos As New PMovimientoCuentaTrabajo
        CapaDatos.Guardar(ToDataSet)
        Return True
    End Function

    Public Function ToDataSet() As DataSet
        Dim DS As New DSMovimientoCuentaTrabajo
        Dim Fila As DSMovimientoCuentaTrabajo.MOVIMIENTO_CUENTA_TRABAJORow = DS.MOVIMIENTO_CUENTA_TRABAJO.NewMOVIMIENTO_CUENTA_TRABAJORow
        With Fila
            ' The IdCuentaMovimiento column of the row takes the laboratory movement's
            ' PIdMovimiento, and IdTrabajo takes the job's id. Neither reference may be Nothing
            ' when this runs.
            .IdCuentaMovimiento = UnMovimientoCuenta.PIdMovimiento
            .IdTrabajo = UnTrabajo.PIdTrabajo
        End With
        DS.MOVIMIENTO_CUENTA_TRABAJO.Rows.Add(Fila)
        Return DS
    End Function
#End Region

End Class
