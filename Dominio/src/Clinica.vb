Imports EntidadesDeNegocio

''' <summary>
''' A clinic with an id and a name, saved and loaded through Datos.PClinica using the typed
''' DSClinica dataset.
''' </summary>
Public Class Clinica
#Region "Atributos"
    Private IdClinica As Integer
    Private Nombre As String
#End Region
#Region "Propiedades"
    Public Property PIdClinica() As Integer
        Get
            Return IdClinica
        End Get
        Set(ByVal value As Integer)
            IdClinica = value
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

#End Region

#Region "Constructores"
    Public Sub New()

    End Sub

    Public Sub New(ByVal Nombre As String)
        Me.PNombre = Nombre
    End Sub
#End Region

#Region "Metodos"

    Public Function Guardar() As Boolean
        Dim MiPClinica As New Datos.PClinica
        ' A nonzero result from the persistence layer means success. Modificar and Eliminar follow
        ' the same rule.
        Return MiPClinica.Guardar(Me.ToDataSet()) <> 0
    End Function

    Public Function Modificar() As Boolean
        Dim MiPClinica As New Datos.PClinica
        Return MiPClinica.Modificar(Me.ToDataSet()) <> 0
    End Function

    Public Function Eliminar() As Boolean
        Dim MiPClinica As New Datos.PClinica
        Return MiPClinica.Eliminar(Me.ToDataSet()) <> 0
    End Function

    Public Function ToDataSet() As DataSet
        Dim DataSet As New DSClinica
        Dim Row As DSClinica.CLINICASRow


        Row = DataSet.CLINICAS.NewCLINICASRow

        With Row
            .IdClinica = Me.PIdClinica()
            .Nombre = Me.PNombre
        End With
        DataSet.CLINICAS.Rows.Add(Row)
        Return DataSet
    End Function

    Public Sub Cargar(ByVal IdClinica As Integer)
        Dim MiPPaciente As New Datos.PClinica
        Me.PIdClinica = IdClinica
        ' The id is set first so that the one-row dataset built here carries it to
        ' PClinica.Cargar.
        Dim ds As DSClinica = Me.ToDataSet()
        MiPPaciente.Cargar(ds)
        ' The same dataset is then read back at row 0, so whatever Cargar leaves in it becomes
        ' this object's state.
        Me.FromDataSet(ds, 0)
    End Sub

    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim Registro As DSClinica.CLINICASRow
        Dim DataSet As DSClinica

        DataSet = CType(Objeto, DSClinica)

        ' On an empty table the object is left unchanged. Indice must be below the row count.
        If DataSet.CLINICAS.Rows.Count > 0 Then
            Registro = CType(DataSet.CLINICAS.Rows(Indice), DSClinica.CLINICASRow)

            ' Se completan las propiedades de la clínica
            Me.PIdClinica = Registro.IdClinica
            Me.PNombre = Registro.Nombre

        End If
    End Sub

    Public Overrides Function ToString() As String
        Return Me.PNombre
    End Function

    Public Function CargarClinicas() As System.Collections.ArrayList
        Dim MiPClinica As New Datos.PClinica
        Dim dsClinicas As DSClinica
        Dim row As DSClinica.CLINICASRow
        Dim i As Integer
        Dim MiClinica As Clinica
        Dim lista As New System.Collections.ArrayList

        dsClinicas = MiPClinica.CargarClinicas()
        ' i follows the row position, so each CLINICAS row becomes one Clinica in table order. An
        ' empty table gives an empty list.
        i = 0
        For Each row In dsClinicas.CLINICAS.Rows
            MiClinica = New Clinica()
            MiClinica.FromDataSet(dsClinicas, i)
            lista.Add(MiClinica)
            MiClinica = Nothing
            i = i + 1
        Next
        Return lista
    End Function


    Public Overloads Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Nothing and DBNull both give False. Any other object that is not a Clinica makes CType
        ' throw InvalidCastException. Two unsaved clinics, both with id 0, compare equal.
        If (Not (obj Is Nothing)) And (Not (TypeOf (obj) Is System.DBNull)) Then
            Return CType(obj, Clinica).PIdClinica = Me.PIdClinica
        Else
            Return False
        End If

    End Function
#End Region

End Class
