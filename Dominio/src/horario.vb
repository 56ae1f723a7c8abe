Imports EntidadesDeNegocio
''' <summary>
''' Pairs a weekday name and a from/to time text with an Odontologo. It converts itself to and from
''' a one-row typed DSHorario and hands saving, changing and deleting to Datos.PHorario.
''' </summary>
Public Class Horario
    Private IdHorario As Integer
    Private Dia As String
    Private HoraDesde As String
    Private HoraHasta As String
    Private Orden As Integer
    Private UnOdontologo As Odontologo

    ''' <summary>
    ''' The constructor matches these lowercase, accented names exactly, so Lunes or miercoles gets
    ''' no order.
    ''' </summary>
    Public Shared LUNES As String = "lunes"
    Public Shared MARTES As String = "martes"
    Public Shared MIERCOLES As String = "miércoles"
    Public Shared JUEVES As String = "jueves"
    Public Shared VIERNES As String = "viernes"
    Public Shared SABADO As String = "sábado"
    Public Shared DOMINGO As String = "domingo"

#Region "Propiedades"

    Public Property PIdHorario() As Integer
        Get
            Return IdHorario
        End Get
        Set(ByVal value As Integer)
            IdHorario = value
        End Set
    End Property

    Public Property PDia() As String
        Get
            Return Dia
        End Get
        Set(ByVal value As String)
            Dia = value
        End Set
    End Property

    Public Property PHoraDesde() As String
        Get
            Return HoraDesde
        End Get
        Set(ByVal value As String)
            HoraDesde = value
        End Set
    End Property

    Public Property PHoraHasta() As String
        Get
            Return HoraHasta
        End Get
        Set(ByVal value As String)
            HoraHasta = value
        End Set
    End Property

    Public Property POrden() As Integer
        Get
            Return Orden
        End Get
        Set(ByVal value As Integer)
            Orden = value
        End Set
    End Property

    Public Property PUnOdontologo() As Odontologo
        Get
            Return UnOdontologo
        End Get
        Set(ByVal value As Odontologo)
            UnOdontologo = value
        End Set
    End Property

#End Region

#Region "Constructores"

    Sub New()
        ' Creating a placeholder Odontologo means PUnOdontologo is never Nothing here, so
        ' FromDataSet can set its id directly.
        UnOdontologo = New Odontologo
    End Sub

    Sub New(ByVal dia As String, ByVal horaDesde As String, ByVal horaHasta As String, ByVal unOdontologo As Odontologo)
        ' Runs the empty constructor first for its placeholder Odontologo, which the argument then
        ' replaces.
        Me.New()
        PDia = dia
        PHoraDesde = horaDesde
        PHoraHasta = horaHasta
        Me.UnOdontologo = unOdontologo

        ' Orden follows the week from lunes as 1 to domingo as 7, so viernes gives 5. A day that
        ' matches none of the constants keeps the Integer default 0.
        If PDia = LUNES Then
            Orden = 1
        ElseIf PDia = MARTES Then
            Orden = 2
        ElseIf PDia = MIERCOLES Then
            Orden = 3
        ElseIf PDia = JUEVES Then
            Orden = 4
        ElseIf PDia = VIERNES Then
            Orden = 5
        ElseIf PDia = SABADO Then
            Orden = 6
        ElseIf PDia = DOMINGO Then
            Orden = 7
        End If
    End Sub

#End Region

#Region "Métodos de Gestión"

    Function Guardar() As Boolean
        Dim unPersisitenteHorario As New Datos.PHorario
        ' The id returned by PHorario.Guardar is kept in PIdHorario; True is returned whenever the
        ' call returns.
        PIdHorario = unPersisitenteHorario.Guardar(ToDataSet)
        Return True
    End Function

    Function Modificar() As Boolean
        Dim unPersisitenteHorario As New Datos.PHorario
        Return unPersisitenteHorario.Modificar(ToDataSet)
    End Function

    Function Eliminar() As Boolean
        Dim unPersisitenteHorario As New Datos.PHorario
        Return unPersisitenteHorario.Eliminar(ToDataSet)
    End Function

    ''' <summary>
    ''' Builds a fresh DSHorario holding exactly one row from the current values. Only the
    ''' Odontologo's id is stored, so PUnOdontologo must be set.
    ''' </summary>
    Function ToDataSet() As DataSet

        Dim unHorarios As New DSHorario
        Dim unHorarioRow As DSHorario.HorariosRow

        unHorarioRow = unHorarios.Horarios.NewHorariosRow
        With unHorarioRow
            .IdHorario = PIdHorario
            .Dia = PDia
            .HoraDesde = PHoraDesde
            .HoraHasta = PHoraHasta
            .Orden = POrden
            .IdOdontologo = PUnOdontologo.PIdOdontologo
        End With

        unHorarios.Horarios.Rows.Add(unHorarioRow)

        Return unHorarios
    End Function

    ''' <summary>
    ''' The DataSet must really be a DSHorario for the conversion to succeed, and Indice must name
    ''' an existing row. An empty Horarios table leaves the object unchanged.
    ''' </summary>
    Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)

        Dim unHorarios As DSHorario = Objeto

        If unHorarios.Horarios.Rows.Count > 0 Then
            Dim unHorariosRow As DSHorario.HorariosRow
            unHorariosRow = unHorarios.Horarios.Rows(Indice)
            PIdHorario = unHorariosRow.IdHorario
            PDia = unHorariosRow.Dia
            PHoraDesde = unHorariosRow.HoraDesde
            HoraHasta = unHorariosRow.HoraHasta
            Orden = unHorariosRow.Orden
            PUnOdontologo.PIdOdontologo = unHorariosRow.IdOdontologo
        End If

    End Sub

    Public Overrides Function ToString() As String
        Return PDia & " " & PHoraDesde & "-" & PHoraHasta
    End Function

    Public Function CargarHorariosXOdontologo(ByVal idOdontologo As Integer) As ArrayList

        Dim unosHorarios As DSHorario
        Dim unHorarioRow As DSHorario.HorariosRow
        Dim co As New ArrayList
        Dim i As Integer
        Dim unPersistenteHorario As New Datos.PHorario
        unosHorarios = unPersistenteHorario.CargarHorariosXOdontologo(idOdontologo)

        i = 0
        ' For Each yields rows, not positions, so i keeps the matching index for FromDataSet. Each
        ' Horario gets its own Odontologo carrying only the id.
        For Each unHorarioRow In unosHorarios.Horarios.Rows
            Dim unHorario As New Horario
            unHorario.FromDataSet(unosHorarios, i)

            co.Add(unHorario)
            unHorario = Nothing
            i += 1
        Next

        Return co
    End Function

#End Region

End Class
