' Holds one patient record in memory: contact details, clinical texts, five parent and
' extra-information texts, and links to a Convenio, an Odontologo and a Plan. It maps that record
' to and from the Pacientes table of a DSPaciente typed DataSet. Guardar, Modificar and Eliminar
' each build a one-row DSPaciente with ToDataSet and hand it to a new PPaciente. Cargar fills the
' current instance from the database, while the other loaders leave the instance they are called
' on alone and return new Paciente objects, one per returned row, each filled by FromDataSet. Only
' the ids of the Convenio and Odontologo travel through the DataSet, and the Plan is neither
' written nor read there.
Imports Datos
Imports EntidadesDeNegocio

Public Class Paciente
    ''' <summary>
    ''' Most fields below have a matching P-prefixed property and are copied to or from the column
    ''' of the same name in ToDataSet and FromDataSet. TomaMedicamentosr maps to column
    ''' TomaMedicamentos, and UnConvenio and UnOdontologo travel only as IdConvenio and
    ''' IdOdontologo.
    ''' </summary>
    Private IdPaciente As Integer
    Private Nombre As String
    Private Apellido As String
    Private Ci As String
    Private Telefono As String
    Private Celular As String
    Private Direccion As String
    Private Mail As String
    ''' <summary>
    ''' ToDataSet passes this on through ToShortDateString, which drops any time of day and formats
    ''' the date by the current culture.
    ''' </summary>
    Private FechaNac As Date
    Private AlteracionesSistemicas As String
    Private TomaMedicamentosr As String
    Private AlteracionesMusculares As String
    Private AlteracionesArticulares As String
    Private ExamenExtrabucal As String
    Private EstadoGingivoPeriodonta As String
    Private EstadoOclusion As String
    Private Protesis As String
    ''' <summary>
    ''' If this is Nothing when ToDataSet runs, ToDataSet puts a new Convenio here. FromDataSet
    ''' writes into the existing object instead, so it must be non-Nothing when loading.
    ''' </summary>
    Private UnConvenio As Convenio
    Private EnviarSMS As Boolean
    Private Pin As String
    Private FichaRX As String
    Private UnOdontologo As Odontologo
    ''' <summary>
    ''' Set only through PFoto or FromDataSet, since neither constructor assigns it, so a patient
    ''' built by the long constructor has no Foto until one is set.
    ''' </summary>
    Private Foto As String


    Public Property PFoto() As String
        Get
            Return Me.Foto
        End Get
        Set(ByVal value As String)
            Me.Foto = value
        End Set
    End Property
    
    ''' <summary>
    ''' Created by the default constructor and reachable through pPlan. ToDataSet and FromDataSet
    ''' neither write nor read it, so saving or loading a Paciente does not carry its plan.
    ''' </summary>
    Private UnPlan As Plan


    Public Property pPlan() As Plan
        Get
            Return UnPlan
        End Get
        Set(ByVal value As Plan)
            UnPlan = value
        End Set
    End Property


    Private NomPadre As String
    Private NomMadre As String
    Private ContactoPadre As String
    Private ContactoMadre As String
    Private InfoAdicional As String

    Public Property PNomPadre() As String
        Get
            Return NomPadre
        End Get
        Set(ByVal value As String)
            NomPadre = value
        End Set
    End Property

    Public Property PNomMadre() As String
        Get
            Return NomMadre
        End Get
        Set(ByVal value As String)
            NomMadre = value
        End Set
    End Property

    Public Property PContactoPadre() As String
        Get
            Return ContactoPadre
        End Get
        Set(ByVal value As String)
            ContactoPadre = value
        End Set
    End Property

    Public Property PContactoMadre() As String
        Get
            Return ContactoMadre
        End Get
        Set(ByVal value As String)
            ContactoMadre = value
        End Set
    End Property

    Public Property PInfoAdicional() As String
        Get
            Return InfoAdicional
        End Get
        Set(ByVal value As String)
            InfoAdicional = value
        End Set
    End Property

    ''' <summary>
    ''' Guardar overwrites this with the value PPaciente.Guardar returns. Equals compares patients
    ''' by this alone, and Cargar sets it before building the DataSet it sends.
    ''' </summary>
    Public Property PIdPaciente() As Integer
        Get
            Return IdPaciente
        End Get
        Set(ByVal value As Integer)
            Me.IdPaciente = value
        End Set
    End Property

    Public Property PUnConvenio() As Convenio
        Get
            Return UnConvenio
        End Get
        Set(ByVal value As Convenio)
            UnConvenio = value
        End Set
    End Property

    Public Property PCelular() As String
        Get
            Return Celular
        End Get
        Set(ByVal value As String)
            Celular = value
        End Set
    End Property

    Public Property PNombre() As String
        Get
            Return Nombre
        End Get
        Set(ByVal value As String)
            Nombre = value
        End Set
    End Property

    Public Property PDireccion() As String
        Get
            Return Direccion
        End Get
        Set(ByVal value As String)
            Direccion = value
        End Set
    End Property

    Public Property PApellido() As String
        Get
            Return Apellido
        End Get
        Set(ByVal value As String)
            Apellido = value
        End Set
    End Property

    Public Property PCi() As String
        Get
            Return Ci
        End Get
        Set(ByVal value As String)
            Ci = value
        End Set
    End Property

    Public Property PTelefono() As String
        Get
            Return Telefono
        End Get
        Set(ByVal value As String)
            Telefono = value
        End Set
    End Property

    Public Property PMail() As String
        Get
            Return Mail
        End Get
        Set(ByVal value As String)
            Mail = value
        End Set
    End Property

    Public Property PFechaNac() As Date
        Get
            Return FechaNac
        End Get
        Set(ByVal value As Date)
            FechaNac = value
        End Set
    End Property

    Public Property PAlteracionesSistemicas() As String
        Get
            Return AlteracionesSistemicas
        End Get
        Set(ByVal value As String)
            AlteracionesSistemicas = value
        End Set
    End Property

    Public Property PTomaMedicamentosr() As String
        Get
            Return TomaMedicamentosr
        End Get
        Set(ByVal value As String)
            TomaMedicamentosr = value
        End Set
    End Property

    Public Property PAlteracionesMusculares() As String
        Get
            Return AlteracionesMusculares
        End Get
        Set(ByVal value As String)
            AlteracionesMusculares = value
        End Set
    End Property

    Public Property PAlteracionesArticulares() As String
        Get
            Return AlteracionesArticulares
        End Get
        Set(ByVal value As String)
            AlteracionesArticulares = value
        End Set
    End Property

    Public Property PExamenExtrabucal() As String
        Get
            Return ExamenExtrabucal
        End Get
        Set(ByVal value As String)
            ExamenExtrabucal = value
        End Set
    End Property

    Public Property PEstadoGingivoPeriodonta() As String
        Get
            Return EstadoGingivoPeriodonta
        End Get
        Set(ByVal value As String)
            EstadoGingivoPeriodonta = value
        End Set
    End Property

    Public Property PEstadoOclusion() As String
        Get
            Return EstadoOclusion
        End Get
        Set(ByVal value As String)
            EstadoOclusion = value
        End Set
    End Property

    Public Property PProtesis() As String
        Get
            Return Protesis
        End Get
        Set(ByVal value As String)
            Protesis = value
        End Set
    End Property

    Public Property PEnviarSMS() As Boolean
        Get
            Return EnviarSMS
        End Get
        Set(ByVal value As Boolean)
            EnviarSMS = value
        End Set
    End Property

    Public Property PPin() As String
        Get
            Return Pin
        End Get
        Set(ByVal value As String)
            Pin = value
        End Set
    End Property

    Public Property PFichaRX() As String
        Get
            Return FichaRX
        End Get
        Set(ByVal value As String)
            FichaRX = value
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


    ''' <summary>
    ''' Creating the three linked objects lets FromDataSet set ids on UnConvenio and UnOdontologo,
    ''' and lets ToDataSet read PIdOdontologo, on a fresh instance. Every loader that returns new
    ''' patients builds them through this constructor.
    ''' </summary>
    Public Sub New()
        UnConvenio = New Convenio()
        UnOdontologo = New Odontologo()
        UnPlan = New Plan()
    End Sub

    'Constructor con nuevos campos
    Public Sub New(ByVal nombre As String, ByVal apellido As String, ByVal ci As String, ByVal celular As String, ByVal direccion As String, ByVal telefono As String, ByVal mail As String, ByVal fechaNac As Date, ByVal alteracionesSistemicas As String, ByVal tomaMedicamentosr As String, ByVal alteracionesMusculares As String, ByVal alteracionesArticulares As String, ByVal examenExtrabucal As String, ByVal estadoGingivoPeriodonta As String, ByVal estadoOclusion As String, ByVal protesis As String, ByVal unConveio As Convenio, ByVal enviarSMS As Boolean, ByVal pin As String, ByVal fichaRX As String, ByVal unOdontologo As Odontologo, ByVal NomPadre As String, ByVal NomMadre As String, ByVal ContactoPadre As String, ByVal ContactoMadre As String, ByVal Infoadicional As String)
        ' VB requires Me.New() to be the first statement. It builds the default linked objects,
        ' then unConveio and unOdontologo replace the Convenio and Odontologo while the default
        ' Plan stays. IdPaciente remains 0 and Foto remains Nothing.
        Me.New()
        Me.Nombre = nombre
        Me.Apellido = apellido
        Me.Ci = ci
        Me.Telefono = telefono
        Me.Mail = mail
        Me.Celular = celular
        Me.Direccion = direccion
        Me.FechaNac = fechaNac
        Me.AlteracionesSistemicas = alteracionesSistemicas
        Me.TomaMedicamentosr = tomaMedicamentosr
        Me.AlteracionesMusculares = alteracionesMusculares
        Me.AlteracionesArticulares = alteracionesArticulares
        Me.ExamenExtrabucal = examenExtrabucal
        Me.EstadoGingivoPeriodonta = estadoGingivoPeriodonta
        Me.EstadoOclusion = estadoOclusion
        Me.Protesis = protesis
        Me.UnConvenio = unConveio
        Me.EnviarSMS = enviarSMS
        Me.Pin = pin
        Me.FichaRX = fichaRX
        Me.UnOdontologo = unOdontologo
        Me.NomMadre = NomMadre
        Me.NomPadre = NomPadre
        Me.ContactoPadre = ContactoPadre
        Me.ContactoMadre = ContactoMadre
        Me.InfoAdicional = Infoadicional
    End Sub

    Public Function Guardar() As Boolean
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        ' The value returned by PPaciente.Guardar becomes this patient's id, so later ToDataSet
        ' rows carry it. The method returns True whenever that call completes, so problems surface
        ' only as exceptions.
        PIdPaciente = pacientesBD.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        ' Assigning to the function name sets the return value, so the result is exactly the
        ' Boolean PPaciente.Modificar gives for a row built from the current fields.
        Modificar = pacientesBD.Modificar(Me.ToDataSet)
    End Function

    Public Function Eliminar() As Boolean
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        ' The whole row is sent, not just the id, and PPaciente.Eliminar's Boolean is returned
        ' unchanged.
        Eliminar = pacientesBD.Eliminar(Me.ToDataSet)
    End Function

    'Construir el DataSet
    Public Function ToDataSet() As System.Data.DataSet
        Dim DS As DSPaciente
        DS = New DSPaciente()
        Dim FILA As DSPaciente.PacientesRow
        ' NewPacientesRow gives a row with the table's schema that is not yet part of the table.
        ' It is filled first and added only at the end.
        FILA = DS.Pacientes.NewPacientesRow()
        With FILA
            .IdPaciente = Me.IdPaciente
            .Nombre = Me.Nombre
            .Apellido = Me.Apellido
            .Ci = Me.Ci
            .Telefono = Me.Telefono
            .Celular = Me.Celular
            .Direccion = Me.Direccion
            .Mail = Me.Mail
            .FechaNac = Me.FechaNac.ToShortDateString
            .AlteracionesSistemicas = Me.AlteracionesSistemicas
            .TomaMedicamentos = Me.TomaMedicamentosr
            .AlteracionesMusculares = Me.AlteracionesMusculares
            .AlteracionesArticulares = Me.AlteracionesArticulares
            .ExamenExtrabucal = Me.ExamenExtrabucal
            .EstadoGingivoPeriodonta = Me.EstadoGingivoPeriodonta
            .EstadoOclusion = Me.EstadoOclusion
            .Protesis = Me.Protesis
            .EnviarSMS = Me.EnviarSMS
            .Pin = Me.Pin
            .FichaRX = Me.FichaRX
            ' UnOdontologo must be non-Nothing here, because the long constructor stores whatever
            ' it is passed.
            .IdOdontologo = Me.UnOdontologo.PIdOdontologo
            .Foto = Me.Foto
            .NomPadre = Me.NomPadre
            .NomMadre = Me.NomMadre
            .ContactoMadre = Me.ContactoMadre
            .ContactoPadre = Me.ContactoPadre
            .InfoAdicional = Me.InfoAdicional


            ' Keeping the substitute on this instance means calling ToDataSet can change the
            ' object. The row then gets whatever id a freshly made Convenio holds.
            If UnConvenio Is Nothing Then
                UnConvenio = New Convenio
            End If

            .IdConvenio = UnConvenio.PIdConvenio
        End With
        ' Without this Add, the returned DataSet would hold an empty Pacientes table. With it, the
        ' table has exactly one row, which is what Guardar, Modificar, Eliminar and Cargar pass
        ' on.
        DS.Pacientes.Rows.Add(FILA)
        Return DS
    End Function

    'Cargar paciente
    Public Sub Cargar(ByVal id As Integer)
        ' The data set passed to PPaciente.Cargar is built from id and this object's other fields.
        ' Row 0 of the result is then copied back into this same object.
        Dim PacientesBD As PPaciente
        Dim DS As DSPaciente
        PacientesBD = New PPaciente()
        ' Assigned before ToDataSet runs so the row sent to PPaciente.Cargar carries the requested
        ' id rather than the previous one.
        Me.IdPaciente = id
        DS = Me.ToDataSet()
        PacientesBD.Cargar(DS)
        ' Only row 0 is read back, and FromDataSet also overwrites IdPaciente with that row's
        ' value.
        Me.FromDataSet(DS, 0)
    End Sub

    ''' <summary>
    ''' Uses nothing from this instance. It asks a new PPaciente for the rows and returns one new
    ''' Paciente per row in table order, or an empty list when there are none.
    ''' </summary>
    Public Function CargarPacientes() As ArrayList
        Dim lista As ArrayList
        lista = New ArrayList()
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        Dim DS As DSPaciente
        DS = pacientesBD.CargarPacientes()
        Dim FILAS As DSPaciente.PacientesRow
        Dim i As Integer
        i = 0
        ' The loop variable is never read, and i counts passes so FromDataSet gets the matching
        ' row index. For example, the third pass copies row 2.
        For Each FILAS In DS.Pacientes.Rows
            Dim paciente As Paciente
            paciente = New Paciente()
            paciente.FromDataSet(DS, i)
            lista.Add(paciente)
            ' Clearing the local does not affect the list, which keeps its own reference to the
            ' object just added.
            paciente = Nothing
            i = i + 1
        Next
        Return lista
    End Function


    ''' <summary>
    ''' Same construction as CargarPacientes, with rows from PPaciente.CargarPacientesXConvenio for
    ''' the given id.
    ''' </summary>
    Public Function CargarPacientesXConvenio(ByVal idConvenio As Integer) As ArrayList
        Dim lista As ArrayList
        lista = New ArrayList()
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        Dim DS As DSPaciente
        DS = pacientesBD.CargarPacientesXConvenio(idConvenio)
        Dim FILAS As DSPaciente.PacientesRow
        Dim i As Integer
        i = 0
        For Each FILAS In DS.Pacientes.Rows
            Dim paciente As Paciente
            paciente = New Paciente()
            paciente.FromDataSet(DS, i)
            lista.Add(paciente)
            paciente = Nothing
            i = i + 1
        Next
        Return lista
    End Function


    ''' <summary>
    ''' Same construction as CargarPacientes, with rows from PPaciente.CargarPacientesXOdontologo
    ''' for the given id.
    ''' </summary>
    Public Function CargarPacientesXOdontologo(ByVal idOdontologo As Integer) As ArrayList
        Dim lista As ArrayList
        lista = New ArrayList()
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        Dim DS As DSPaciente
        DS = pacientesBD.CargarPacientesXOdontologo(idOdontologo)
        Dim FILAS As DSPaciente.PacientesRow
        Dim i As Integer
        i = 0
        For Each FILAS In DS.Pacientes.Rows
            Dim paciente As Paciente
            paciente = New Paciente()
            paciente.FromDataSet(DS, i)
            lista.Add(paciente)
            paciente = Nothing
            i = i + 1
        Next
        Return lista
    End Function

    ''' <summary>
    ''' A new Paciente is returned only when exactly one row comes back. No row, or more than one,
    ''' gives Nothing, so callers must check for Nothing.
    ''' </summary>
    Function CargarPacienteXId(ByVal idPaciente As Integer) As Paciente
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        Dim DS As DSPaciente
        DS = pacientesBD.CargarPacienteXId(idPaciente)
        If DS.Pacientes.Rows.Count = 1 Then
            Dim paciente As Paciente
            paciente = New Paciente()
            paciente.FromDataSet(DS, 0)
            Return paciente
        Else : Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same one-row rule as CargarPacienteXId. A nombre and apellido pair matching two rows gives
    ''' Nothing, just as no match does.
    ''' </summary>
    Public Function CargarPacienteXNombreYApellido(ByVal nombre As String, ByVal apellido As String) As Paciente
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        Dim DS As DSPaciente
        DS = pacientesBD.CargarPacienteXNombreYApellido(nombre, apellido)
        If DS.Pacientes.Rows.Count = 1 Then
            Dim paciente As Paciente
            paciente = New Paciente()
            paciente.FromDataSet(DS, 0)
            Return paciente
        Else : Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Same one-row rule applied to the ci lookup, so two rows with the same ci give Nothing.
    ''' </summary>
    Public Function CargarPacienteXCedula(ByVal ci As String) As Paciente
        Dim pacientesBD As PPaciente
        pacientesBD = New PPaciente()
        Dim DS As DSPaciente
        DS = pacientesBD.CargarPacienteXCedula(ci)
        If DS.Pacientes.Rows.Count = 1 Then
            Dim paciente As Paciente
            paciente = New Paciente()
            paciente.FromDataSet(DS, 0)
            Return paciente
        Else : Return Nothing
        End If
    End Function
    'From dataset en función a la tabla

    Public Overridable Sub FromDataSet(ByVal objeto As System.Data.DataSet, ByVal indice As Integer)
        ' The parameter is converted to DSPaciente by plain assignment, so the caller must pass a
        ' DSPaciente, and any other DataSet fails here.
        Dim DS As DSPaciente
        DS = objeto
        Dim FILA As DSPaciente.PacientesRow
        ' Only an empty table is skipped, leaving every field as it was. With rows present, indice
        ' must still be below the row count or the row lookup throws.
        If DS.Pacientes.Rows.Count > 0 Then
            FILA = DS.Pacientes.Rows(indice)
            Me.IdPaciente = FILA.IdPaciente
            Me.Nombre = FILA.Nombre
            Me.Apellido = FILA.Apellido
            Me.Ci = FILA.Ci
            Me.Telefono = FILA.Telefono
            Me.Celular = FILA.Celular
            Me.Mail = FILA.Mail
            Me.FechaNac = FILA.FechaNac
            Me.Direccion = FILA.Direccion
            Me.AlteracionesSistemicas = FILA.AlteracionesSistemicas
            Me.TomaMedicamentosr = FILA.TomaMedicamentos
            Me.AlteracionesMusculares = FILA.AlteracionesMusculares
            Me.AlteracionesArticulares = FILA.AlteracionesArticulares
            Me.ExamenExtrabucal = FILA.ExamenExtrabucal
            Me.EstadoGingivoPeriodonta = FILA.EstadoGingivoPeriodonta
            Me.EstadoOclusion = FILA.EstadoOclusion
            Me.Protesis = FILA.Protesis
            ' The ids are written into the existing UnConvenio and UnOdontologo rather than into
            ' new objects. Both must exist, as the parameterless constructor ensures, and their
            ' other fields keep their earlier values.
            Me.UnConvenio.PIdConvenio = FILA.IdConvenio
            Me.EnviarSMS = FILA.EnviarSMS
            Me.Pin = FILA.Pin
            Me.FichaRX = FILA.FichaRX
            Me.UnOdontologo.PIdOdontologo = FILA.IdOdontologo
            Me.Foto = FILA.Foto
            Me.NomPadre = FILA.NomPadre
            Me.NomMadre = FILA.NomMadre
            Me.ContactoMadre = FILA.ContactoMadre
            Me.ContactoPadre = FILA.ContactoPadre
            Me.InfoAdicional = FILA.InfoAdicional

        End If
    End Sub

    ''' <summary>
    ''' Patients are equal when their ids match, whatever the other fields hold, so two unsaved
    ''' instances, both with id 0, compare equal. Nothing and DBNull give False. Any other
    ''' non-Paciente argument makes DirectCast throw InvalidCastException.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return Not obj Is Nothing And Not TypeOf obj Is DBNull _
                AndAlso DirectCast(obj, Paciente).PIdPaciente = Me.PIdPaciente
    End Function

    Public Overrides Function ToString() As String
        ' The + operator treats a Nothing string as empty, so an instance with neither part set
        ' returns a single space.
        Return Me.Nombre + " " + Me.Apellido
    End Function


End Class
