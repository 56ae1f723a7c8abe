Imports EntidadesDeNegocio

''' <summary>
''' An appointment (Cita) as a domain object. Each load or save goes through a new Datos.PCita,
''' which gets and returns the typed DSCita dataset. ToDataSet and FromDataSet convert between this
''' object's fields and one Citas row.
''' </summary>
Public Class Cita
#Region "Atributos"
    Private IdCita As Integer
    Private Fecha As DateTime
    Private HoraDesde As String
    Private HoraHasta As String
    Private FechaCreacion As DateTime
    Private HoraCreacion As String
    ''' <summary>
    ''' Created by the default constructor so that FromDataSet can set PIdOdontologo on it directly.
    ''' ToDataSet reads PIdOdontologo from it, so setting it to Nothing makes ToDataSet throw.
    ''' </summary>
    Private UnOdontologo As Odontologo
    Private Observaciones As String
    Private Asistencia As String
    ''' <summary>
    ''' These are the values Asistencia is meant to hold. CitaPaciente's full constructor always
    ''' passes ASISTIO. They are shared fields rather than constants, so any code can reassign them.
    ''' </summary>
    Public Shared ASISTIO As String = "Asistió"
    Public Shared FALTO As String = "Faltó"
    Public Shared FALTOSINAVISO As String = "Faltó sin aviso"
    Private Color As Integer
#End Region
#Region "Propiedades"
    Public Property PIdCita() As Integer
        Get
            Return IdCita
        End Get
        Set(ByVal value As Integer)
            IdCita = value
        End Set
    End Property


    Public Property PFecha() As DateTime
        Get
            Return Fecha
        End Get
        Set(ByVal value As DateTime)
            Fecha = value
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

    Public Property PFechaCreacion() As DateTime
        Get
            Return FechaCreacion
        End Get
        Set(ByVal value As DateTime)
            FechaCreacion = value
        End Set
    End Property

    Public Property PHoraCreacion() As String
        Get
            Return HoraCreacion
        End Get
        Set(ByVal value As String)
            HoraCreacion = value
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

    Public Property PObservaciones() As String
        Get
            Return Observaciones
        End Get
        Set(ByVal value As String)
            Observaciones = value
        End Set
    End Property

    Public Property Pasistencia() As String
        Get
            Return Asistencia
        End Get
        Set(ByVal value As String)
            Asistencia = value
        End Set
    End Property


    Public Property PColor() As Integer
        Get
            Return Color
        End Get
        Set(ByVal value As Integer)
            Color = value
        End Set
    End Property

#End Region
#Region "Constructores"
    Public Sub New()
        UnOdontologo = New Odontologo()
    End Sub
    Public Sub New(ByVal fecha As DateTime, ByVal horaDesde As String, ByVal horaHasta As String, ByVal fechaCreacion As DateTime, _
                   ByVal horaCreacion As String, ByVal unOdontologo As Odontologo, ByVal observaciones As String, ByVal asistencia As String, ByVal color As Integer)
        ' The default constructor runs first and creates an Odontologo, which the unOdontologo
        ' argument then replaces. IdCita is not a parameter, so it stays 0 until Guardar or
        ' FromDataSet sets it.
        Me.New()
        Me.PFecha = fecha
        Me.PHoraDesde = horaDesde
        Me.PHoraHasta = horaHasta
        Me.PFechaCreacion = fechaCreacion
        Me.PHoraCreacion = horaCreacion
        Me.PUnOdontologo = unOdontologo
        Me.PObservaciones = observaciones
        Me.Pasistencia = asistencia
        Me.PColor = color
    End Sub

#End Region

#Region "Metodos"

    Public Overridable Function Guardar() As Boolean
        'Se crea/instancia una persistencia de cita, se llama a guardar y se le pasa el DataSet
        Dim MiPCita As New Datos.PCita
        ' The id that PCita.Guardar returns becomes this object's id. CitaPaciente.Guardar relies
        ' on this, because its ToDataSet runs afterwards and copies PIdCita into the patient link
        ' row. The method returns True whatever the persistence layer returns.
        Me.PIdCita = MiPCita.Guardar(Me.ToDataSet())
        Return True
    End Function

    Public Overridable Function Modificar() As Boolean
        'Se crea/instancia una persistencia de cita, se llama a modificar y se le pasa el DataSet
        Dim MiPCita As New Datos.PCita
        ' Any nonzero count from the persistence layer counts as success, so zero means nothing
        ' was changed.
        Return MiPCita.Modificar(Me.ToDataSet()) <> 0
    End Function

    Public Overridable Function Eliminar() As Boolean
        'Se crea/instancia una persistencia de cita, se llama a eliminar y se le pasa el DataSet
        Dim MiPCita As New Datos.PCita
        Return MiPCita.Eliminar(Me.ToDataSet()) <> 0
    End Function

    Public Function MarcarAsistencia(ByVal id_Cita As Integer, ByVal asistencia As String) As Boolean
        Dim Persistencia As New Datos.PCita

        ' Works only from the two arguments and never reads or updates this instance's fields, so
        ' Pasistencia here keeps its old value.
        Return Persistencia.MarcarAsistencia(id_Cita, asistencia)

    End Function

    ''' <summary>
    ''' Builds a new DSCita holding exactly one Citas row with every field of this object. An
    ''' unsaved appointment carries IdCita 0. The odontologist is written as its id only.
    ''' </summary>
    Public Overridable Function ToDataSet() As DataSet
        Dim DataSet As New DSCita
        Dim Row As DSCita.CitasRow

        Row = DataSet.Citas.NewCitasRow

        With Row
            .IdCita = Me.PIdCita
            .Fecha = Me.PFecha
            .HoraDesde = Me.PHoraDesde
            .HoraHasta = Me.PHoraHasta
            .IdOdontologo = Me.PUnOdontologo.PIdOdontologo
            .FechaCreacion = Me.PFechaCreacion
            .HoraCreacion = Me.PHoraCreacion
            .Observaciones = Me.PObservaciones
            .Asistencia = Me.Pasistencia
            .Color = Me.PColor

        End With
        DataSet.Citas.Rows.Add(Row)
        Return DataSet
    End Function

    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)

        Dim Registro As DSCita.CitasRow
        Dim DataSet As DSCita

        ' Any DataSet that is not a DSCita throws InvalidCastException here.
        DataSet = CType(Objeto, DSCita)

        ' On an empty Citas table the object is left unchanged. Indice must be below the row
        ' count, or the row lookup throws.
        If DataSet.Citas.Rows.Count > 0 Then

            Registro = CType(DataSet.Citas.Rows(Indice), DSCita.CitasRow)

            ' Se completan las propiedades de la cita
            Me.PIdCita = Registro.IdCita
            Me.PFecha = Registro.Fecha
            Me.PHoraDesde = Registro.HoraDesde
            Me.PHoraHasta = Registro.HoraHasta
            ' Only the id is copied into the existing Odontologo, so its other properties keep
            ' whatever they held before.
            Me.PUnOdontologo.PIdOdontologo = Registro.IdOdontologo
            Me.PFechaCreacion = Registro.FechaCreacion
            Me.PHoraCreacion = Registro.HoraCreacion
            Me.PObservaciones = Registro.Observaciones
            Me.Pasistencia = Registro.Asistencia
            Me.Color = Registro.Color
        End If
    End Sub


    Public Overrides Function ToString() As String
        ' Produces the short date, a space and the hour range, for example "<short date>
        ' 9:00-9:30".
        Return Me.PFecha.ToShortDateString & " " & Me.PHoraDesde & "-" & Me.PHoraHasta
    End Function

    ''' <summary>
    ''' Uses no state of this instance and only acts as a loader.
    ''' </summary>
    Public Function CargarCitaXId(ByVal idCita As Integer) As Cita
        'SE INSTANCIA EL PERSISTENTE DE Cita
        Dim MiPCita As New Datos.PCita
        Dim dsSiniestros As DSCita
        Dim siniestro As Cita


        dsSiniestros = MiPCita.CargarCitaXId(idCita)

        ' Exactly one row in both tables means the appointment has a patient, so a CitaPaciente is
        ' built. Exactly one Citas row on its own gives a plain Cita. Zero rows, or more than one,
        ' returns Nothing.
        If dsSiniestros.CITA_PACIENTES.Rows.Count = 1 And dsSiniestros.Citas.Rows.Count = 1 Then
            siniestro = New CitaPaciente
            siniestro.FromDataSet(dsSiniestros, 0)
            Return siniestro
        ElseIf dsSiniestros.Citas.Rows.Count = 1 Then
            siniestro = New Cita
            siniestro.FromDataSet(dsSiniestros, 0)
            Return siniestro
        Else
            Return Nothing
        End If

    End Function


    Public Function CargarCitasXOdontologoXFecha(ByVal unOdontologo As Odontologo, ByVal fecha As DateTime) As System.Collections.ArrayList
        Dim MiPCita As New Datos.PCita
        Dim dsCitas As DSCita
        Dim row As DSCita.CitasRow
        Dim i As Integer
        Dim MiCita As Cita
        Dim lista As New System.Collections.ArrayList

        dsCitas = MiPCita.CargarCitasXOdontologoXFecha(unOdontologo.PIdOdontologo, fecha)
        ' The row variable is used only to count the rows. i keeps the position that FromDataSet
        ' reads, so each row produces one new Cita in table order. An empty result gives an empty
        ' list. Patients are not loaded, because plain Cita objects are created.
        i = 0
        For Each row In dsCitas.Citas.Rows
            MiCita = New Cita()
            MiCita.FromDataSet(dsCitas, i)
            lista.Add(MiCita)
            MiCita = Nothing
            i = i + 1
        Next
        Return lista
    End Function

    Public Function CargarCitasXOdontologo(ByVal unOdontologo As Odontologo) As System.Collections.ArrayList
        Dim MiPCita As New Datos.PCita
        Dim dsCitas As DSCita
        Dim row As DSCita.CitasRow
        Dim i As Integer
        Dim MiCita As Cita
        Dim lista As New System.Collections.ArrayList

        ' Same row-to-object loop as CargarCitasXOdontologoXFecha, filtered only by the
        ' odontologist's id.
        dsCitas = MiPCita.CargarCitasXOdontologo(unOdontologo.PIdOdontologo)
        i = 0
        For Each row In dsCitas.Citas.Rows
            MiCita = New Cita()
            MiCita.FromDataSet(dsCitas, i)
            lista.Add(MiCita)
            MiCita = Nothing
            i = i + 1
        Next
        Return lista
    End Function

    Public Function CargarCitasXPaciente(ByVal idPaciente As Integer) As System.Collections.ArrayList
        Dim MiPCita As New Datos.PCita
        Dim dsCitas As DSCita
        Dim row As DSCita.CitasRow
        Dim i As Integer
        Dim MiCita As Cita
        Dim lista As New System.Collections.ArrayList

        ' Same loop, filtered by patient id. The items are still plain Cita objects, without the
        ' patient link.
        dsCitas = MiPCita.CargarCitasXPaciente(idPaciente)
        i = 0
        For Each row In dsCitas.Citas.Rows
            MiCita = New Cita()
            MiCita.FromDataSet(dsCitas, i)
            lista.Add(MiCita)
            MiCita = Nothing
            i = i + 1
        Next
        Return lista
    End Function

    Public Function CargarCitasParaAgenda(ByVal unOdontologo As Odontologo, ByVal todaLaAgenda As Boolean) As DataSet
        Dim MiPCita As New Datos.PCita
        Dim ds As DataSet


        ' Returns the persistence dataset as it is, with no conversion to Cita objects.
        ds = MiPCita.CargarCitasParaAgenda(unOdontologo.PIdOdontologo, todaLaAgenda)

        Return ds
    End Function



    Public Function CargarCitasXOdontologoXFechaParaExportar(ByVal UnOdontologo As Odontologo, ByVal fechaDesde As Date, ByVal fechaHasta As Date) As System.Collections.ArrayList
        Dim MiPCita As New Datos.PCita
        Dim dsCitas As DSCita
        Dim row As DSCita.CitasRow
        Dim i As Integer
        Dim MiCita As Cita
        Dim lista As New System.Collections.ArrayList

        ' Both range limits are passed through unchanged. Any meaning of inclusive or exclusive
        ' ends comes from the persistence layer.
        dsCitas = MiPCita.CargarCitasXOdontologoXFechaParaExportar(UnOdontologo.PIdOdontologo, fechaDesde, fechaHasta)
        i = 0
        For Each row In dsCitas.Citas.Rows
            MiCita = New Cita()
            MiCita.FromDataSet(dsCitas, i)
            lista.Add(MiCita)
            MiCita = Nothing
            i = i + 1
        Next
        Return lista
    End Function


