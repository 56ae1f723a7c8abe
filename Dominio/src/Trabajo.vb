Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' Holds one work order linked to a Laboratorio, Paciente, Moneda and Odontologo, and moves it to
''' and from the Datos layer through PTrabajo. Each save, update and delete goes through ToDataSet,
''' which flattens the object into a one-row DSTrabajo carrying only the related objects' ids. Reads
''' come back as DSTrabajo tables, and FromDataSet copies them row by row into new instances.
''' Because FromDataSet writes ids into the existing related objects rather than creating them, it
''' relies on the parameterless constructor having created them. The list and lookup methods run on
''' an instance but never read its own fields.
''' </summary>
Public Class Trabajo
    Private IdTrabajo As Integer
    Private UnLaboratorio As Laboratorio
    Private UnPaciente As Paciente
    Private Descripcion As String
    Private Costo As Decimal
    Private UnaMoneda As Moneda
    Private Fecha As Date
    Private EntregaPrometida As Date
    Private Estado As String
    Private Pago As Boolean
    Private UnOdontologo As Odontologo
    ''' <summary>
    ''' Status texts meant for Estado; nothing in this class checks that Estado holds one of them.
    ''' </summary>
    Public Shared PEENDIENTE As String = "Pendiente"
    Public Shared FINALIZADO As String = "Finalizado"
    Public Property PIdTrabajo() As Integer
        Get
            Return IdTrabajo
        End Get
        Set(ByVal Value As Integer)
            IdTrabajo = Value
        End Set
    End Property

    Public Property PLaboratorio() As Laboratorio
        Get
            Return UnLaboratorio
        End Get
        Set(ByVal Value As Laboratorio)
            UnLaboratorio = Value
        End Set
    End Property

    Public Property PPaciente() As Paciente
        Get
            Return UnPaciente
        End Get
        Set(ByVal Value As Paciente)
            UnPaciente = Value
        End Set
    End Property
    Public Property PDescripcion() As String
        Get
            Return Descripcion
        End Get
        Set(ByVal Value As String)
            Descripcion = Value
        End Set
    End Property

    Public Property PCosto() As Decimal
        Get
            Return Costo
        End Get
        Set(ByVal Value As Decimal)
            Costo = Value
        End Set
    End Property

    Public Property PMoneda() As Moneda
        Get
            Return UnaMoneda
        End Get
        Set(ByVal Value As Moneda)
            UnaMoneda = Value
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

    Public Property PEntregaPrometida() As Date
        Get
            Return EntregaPrometida
        End Get
        Set(ByVal Value As Date)
            EntregaPrometida = Value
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

    Public Property PPago() As Boolean
        Get
            Return Pago
        End Get
        Set(ByVal Value As Boolean)
            Pago = Value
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

    ''' <summary>
    ''' Takes the related objects exactly as given, so passing Nothing for any of them makes
    ''' ToDataSet and FromDataSet fail when they touch its id. IdTrabajo stays 0 until Guardar or
    ''' FromDataSet sets it.
    ''' </summary>
    Public Sub New(ByVal unLaboratorio As Laboratorio, ByVal unPaciente As Paciente, ByVal descripcion As String, ByVal costo As Decimal, ByVal unaMoneda As Moneda, ByVal fecha As Date, ByVal entregaPrometida As Date, ByVal estado As String, ByVal pago As Boolean, ByVal unOdontologo As Odontologo)
        Me.UnLaboratorio = unLaboratorio
        Me.UnPaciente = unPaciente
        Me.Descripcion = descripcion
        Me.Costo = costo
        Me.UnaMoneda = unaMoneda
        Me.Fecha = fecha
        Me.EntregaPrometida = entregaPrometida
        Me.Estado = estado
        Me.Pago = pago
        Me.UnOdontologo = unOdontologo

    End Sub

    ''' <summary>
    ''' Creates empty related objects so FromDataSet has targets for the ids it copies in; every
    ''' Trabajo built by the load methods below uses this constructor.
    ''' </summary>
    Public Sub New()
        UnOdontologo = New Odontologo
        UnLaboratorio = New Laboratorio
        UnaMoneda = New Moneda
        UnPaciente = New Paciente
    End Sub

    Public Function Guardar() As Boolean
        Dim unPTrahbajo As New PTrabajo
        ' The value returned by PTrabajo.Guardar becomes this record's id, and the method returns
        ' True whatever that value is.
        PIdTrabajo = unPTrahbajo.Guardar(ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim unPTrahbajo As New PTrabajo
        Return unPTrahbajo.Modificar(ToDataSet)
    End Function
    Public Function Eliminar() As Boolean
        Dim unPTrahbajo As New PTrabajo
        Return unPTrahbajo.Eliminar(ToDataSet)
    End Function

    ''' <summary>
    ''' Builds a new DSTrabajo holding exactly one TRABAJOS row. Related objects contribute only
    ''' their ids, so a Paciente with PIdPaciente 7 is stored as IdPaciente 7 and nothing else about
    ''' it.
    ''' </summary>
    Public Function ToDataSet() As System.Data.DataSet
        Dim DS As New DSTrabajo
        Dim FilaTrabajo As DSTrabajo.TRABAJOSRow
        FilaTrabajo = DS.TRABAJOS.NewTRABAJOSRow()
        With FilaTrabajo
            .IdTrabajo = IdTrabajo
            .IdLaboratorio = UnLaboratorio.PIdLaboratorio
            .IdPaciente = UnPaciente.PIdPaciente
            .Descripcion = Me.Descripcion
            .Costo = Me.Costo
            .IdMoneda = UnaMoneda.PIdMoneda
            .Fecha = Me.Fecha
            .EntregaPrometida = Me.EntregaPrometida
            .Estado = Me.Estado
            .Pago = Me.Pago
            .IdOdontologo = UnOdontologo.PIdOdontologo
        End With
        DS.TRABAJOS.Rows.Add(FilaTrabajo)
        Return DS
    End Function

    ''' <summary>
    ''' Copies row Indice of the TRABAJOS table into this object. An empty table leaves the object
    ''' unchanged, Indice must be below the row count, and the cast means only a DSTrabajo may be
    ''' passed.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim DS As New DSTrabajo
        DS = CType(Objeto, DSTrabajo)
        If DS.TRABAJOS.Rows.Count > 0 Then
            Dim Fila As DSTrabajo.TRABAJOSRow
            Fila = DS.TRABAJOS.Rows(Indice)
            PIdTrabajo = Fila.IdTrabajo
            ' Ids are written into the related objects already held, so their other fields are not
            ' touched by loading.
            UnLaboratorio.PIdLaboratorio = Fila.IdLaboratorio
            UnPaciente.PIdPaciente = Fila.IdPaciente
            Descripcion = Fila.Descripcion
            Costo = Fila.Costo
            UnaMoneda.PIdMoneda = Fila.IdMoneda
            Fecha = Fila.Fecha
            EntregaPrometida = Fila.EntregaPrometida
            Estado = Fila.Estado
            Pago = Fila.Pago
            UnOdontologo.PIdOdontologo = Fila.IdOdontologo

        End If
    End Sub

    ''' <summary>
    ''' The loop variable is never read; the loop only steps Indice through 0 to n-1, so each row
    ''' becomes its own new Trabajo in table order. For example, three rows yield three items, and
    ''' an empty result gives an empty list.
    ''' </summary>
    Public Function CargarTrabajos() As System.Collections.ArrayList
        Dim Trabajos As New System.Collections.ArrayList
        Dim unPTrabajo As New PTrabajo
        Dim DS As DSTrabajo = unPTrabajo.CargarTrabajos
        Dim Indice As Integer = 0
        Dim Fila As DSTrabajo.TRABAJOSRow
        For Each Fila In DS.TRABAJOS.Rows
            Dim unTrabajo As New Trabajo
            unTrabajo.FromDataSet(DS, Indice)
            Trabajos.Add(unTrabajo)
            unTrabajo = Nothing
            Indice += 1
        Next
        Return Trabajos
    End Function

    ''' <summary>
    ''' Returns a Trabajo only when the lookup by the movement's id yields exactly one row; zero
    ''' rows or several rows both give Nothing.
    ''' </summary>
    Public Function BuscartrabajoXCajaMovimiento(ByVal unaCajaMovimiento As CajaMovimiento) As Trabajo
        Dim unPTrabajo As New PTrabajo
        Dim DS As DSTrabajo
        DS = unPTrabajo.BuscarTrabajoXCajaMovimiento(unaCajaMovimiento.PIdCajaMovimiento)
        If DS.TRABAJOS.Rows.Count = 1 Then
            Dim unTrabajo As New Trabajo
            unTrabajo.FromDataSet(DS, 0)
            Return unTrabajo
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' Same row-to-object loop as CargarTrabajos, with the rows selected by the patient's id.
    ''' </summary>
    Public Function CargarTrabajosXPaciente(ByVal unPaciente As Paciente) As System.Collections.ArrayList
        Dim Trabajos As New System.Collections.ArrayList
        Dim unPTrabajo As New PTrabajo
        Dim DS As DSTrabajo = unPTrabajo.CargarTrabajoXPaciente(unPaciente.PIdPaciente)
        Dim Indice As Integer = 0
        Dim Fila As DSTrabajo.TRABAJOSRow
        For Each Fila In DS.TRABAJOS.Rows
            Dim unTrabajo As New Trabajo
            unTrabajo.FromDataSet(DS, Indice)
            Trabajos.Add(unTrabajo)
            unTrabajo = Nothing
            Indice += 1
        Next
        Return Trabajos
    End Function

    Public Overrides Function ToString() As String
        Return Descripcion
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Two Trabajos are equal when their IdTrabajo values match, so unsaved instances, which
        ' all have id 0, compare equal to each other.
        Return (Not obj Is Nothing) And Not TypeOf (obj) Is DBNull AndAlso CType(obj, Trabajo).IdTrabajo = Me.IdTrabajo
    End Function
End Class
