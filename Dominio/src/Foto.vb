Imports EntidadesDeNegocio
Imports Datos

Public Class Foto

#Region "Variables"
    Private IdFoto As Integer
    Private Nombre As String
    Private Descripcion As String
    Private Base64 As String
    ''' <summary>
    ''' Has no property of its own. It is set only by the constructors and is read or updated
    ''' through ToDataSet and FromDataSet.
    ''' </summary>
    Private UnPaciente As Paciente
#End Region

#Region "Propiedades"


    Public Property PIdFoto() As Integer
        Get
            Return IdFoto
        End Get
        Set(ByVal value As Integer)
            IdFoto = value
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

    Public Property PDescripcion() As String
        Get
            Return Descripcion
        End Get
        Set(ByVal value As String)
            Descripcion = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the text exactly as given and copies it unchanged into the FOTOS row.
    ''' </summary>
    Public Property PBase64() As String
        Get
            Return Base64
        End Get
        Set(ByVal value As String)
            Base64 = value
        End Set
    End Property


#End Region

#Region "constructores"
    ''' <summary>
    ''' Creates a blank Paciente so that a Foto from this constructor can go through FromDataSet and
    ''' ToDataSet.
    ''' </summary>
    Public Sub New()
        UnPaciente = New Paciente
    End Sub

    Public Sub New(ByVal nombre As String, ByVal descripcion As String, ByVal base64 As String, ByVal unPaciente As Paciente)
        ' Runs the parameterless constructor first. Its Paciente is then replaced by the argument,
        ' so passing Nothing leaves no patient for ToDataSet to read.
        Me.New()
        Me.Nombre = nombre
        Me.Descripcion = descripcion
        Me.Base64 = base64
        Me.UnPaciente = unPaciente
    End Sub
#End Region

#Region "Metodos Publicos"
    ''' <summary>
    ''' Stores the id returned by Datos.PFoto.Guardar through PIdFoto and reports True whatever was
    ''' returned.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosFoto As New Datos.PFoto
        Me.PIdFoto = DatosFoto.Guardar(Me.ToDataSet)
        Return True
    End Function

    Public Function Modificar() As Boolean
        Dim DatosFoto As New Datos.PFoto
        Return DatosFoto.Modificar(Me.ToDataSet)
    End Function

    Public Function Eliminar() As Boolean
        Dim DatosFoto As New Datos.PFoto
        Return DatosFoto.Eliminar(Me.ToDataSet)
    End Function


#End Region

#Region "Metodos de Conversion"
    ''' <summary>
    ''' Builds a one-row DSFoto in which the patient is stored only as its id.
    ''' </summary>
    Public Function ToDataSet() As DataSet

        Dim DSFoto As New DSFoto
        Dim fila As DSFoto.FOTOSRow

        fila = DSFoto.FOTOS.NewFOTOSRow

        With fila
            .IdFoto = Me.IdFoto
            .Nombre = Me.Nombre
            .Descripcion = Me.Descripcion
            .Base64 = Me.Base64
            .IdPaciente = Me.UnPaciente.PIdPaciente
        End With

        DSFoto.FOTOS.Rows.Add(fila)

        Return DSFoto

    End Function

    ''' <summary>
    ''' Needs a DSFoto. An empty FOTOS table leaves the object unchanged, and Indice must be a valid
    ''' row index.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim DSFoto As DSFoto = CType(Objeto, DSFoto)
        Dim fila As DSFoto.FOTOSRow

        If DSFoto.FOTOS.Rows.Count > 0 Then
            fila = DSFoto.FOTOS.Rows(Indice)

            With Me
                Me.PIdFoto = fila.IdFoto
                Me.Nombre = fila.Nombre
                Me.Descripcion = fila.Descripcion
                Me.Base64 = fila.Base64
                Me.UnPaciente.PIdPaciente = fila.IdPaciente
            End With
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Loads all photos without a filter, making one new Foto per row with i kept in step with the
    ''' loop. No rows give an empty list.
    ''' </summary>
    Public Function CargarFotos() As ArrayList

        Dim Lista As New ArrayList

        Dim DS As DSFoto
        Dim Fila As DSFoto.FOTOSRow
        Dim i As Integer

        Dim Datos As New Datos.PFoto

        DS = Datos.CargarFotos

        i = 0

        For Each Fila In DS.FOTOS.Rows
            Dim unObeto As New Foto
            unObeto.FromDataSet(DS, i)
            Lista.Add(unObeto)
            i = i + 1
        Next

        Return Lista


    End Function

    ''' <summary>
    ''' Same mapping as CargarFotos, limited to the rows Datos.PFoto returns for the given patient
    ''' id.
    ''' </summary>
    Public Function CargarFotoXIdPaciente(ByVal id As Integer) As ArrayList
        Dim Lista As New ArrayList

        Dim DS As DSFoto
        Dim Fila As DSFoto.FOTOSRow
        Dim i As Integer

        Dim Datos As New Datos.PFoto

        DS = Datos.CargarFotoXIdPaciente(id)

        i = 0

        For Each Fila In DS.FOTOS.Rows
            Dim unObeto As New Foto
            unObeto.FromDataSet(DS, i)
            Lista.Add(unObeto)
            i = i + 1
        Next

        Return Lista
    End Function

    ''' <summary>
    ''' Equal when IdFoto matches, so two unsaved photos (id 0) compare equal. Any other non-null
    ''' type makes the cast throw.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return obj IsNot Nothing And TypeOf obj IsNot DBNull AndAlso CType(obj, Foto).IdFoto = IdFoto
    End Function
    ''' <summary>
    ''' Returns Nombre, not the description.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Nombre
    End Function

End Class
