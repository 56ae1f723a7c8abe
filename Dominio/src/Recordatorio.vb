' Holds one Recordatorio record, made of a message, a date, a Hora text, a sent flag, an error
' text and the CitaPaciente it is tied to. It maps that record to the RECORDATORIOS table of a
' DSRecordatorio typed DataSet. Guardar, Modificar and Eliminar hand a one-row DataSet from
' ToDataSet to a new PRecordatorio, and Guardar keeps the id that comes back. The two list loaders
' turn each row PRecordatorio returns for a date into a new Recordatorio through FromDataSet,
' while CargarInformeMensajeDeTexto passes PRecordatorio's DataSet through untouched.
Imports Datos
Imports EntidadesDeNegocio
Public Class Recordatorio
    Private IdRecordatorio As Integer
    Private Mensaje As String
    Private Fecha As Date
    Private Hora As String
    Private Enviado As Boolean
    Private UnaCita As CitaPaciente
    Private MensajeError As String
    Public Property PIdRecordatorio() As Integer
        Get
            Return Me.IdRecordatorio
        End Get
        Set(ByVal value As Integer)
            Me.IdRecordatorio = value
        End Set
    End Property

    Public Property PMensaje() As String
        Get
            Return Me.Mensaje
        End Get
        Set(ByVal value As String)
            Me.Mensaje = value
        End Set
    End Property

    Public Property PFecha() As Date
        Get
            Return Me.Fecha
        End Get
        Set(ByVal value As Date)
            Me.Fecha = value
        End Set
    End Property

    Public Property PHora() As String
        Get
            Return Me.Hora
        End Get
        Set(ByVal value As String)
            Me.Hora = value
        End Set
    End Property

    Public Property PEnviado() As Boolean
        Get
            Return Me.Enviado
        End Get
        Set(ByVal value As Boolean)
            Me.Enviado = value
        End Set
    End Property


    Public Property PUnaCita() As CitaPaciente
        Get
            Return Me.UnaCita
        End Get
        Set(ByVal value As CitaPaciente)
            Me.UnaCita = value
        End Set
    End Property

    Public Property PMensajeError() As String
        Get
            Return Me.MensajeError
        End Get
        Set(ByVal value As String)
            Me.MensajeError = value
        End Set
    End Property

    ''' <summary>
    ''' Creating the CitaPaciente here lets FromDataSet set PIdCita on a fresh instance and lets
    ''' ToDataSet read it. The other constructor then replaces it with its argument.
    ''' </summary>
    Public Sub New()
        Me.UnaCita = New CitaPaciente
    End Sub

    Public Sub New(ByVal mensaje As String, ByVal fecha As Date, ByVal hora As String, ByVal enviado As Boolean, ByVal unaCita As CitaPaciente, ByVal mensajeError As String)
        Me.New()
        Me.Mensaje = mensaje
        Me.Fecha = fecha
        Me.Hora = hora
        Me.Enviado = enviado
        Me.UnaCita = unaCita
        Me.MensajeError = mensajeError
    End Sub

    Public Overridable Function Guardar() As Boolean
        Dim RecordatoriosBD As PRecordatorio
        RecordatoriosBD = New PRecordatorio()
        ' The value PRecordatorio.Guardar returns becomes this object's id, and True is returned
        ' whenever that call completes.
        PIdRecordatorio = RecordatoriosBD.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Overridable Function Modificar() As Boolean
        Dim RecordatoriosBD As PRecordatorio
        RecordatoriosBD = New PRecordatorio()
        Return RecordatoriosBD.Modificar(Me.ToDataSet)
    End Function

    Public Overridable Function Eliminar() As Boolean
        Dim RecordatoriosBD As PRecordatorio
        RecordatoriosBD = New PRecordatorio()
        Return RecordatoriosBD.Eliminar(Me.ToDataSet)
    End Function

    Public Overridable Function ToDataSet() As System.Data.DataSet
        Dim DS As DSRecordatorio
        DS = New DSRecordatorio()
        Dim FILAS As DSRecordatorio.RECORDATORIOSRow
        ' The row is filled while detached and added at the end, so the returned DataSet holds
        ' exactly one RECORDATORIOS row.
        FILAS = DS.RECORDATORIOS.NewRECORDATORIOSRow()
        With FILAS
            .IdRecordatorio = Me.PIdRecordatorio
            .Mensaje = Me.PMensaje
            .Fecha = Me.PFecha
            .Hora = Me.PHora
            .Enviado = Me.PEnviado
            ' Only PIdCita of the linked CitaPaciente goes into the row, and UnaCita must be
            ' non-Nothing when this runs.
            .IdCita = Me.UnaCita.PIdCita
            .MensajeError = Me.PMensajeError
        End With
        DS.RECORDATORIOS.Rows.Add(FILAS)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim DS As DSRecordatorio
        DS = New DSRecordatorio()
        ' The argument must be a DSRecordatorio. An empty table leaves the object unchanged, and
        ' an Indice at or past the row count throws.
        DS = Objeto
        Dim FILA As DSRecordatorio.RECORDATORIOSRow
        If DS.RECORDATORIOS.Rows.Count > 0 Then
            FILA = DS.RECORDATORIOS.Rows(Indice)
            Me.PIdRecordatorio = FILA.IdRecordatorio
            Me.PMensaje = FILA.Mensaje
            Me.PFecha = FILA.Fecha
            Me.PHora = FILA.Hora
            Me.PEnviado = FILA.Enviado
            ' The id is set on the existing CitaPaciente rather than a new one, so anything else
            ' that object held stays.
            Me.PUnaCita.PIdCita = FILA.IdCita
            Me.MensajeError = FILA.MensajeError
        End If
    End Sub

    Public Overrides Function ToString() As String
        Return PFecha + " " + Hora
    End Function

    ''' <summary>
    ''' Uses nothing from this instance. It returns one new Recordatorio per row PRecordatorio finds
    ''' for the date, in row order, or an empty list.
    ''' </summary>
    Public Function CargarRecordatoriosSMSXFecha(ByVal fecha As Date) As ArrayList
        Dim Lista As ArrayList
        Lista = New ArrayList()
        Dim RecordatoriosBD As PRecordatorio
        RecordatoriosBD = New PRecordatorio
        Dim DS As DSRecordatorio
        DS = RecordatoriosBD.CargarRecordatoriosSMSXFecha(fecha)
        Dim FILAS As DSRecordatorio.RECORDATORIOSRow
        Dim i As Integer
        i = 0
        ' i supplies FromDataSet's row index in step with the loop, and the loop variable itself
        ' is not read.
        For Each FILAS In DS.RECORDATORIOS.Rows
            Dim Recordatorios As Recordatorio
            Recordatorios = New Recordatorio()
            Recordatorios.FromDataSet(DS, i)
            Lista.Add(Recordatorios)
            i = i + 1
        Next
        Return Lista
    End Function


    ''' <summary>
    ''' Same construction as CargarRecordatoriosSMSXFecha, fed by
    ''' PRecordatorio.CargarRecordatoriosErrorSMSXFecha instead.
    ''' </summary>
    Public Function CargarRecordatoriosErrorSMSXFecha(ByVal fecha As Date) As ArrayList
        Dim Lista As ArrayList
        Lista = New ArrayList()
        Dim RecordatoriosBD As PRecordatorio
        RecordatoriosBD = New PRecordatorio
        Dim DS As DSRecordatorio
        DS = RecordatoriosBD.CargarRecordatoriosErrorSMSXFecha(fecha)
        Dim FILAS As DSRecordatorio.RECORDATORIOSRow
        Dim i As Integer
        i = 0
        For Each FILAS In DS.RECORDATORIOS.Rows
            Dim Recordatorios As Recordatorio
            Recordatorios = New Recordatorio()
            Recordatorios.FromDataSet(DS, i)
            Lista.Add(Recordatorios)
            i = i + 1
        Next
        Return Lista
    End Function

    ''' <summary>
    ''' Unlike the other loaders, this returns PRecordatorio's DataSet directly without building
    ''' Recordatorio objects, so callers read its tables themselves.
    ''' </summary>
    Function CargarInformeMensajeDeTexto(ByVal fecha As Date) As DataSet
        Dim BD As PRecordatorio
        BD = New PRecordatorio()
        Return BD.CargarInformeMensajeDeTexto(fecha)
    End Function

End Class