#End Region

End Class

''' <summary>
''' An appointment tied to a patient. The link is stored as a second row in the CITA_PACIENTES table
''' of the same DSCita, and that row shares IdCita with the Citas row.
''' </summary>
Public Class CitaPaciente
    Inherits Cita
#Region "Atributos"
    Private UnPaciente As Paciente
#End Region
#Region "Propiedades"
    Public Property PUnPaciente() As Paciente
        Get
            Return UnPaciente
        End Get
        Set(ByVal value As Paciente)
            UnPaciente = value
        End Set
    End Property

#End Region
#Region "Constructores"
    Public Sub New()
        MyBase.New()
        UnPaciente = New Paciente()
    End Sub

    Public Sub New(ByVal fecha As DateTime, ByVal horaDesde As String, ByVal horaHasta As String, ByVal fechaCreacion As DateTime, _
                   ByVal horaCreacion As String, ByVal unPaciente As Paciente, ByVal unOdontologo As Odontologo, ByVal observaciones As String, ByVal color As Integer)
        ' No asistencia parameter exists here, so a new patient appointment always starts as
        ' Cita.ASISTIO.
        MyBase.New(fecha, horaDesde, horaHasta, fechaCreacion, horaCreacion, unOdontologo, observaciones, Cita.ASISTIO, color)
        PUnPaciente = unPaciente
    End Sub
