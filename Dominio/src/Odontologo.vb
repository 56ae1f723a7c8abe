#Region "Imports"
Imports Datos
Imports EntidadesDeNegocio.DSOdontologo
#End Region
''' <summary>
''' A dentist with a list of Horario working hours and a linked user.
''' </summary>
Public Class Odontologo

#Region "Atributos"
    Private IdOdontologo As Integer
    Private Nombre As String
    Private Apellido As String
    Private Mail As String
    ''' <summary>
    ''' FromDataSet and ToDataSet never touch this list. Dentists loaded from the data layer keep
    ''' the empty list from New() until it is filled elsewhere.
    ''' </summary>
    Private Horarios As ArrayList
    Private UnUsuario As Usuario
#End Region

#Region "Propiedades"
    Public Property PIdOdontologo() As Integer
        Get
            Return IdOdontologo
        End Get
        Set(ByVal Value As Integer)
            IdOdontologo = Value
        End Set
    End Property

    Public Property PNombre() As String
        Get
            Return Nombre
        End Get
        Set(ByVal Value As String)
            Nombre = Value
        End Set
    End Property

    Public Property PApellido() As String
        Get
            Return Apellido
        End Get
        Set(ByVal Value As String)
            Apellido = Value
        End Set
    End Property

    Public Property PMail() As String
        Get
            Return Mail
        End Get
        Set(ByVal Value As String)
            Mail = Value
        End Set
    End Property

    Public Property PHorarios() As ArrayList
        Get
            Return Horarios
        End Get
        Set(ByVal Value As ArrayList)
            Horarios = Value
        End Set
    End Property

    Public Property PUnUsuario() As Usuario
        Get
            Return UnUsuario
        End Get
        Set(ByVal Value As Usuario)
            UnUsuario = Value
        End Set
    End Property
#End Region

#Region "Constructores"
    Public Sub New()
        Me.Horarios = New ArrayList
        Me.UnUsuario = New Usuario
    End Sub

    ''' <summary>
    ''' horarios replaces the empty list from New(). Passing Nothing makes the schedule methods
    ''' throw on Count or during iteration.
    ''' </summary>
    Public Sub New(ByVal nombre As String, ByVal apellido As String, ByVal mail As String, ByVal horarios As ArrayList, ByVal unUsuario As Usuario)
        Me.New()
        Me.Nombre = nombre
        Me.Apellido = apellido
        Me.Mail = mail
        Me.Horarios = horarios
        Me.UnUsuario = unUsuario
    End Sub
#End Region

#Region "Metodos"

    ' <summary>
    ' Guarda el odontologo en la base de datos por medio de la capa de datos
    ' </summary>
    ' <returns>Devuelce True si se concretó el guardado. False en caso de falla</returns>
    ' <remarks>Si existió un error en alguna capa subyacente, se propagará la excepción</remarks>
    Public Function Guardar() As Boolean
        Dim CapaDatos As New POdontologo
        ' The data layer's result becomes the dentist id. It always returns True; errors reach the
        ' caller as exceptions.
        PIdOdontologo = CapaDatos.Guardar(ToDataSet)
        Return True
    End Function


    Public Function Modificar() As Boolean
        Dim CapaDatos As New POdontologo
        Return CapaDatos.Modificar(ToDataSet) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim CapaDatos As New POdontologo
        Return CapaDatos.Eliminar(ToDataSet) <> 0
    End Function


    Public Function ToDataSet() As DataSet
        Dim DS As New EntidadesDeNegocio.DSOdontologo
        Dim Renglon As EntidadesDeNegocio.DSOdontologo.OdontologosRow = DS.Odontologos.NewOdontologosRow
        With Renglon
            .IdOdontologo = PIdOdontologo
            .Nombre = PNombre
            .Apellido = PApellido
            .Mail = PMail
            .IdUsuario = PUnUsuario.PIdUsuario
        End With
        DS.Odontologos.Rows.Add(Renglon)
        Return DS
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As System.Data.DataSet, ByVal Indice As Integer)
        Dim DS As EntidadesDeNegocio.DSOdontologo = Objeto
        If DS.Odontologos.Rows.Count > 0 Then
            Dim Renglon As EntidadesDeNegocio.DSOdontologo.OdontologosRow = DS.Odontologos.Rows(Indice)
            Me.PIdOdontologo = Renglon.IdOdontologo
            Me.PNombre = Renglon.Nombre
            Me.PApellido = Renglon.Apellido
            Me.PMail = Renglon.Mail
            Me.UnUsuario.PIdUsuario = Renglon.IdUsuario
        End If
    End Sub

    Public Overrides Function ToString() As String
        ' Only the first name is shown, without the surname.
        Return PNombre
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Nothing and DBNull compare unequal; any other object that is not an Odontologo throws on
        ' the cast.
        Return Not obj Is Nothing And Not TypeOf (obj) Is DBNull AndAlso CType(obj, Odontologo).PIdOdontologo = Me.PIdOdontologo
    End Function


    Public Function CargarOdontologos() As ArrayList
        Dim Lista As New ArrayList
        Dim DS As EntidadesDeNegocio.DSOdontologo
        Dim Renglon As EntidadesDeNegocio.DSOdontologo.OdontologosRow
        Dim Capa As New POdontologo
        DS = Capa.CargarOdontologos()
        Dim i As Integer = 0
        Dim unOdontologo As Odontologo
        For Each Renglon In DS.Odontologos.Rows
            unOdontologo = New Odontologo
            unOdontologo.FromDataSet(DS, i)
            Lista.Add(unOdontologo)
            unOdontologo = Nothing
            i = i + 1
        Next
        Return Lista
    End Function

    Public Function CargarOdontologoXId(ByVal idOdontologo As Integer) As Odontologo
        Dim CapaDatos As New POdontologo
        Dim DS As EntidadesDeNegocio.DSOdontologo
        DS = CapaDatos.CargarOdontologoXId(idOdontologo)
        ' Zero rows and several rows both return Nothing, so callers must check for Nothing.
        If DS.Odontologos.Rows.Count = 1 Then
            Dim unOdontologo As Odontologo = New Odontologo
            unOdontologo.FromDataSet(DS, 0)
            Return unOdontologo
        End If
        Return Nothing
    End Function

    Public Function CargarOdontologoXUsuario(ByVal idUsuario As Integer) As Odontologo
        Dim CapaDatos As New POdontologo
        Dim DS As EntidadesDeNegocio.DSOdontologo
        DS = CapaDatos.CargarOdontologoXUsuario(idUsuario)
        ' Zero rows and several rows both return Nothing, so callers must check for Nothing.
        If DS.Odontologos.Rows.Count = 1 Then
            Dim unOdontologo As Odontologo = New Odontologo
            unOdontologo.FromDataSet(DS, 0)
            Return unOdontologo
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Devuelve si el odontólogo tiene un horario disponible para cumplir con los parámetros de búsqueda 
    ''' </summary>
    ''' <param name="fecha">Fecha del turno que se quiere reservar</param>
    ''' <param name="horaDesde">Hora de inicio del turno que se quiere reservar</param>
    ''' <param name="horaHasta">Hora de fin del turno que se quiere reservar</param>
    ''' <returns>Devuelve si el odontólogo tiene un horario disponible para cumplir con los parámetros de búsqueda</returns>
    ''' <remarks>No podemos validar Fecha ya que estamos validando los horarios laborales, que son días de la semana.
    ''' En otras palabras, si la fecha del parámetro se define como 04/12/2007 y un odontólogo atiende en los días 4/12/07 pero también lo hace los viernes (con lo cuál los que 
    ''' comerian viernes atenderían tmb el 14/12/07)
    ''' </remarks>
    Public Function HorarioDisponible(ByVal fecha As Date, ByRef horaDesde As String, ByVal horaHasta As String) As Boolean
        ' An empty schedule raises an error instead of answering False, so callers must catch it.
        If Me.PHorarios.Count = 0 Then
            Throw New Exception("No hay horarios definidos para el odontólogo " & Me.ToString)
        End If

        'Recorremos los horarios ya cargados para verificar si el odontólogo atiende en esos periodos de tiempo 
        Dim unHorario As Horario
        For Each unHorario In Me.PHorarios
            ' ToString("dddd") gives the full weekday name in the current culture, so PDia must be
            ' stored in that same language, e.g. "viernes" under a Spanish culture. Bounds are
            ' inclusive, and the request must fit inside a single Horario: with 09:00-13:00 and
            ' 13:00-18:00 on the same day, 12:00-14:00 gives False because slots are not joined.
            ' CDate parses with the current culture and throws on unreadable times.
            If unHorario.PDia = fecha.ToString("dddd") AndAlso (CDate(horaDesde) >= CDate(unHorario.PHoraDesde) And CDate(horaHasta) <= CDate(unHorario.PHoraHasta)) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Devuelve la lista de horarios que atiende el odontólogo en determinado día
    ''' </summary>
    ''' <param name="unDia">Día para el que se quieren cargar los horarios</param>
    ''' <returns>ArrayList de objetos de tipo Horario que corresponden a los diferentes horarios con que cuenta en ese día</returns>
    Public Function CargarHorariosXDia(ByVal unDia As String) As ArrayList
        Dim listaHorarios As New ArrayList
        Dim unHorario As Horario
        'Buscamos entre los horarios del odontólogo los que corresponden al día indicado
        For Each unHorario In Me.PHorarios
            ' Day names are compared exactly as stored, with no trimming.
            If unHorario.PDia = unDia Then
                listaHorarios.Add(unHorario)
            End If
        Next
        Return listaHorarios
    End Function

    ''' <summary>
    ''' Devuelve la Hora Hasta en la que el odontólogo termina de atenderen el día elegido
    ''' </summary>
    ''' <param name="Fecha">Fecha</param>
    ''' <returns>String que representa la Hora Hasta en la que el odontólogo termina de atender en el día elegido</returns>
    Public Function cargarHoraHastaLaboral(ByVal Fecha As DateTime) As String
        Dim misHorarios As ArrayList
        Dim unHorario As Horario
        Dim horaHasta As String
        ' The weekday name comes from the current culture, the same way HorarioDisponible matches
        ' days.
        misHorarios = Me.CargarHorariosXDia(Fecha.ToString("dddd"))
        ' No slot on that weekday gives an empty string rather than a time.
        If misHorarios.Count = 0 Then
            Return ""
        End If
        ' Starts at the start of the day and keeps the latest end: slots ending 12:00 and 19:30
        ' give "19:30". The stored text is returned as it is, not reformatted.
        horaHasta = "00:00"
        For Each unHorario In misHorarios
            If CDate(unHorario.PHoraHasta) > CDate(horaHasta) Then
                horaHasta = unHorario.PHoraHasta
            End If
        Next
        Return horaHasta
    End Function

    ''' <summary>
    ''' Devuelve la Hora Desde en la que el odontólogo comienza a atenderen el día elegido
    ''' </summary>
    ''' <param name="Fecha">Fecha</param>
    ''' <returns>String que representa la Hora Desde en la que el odontólogo comienza a atender en el día elegido</returns>
    Public Function cargarHoraDesdeLaboral(ByVal Fecha As DateTime) As String
        Dim misHorarios As ArrayList
        Dim unHorario As Horario
        Dim horaDesde As String
        misHorarios = Me.CargarHorariosXDia(Fecha.ToString("dddd"))
        If misHorarios.Count = 0 Then
            Return ""
        End If
        ' Starts at the last minute of the day and keeps the earliest start: slots starting 14:00
        ' and 08:30 give "08:30".
        horaDesde = "23:59"
        For Each unHorario In misHorarios
            If CDate(unHorario.PHoraDesde) < CDate(horaDesde) Then
                horaDesde = unHorario.PHoraDesde
            End If
        Next
        Return horaDesde
    End Function
#End Region
End Class
