Imports Datos
Imports EntidadesDeNegocio
''' <summary>
''' A dental laboratory the clinic sends jobs to. Each one has its own current account.
''' </summary>
Public Class Laboratorio

#Region "Variables"
    ''' <summary>
    ''' Key of the laboratory. It stays 0 until Guardar fills it, and it is the only field Equals
    ''' compares.
    ''' </summary>
    Private IdLaboratorio As Integer
    Private Nombre As String
    Private Telefono As String
    ''' <summary>
    ''' A plain string column, separate from the Contacto class.
    ''' </summary>
    Private Contacto As String
    Private Direccion As String
    Private Mail As String
    Private Observaciones As String
#End Region

#Region "Propiedades"
    Public Property PIdLaboratorio() As Integer
        Get
            Return IdLaboratorio
        End Get
        Set(ByVal value As Integer)
            IdLaboratorio = value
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

    Public Property PTelefono() As String
        Get
            Return Telefono
        End Get
        Set(ByVal value As String)
            Telefono = value
        End Set
    End Property

    Public Property PContacto() As String
        Get
            Return Contacto
        End Get
        Set(ByVal value As String)
            Contacto = value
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

    Public Property PMail() As String
        Get
            Return Mail
        End Get
        Set(ByVal value As String)
            Mail = value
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
#End Region

#Region "Constructores"
    Public Sub New()
    End Sub
#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' The new id is kept, since the laboratory's account is built from it right after.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosLaboratorio As New PLaboratorio
        ' The result is True whenever the data layer returns, whatever id it gives back.
        PIdLaboratorio = DatosLaboratorio.Guardar(Me.ToDataSet)
        Return True
    End Function

    ''' <summary>
    ''' True when the data layer's result for the one-row dataset is nonzero.
    ''' </summary>
    Public Function Modificar() As Boolean
        Dim DatosLaboratorio As New PLaboratorio
        Return DatosLaboratorio.Modificar(Me.ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' The whole row goes to the data layer, id included. A zero result gives False.
    ''' </summary>
    Public Function Eliminar() As Boolean
        Dim DatosLaboratorio As New PLaboratorio
        Return DatosLaboratorio.Eliminar(Me.ToDataSet) <> 0
    End Function

    ''' <summary>
    ''' Uses no field of this instance. The data layer's rows go through CargarLista, one
    ''' Laboratorio each.
    ''' </summary>
    Public Function CargarLaboratorios() As ArrayList
        Dim Datos As New PLaboratorio
        Return CargarLista(Datos.CargarLaboratorios)
    End Function

    ''' <summary>
    ''' Nothing unless exactly one laboratory has this id.
    ''' </summary>
    Public Function CargarLaboratorioXid(ByVal id As Integer) As Laboratorio
        Dim Datos As New PLaboratorio
        Dim DS As DSLaboratorio = Datos.CargarLaboratorioXid(id)
        ' Zero rows and more than one row both end in Nothing. For id 7 with one match, row 0
        ' fills a new Laboratorio.
        If DS.LABORATORIOS.Rows.Count = 1 Then
            Dim unLaboratorio As New Laboratorio
            unLaboratorio.FromDataSet(DS, 0)
            Return unLaboratorio
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The query gives one row per job of the laboratory, so any row at all means it is in use.
    ''' Nothing when no job refers to it.
    ''' </summary>
    Public Function BuscarLaboratorioEnTrabajo(ByVal id As Integer) As Laboratorio
        Dim Datos As New PLaboratorio
        Dim DS As DSLaboratorio = Datos.BuscarLaboratorioEnTrabajo(id)
        If DS.LABORATORIOS.Rows.Count > 0 Then
            Dim unLaboratorio As New Laboratorio
            ' Only row 0 is read, and any further rows are ignored.
            unLaboratorio.FromDataSet(DS, 0)
            Return unLaboratorio
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Used by CargarLaboratorios. i follows each row's position because FromDataSet reads a row by
    ''' index, and an empty table gives an empty list.
    ''' </summary>
    Private Function CargarLista(ByVal DS As DSLaboratorio) As ArrayList
        Dim Lista As New ArrayList
        Dim Fila As DSLaboratorio.LABORATORIOSRow
        Dim i As Integer = 0
        For Each Fila In DS.LABORATORIOS.Rows
            Dim unLaboratorio As New Laboratorio
            unLaboratorio.FromDataSet(DS, i)
            Lista.Add(unLaboratorio)
            i = i + 1
        Next
        Return Lista
    End Function

#End Region

#Region "Metodos de Conversion"
    ''' <summary>
    ''' Builds a new typed dataset with exactly one LABORATORIOS row from the fields. Adding the row
    ''' to the table is what lets the data layer see it.
    ''' </summary>
    Public Function ToDataSet() As DataSet
        Dim DS As New DSLaboratorio
        Dim Fila As DSLaboratorio.LABORATORIOSRow = DS.LABORATORIOS.NewLABORATORIOSRow
        With Fila
            .IdLaboratorio = Me.IdLaboratorio
            .Nombre = Me.Nombre
            .Telefono = Me.Telefono
            .Contacto = Me.Contacto
            .Direccion = Me.Direccion
            .Mail = Me.Mail
            .Observaciones = Me.Observaciones
        End With
        DS.LABORATORIOS.Rows.Add(Fila)
        Return DS
    End Function

    ''' <summary>
    ''' Copies row indice into the fields. An empty table leaves them unchanged, an index past the
    ''' last row throws, and a dataset of another type fails the cast.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal objeto As DataSet, ByVal indice As Integer)
        Dim DS As DSLaboratorio = CType(objeto, DSLaboratorio)
        Dim Fila As DSLaboratorio.LABORATORIOSRow
        If DS.LABORATORIOS.Rows.Count > 0 Then
            Fila = DS.LABORATORIOS.Rows(indice)
            Me.IdLaboratorio = Fila.IdLaboratorio
            Me.Nombre = Fila.Nombre
            Me.Telefono = Fila.Telefono
            Me.Contacto = Fila.Contacto
            Me.Direccion = Fila.Direccion
            Me.Mail = Fila.Mail
            Me.Observaciones = Fila.Observaciones
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Gives the name, so anything showing the object as text shows the name. It returns Nothing
    ''' while the name is unset.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Nombre
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' And evaluates both tests, then AndAlso skips the cast when either fails, so Nothing and
        ' DBNull give False. Ids alone decide equality, which lets a probe holding only the id
        ' find a laboratory in a list.
        Return obj IsNot Nothing And TypeOf obj IsNot DBNull AndAlso CType(obj, Laboratorio).PIdLaboratorio = PIdLaboratorio
    End Function

End Class