#End Region

#Region "Metodos"

    Overrides Function Guardar() As Boolean

        'Se guarda la cita y luego se crea/instancia una persistencia de cita de paciente, se llama a guardar y se le pasa el DataSet
        MyBase.Guardar()
        Dim MiPCitaPaciente As New Datos.PCitaPaciente
        Return MiPCitaPaciente.Guardar(Me.ToDataSet()) <> 0

    End Function

    Overrides Function Modificar() As Boolean

        'Se modifica la cita y luego se crea/instancia una persistencia de cita de paciente, se llama a modificar y se le pasa el DataSet
        MyBase.Modificar()
        Dim MiPCitaPaciente As New Datos.PCitaPaciente
        Return MiPCitaPaciente.Modificar(Me.ToDataSet()) <> 0

    End Function

    Overrides Function Eliminar() As Boolean

        'Se elimina la cita y luego se crea/instancia una persistencia de cita de paciente, se llama a eliminar y se le pasa el DataSet
        MyBase.Eliminar()
        Dim MiPCitaPaciente As New Datos.PCitaPaciente
        Return MiPCitaPaciente.Eliminar(Me.ToDataSet()) <> 0

    End Function

    ''' <summary>
    ''' Repeats the base Citas row, then adds one CITA_PACIENTES row with the same IdCita.
    ''' PUnPaciente must not be Nothing, or reading PIdPaciente throws.
    ''' </summary>
    Overrides Function ToDataSet() As DataSet
        Dim DataSet As New DSCita
        Dim Row As DSCita.CitasRow
        Dim Row2 As DSCita.CITA_PACIENTESRow

        Row = DataSet.Citas.NewCitasRow

        With Row
            .IdCita = Me.PIdCita
            .Fecha = Me.PFecha
            .HoraDesde = Me.PHoraDesde
            .HoraHasta = Me.PHoraHasta
            .IdOdontologo = Me.PUnOdontologo.PIdOdontologo
            .FechaCreacion = Me.PFechaCreacion
            .HoraCreacion = Me.PHoraCreacion
            .Observaciones = Me.PObservaciones
            .Asistencia = Me.Pasistencia
            .Color = Me.PColor
        End With
        DataSet.Citas.Rows.Add(Row)

        Row2 = DataSet.CITA_PACIENTES.NewCITA_PACIENTESRow

        With Row2
            .IdCita = Me.PIdCita
            .IdPaciente = Me.PUnPaciente.PIdPaciente
        End With
        DataSet.CITA_PACIENTES.Rows.Add(Row2)

        Return DataSet
    End Function

    Overrides Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        ' The base fills the appointment fields from the Citas row at the same Indice. This
        ' assumes both tables list matching appointments in the same order.
        MyBase.FromDataSet(Objeto, Indice)
        Dim Registro2 As DSCita.CITA_PACIENTESRow
        Dim DataSet As DSCita

        DataSet = CType(Objeto, DSCita)

        If DataSet.CITA_PACIENTES.Rows.Count > 0 Then

            Registro2 = CType(DataSet.CITA_PACIENTES.Rows(Indice), DSCita.CITA_PACIENTESRow)
            ' Se completan las propiedades del paciente de la cita
            Me.PUnPaciente.PIdPaciente = Registro2.IdPaciente
            ' A link id of zero or less leaves the id read from the Citas row in place.
            If Registro2.IdCita > 0 Then
                Me.PIdCita = Registro2.IdCita
            End If
        End If
    End Sub

    Public Function CargarCitasPacientesPorListaDeCitas(ByVal listaCitas As System.Collections.ArrayList) As System.Collections.ArrayList

        Dim dsCitas As DSCita
        Dim row As DSCita.CITA_PACIENTESRow
        Dim i As Integer
        Dim MiCitaPaciente As CitaPaciente
        Dim lista As New System.Collections.ArrayList
        Dim listaIdsCitas As New System.Collections.ArrayList
        Dim MiCita As Cita

        ' Only the ids are collected, so any Cita or subclass can be passed. All of them are
        ' fetched with a single persistence call.
        For Each MiCita In listaCitas
            listaIdsCitas.Add(MiCita.PIdCita)
        Next

        Dim MiPCita As New Datos.PCitaPaciente
        dsCitas = MiPCita.CargarCitasPacientesPorListaDeCitas(listaIdsCitas)
        i = 0
        ' One CitaPaciente is built for each link row. Because FromDataSet reads Citas at the same
        ' index whenever that table has rows, Citas must be either empty or at least as long as
        ' CITA_PACIENTES.
        For Each row In dsCitas.CITA_PACIENTES.Rows
            MiCitaPaciente = New CitaPaciente()
            MiCitaPaciente.FromDataSet(dsCitas, i)
            lista.Add(MiCitaPaciente)
            MiCitaPaciente = Nothing
            i = i + 1
        Next
        Return lista
    End Function

#End Region

End Class
