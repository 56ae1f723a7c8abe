Imports EntidadesDeNegocio
Imports Datos

Public Class Cuota

#Region "Variables"
    Private IdCuota As Integer
    ''' <summary>
    ''' Must not be Nothing when ToDataSet runs, because ToDataSet reads PPaciente.PIdPaciente.
    ''' </summary>
    Private UnPaciente As Paciente
    Private Descripcion As String
    Private Valor As Decimal
    Private Activa As Boolean
    Private Cantidad As Integer
    Private Dia As Integer
    Private FechaCreacion As Date
    Private MovimientosGenerados As Integer
#End Region

#Region "Propiedades"
    Public Property PIdCuota() As Integer
        Get
            Return IdCuota
        End Get
        Set(ByVal value As Integer)
            IdCuota = value
        End Set
    End Property

    Public Property PPaciente() As Paciente
        Get
            Return UnPaciente
        End Get
        Set(ByVal value As Paciente)
            UnPaciente = value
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

    Public Property PValor() As Decimal
        Get
            Return Valor
        End Get
        Set(ByVal value As Decimal)
            Valor = value
        End Set
    End Property

    Public Property PActiva() As Boolean
        Get
            Return Activa
        End Get
        Set(ByVal value As Boolean)
            Activa = value
        End Set
    End Property

    Public Property PCantidad() As Integer
        Get
            Return Cantidad
        End Get
        Set(ByVal value As Integer)
            Cantidad = value
        End Set
    End Property

    Public Property PDia() As Integer
        Get
            Return Dia
        End Get
        Set(ByVal value As Integer)
            Dia = value
        End Set
    End Property

    Public Property PFechaCreacion() As Date
        Get
            Return FechaCreacion
        End Get
        Set(ByVal value As Date)
            FechaCreacion = value
        End Set
    End Property

    Public Property PMovimientosGenerados() As Integer
        Get
            Return MovimientosGenerados
        End Get
        Set(ByVal value As Integer)
            MovimientosGenerados = value
        End Set
    End Property
#End Region

#Region "Constructores"
    ''' <summary>
    ''' Creates a blank Paciente so that FromDataSet, which only writes PIdPaciente into the
    ''' existing object, has an object to write into.
    ''' </summary>
    Public Sub New()
        UnPaciente = New Paciente
    End Sub

    ''' <summary>
    ''' Does not set IdCuota, so a cuota built here keeps id 0 until Guardar stores the id returned
    ''' by the data layer.
    ''' </summary>
    Public Sub New(ByVal unPaciente As Paciente, ByVal descripcion As String, ByVal valor As Decimal, ByVal activa As Boolean, ByVal cantidad As Integer, ByVal dia As Integer, ByVal fechaCreacion As Date, ByVal movimientosGenerados As Integer)
        Me.UnPaciente = unPaciente
        Me.Descripcion = descripcion
        Me.Valor = valor
        Me.Activa = activa
        Me.Cantidad = cantidad
        Me.Dia = dia
        Me.FechaCreacion = fechaCreacion
        Me.MovimientosGenerados = movimientosGenerados
    End Sub
#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' Replaces IdCuota with the value Datos.PCuota.Guardar returns, then reports True regardless
    ''' of that value.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosCuota As New Datos.PCuota
        IdCuota = DatosCuota.Guardar(Me.ToDataSet)
        Return True
    End Function

    ''' <summary>
    ''' Sends a one-row copy of the current state, and the Boolean comes straight from the data
    ''' layer.
    ''' </summary>
    Public Function Modificar() As Boolean
        Dim DatosCuota As New Datos.PCuota
        Return DatosCuota.Modificar(Me.ToDataSet)
    End Function

    Public Function Eliminar() As Boolean
        Dim DatosCuota As New Datos.PCuota
        Return DatosCuota.Eliminar(Me.ToDataSet)
    End Function

    ''' <summary>
    ''' The row written holds this instance's IdCuota and the given date, so call it on the cuota
    ''' being recorded, after it has an id.
    ''' </summary>
    Public Function GuardarCuotaGenerada(ByVal unaCuota As Cuota, ByVal fecha As Date) As Boolean
        Dim DatosCuota As New Datos.PCuota
        DatosCuota.GuardarCuotaGenerada(Me.ToDataSetCuotaGenerada(fecha))
        Return True
    End Function

#End Region

#Region "Metodos de Conversion"

    ''' <summary>
    ''' Builds a fresh typed DSCuotaGenerada with exactly one CUOTAS_GENERADAS row, e.g. IdCuota 7
    ''' and a date give the single row (7, date).
    ''' </summary>
    Public Function ToDataSetCuotaGenerada(ByVal Fecha As Date) As DataSet
        Dim DSCuota As New DSCuotaGenerada

        Dim fila As DSCuotaGenerada.CUOTAS_GENERADASRow

        fila = DSCuota.CUOTAS_GENERADAS.NewCUOTAS_GENERADASRow

        With fila
            .IdCuota = Me.IdCuota
            .Fecha = Fecha
        End With

        DSCuota.CUOTAS_GENERADAS.Rows.Add(fila)

        Return DSCuota

    End Function

    ''' <summary>
    ''' Builds a new DSCuota holding one CUOTAS row that mirrors every field. Only the patient's id
    ''' is stored, not the rest of the Paciente.
    ''' </summary>
    Public Function ToDataSet() As DataSet

        Dim DSCuota As New DSCuota

        Dim fila As DSCuota.CUOTASRow

        fila = DSCuota.CUOTAS.NewCUOTASRow

        With fila
            .IdCuota = Me.IdCuota
            .IdPaciente = Me.PPaciente.PIdPaciente
            .Descripcion = Me.Descripcion
            .Valor = Me.Valor
            .Activa = Me.Activa
            .Cantidad = Me.Cantidad
            .Dia = Me.Dia
            .FechaCreacion = Me.FechaCreacion
            .MovimientosGenerados = Me.MovimientosGenerados
        End With

        DSCuota.CUOTAS.Rows.Add(fila)

        Return DSCuota

    End Function


    ''' <summary>
    ''' Objeto must really be a DSCuota or the CType cast throws. An empty CUOTAS table leaves this
    ''' object unchanged, and Indice must be below the row count. Only PIdPaciente of the existing
    ''' Paciente is overwritten.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim DSCuota As DSCuota = CType(Objeto, DSCuota)
        Dim fila As DSCuota.CUOTASRow

        If DSCuota.CUOTAS.Rows.Count > 0 Then

            fila = DSCuota.CUOTAS.Rows(Indice)

            With Me
                .IdCuota = fila.IdCuota
                .PPaciente.PIdPaciente = fila.IdPaciente
                .Descripcion = fila.Descripcion
                .Valor = fila.Valor
                .Activa = fila.Activa
                .Cantidad = fila.Cantidad
                .Dia = fila.Dia
                .FechaCreacion = fila.FechaCreacion
                .MovimientosGenerados = fila.MovimientosGenerados
            End With
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Turns each CUOTAS row into a new Cuota, keeping the counter i in step with the For Each so
    ''' that FromDataSet reads the same row. No rows yields an empty list, and the current
    ''' instance's own fields are not used.
    ''' </summary>
    Public Function CargarCuotasXPaciente(ByVal IdPAciente As Integer) As ArrayList

        Dim lista As New ArrayList
        Dim DS As DSCuota
        Dim fila As DSCuota.CUOTASRow
        Dim i As Integer

        Dim DatosCuota As New Datos.PCuota

        DS = DatosCuota.CargarCuotasXPaciente(IdPAciente)

        i = 0

        For Each fila In DS.CUOTAS.Rows
            Dim unObeto As New Cuota
            unObeto.FromDataSet(DS, i)
            lista.Add(unObeto)
            unObeto = Nothing
            i = i + 1
        Next

        Return lista

    End Function

    ''' <summary>
    ''' Same row-to-object loop as CargarCuotasXPaciente, but the rows come from
    ''' Datos.PCuota.CargarCuotasParaGenerar for the given date.
    ''' </summary>
    Public Function CargarCuotasParaGenerar(ByVal fecha As Date) As ArrayList

        Dim lista As New ArrayList
        Dim DS As DSCuota
        Dim fila As DSCuota.CUOTASRow
        Dim i As Integer

        Dim DatosCuota As New Datos.PCuota

        DS = DatosCuota.CargarCuotasParaGenerar(fecha)

        i = 0

        For Each fila In DS.CUOTAS.Rows
            Dim unObeto As New Cuota
            unObeto.FromDataSet(DS, i)
            lista.Add(unObeto)
            unObeto = Nothing
            i = i + 1
        Next

        Return lista

    End Function

    ''' <summary>
    ''' Returns Descripcion, which is Nothing on a cuota made with the parameterless constructor.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Descripcion
    End Function

    ''' <summary>
    ''' Equality is by IdCuota only, so two unsaved cuotas both at id 0 compare equal. Nothing and
    ''' DBNull give False, and an object of any other type makes the CType cast throw.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return obj IsNot Nothing And TypeOf (obj) IsNot DBNull AndAlso CType(obj, Cuota).IdCuota = IdCuota
    End Function

End Class
