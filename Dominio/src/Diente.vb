Imports EntidadesDeNegocio
Imports Datos

Public Class Diente

#Region "Variables"
    Private IdDiente As Integer
    Private Numero As Integer
    Private UnPaciente As Paciente
    Private Estado As Integer
#End Region

#Region "Propiedades"
    Public Property PIdDiente() As Integer
        Get
            Return IdDiente
        End Get
        Set(ByVal value As Integer)
            IdDiente = value
        End Set
    End Property

    Public Property PNumero() As Integer
        Get
            Return Numero
        End Get
        Set(ByVal value As Integer)
            Numero = value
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

    ''' <summary>
    ''' Expected to hold one of the Shared codes below (1 NORMAL, 2 MODIFICADO, 3 SUPRIMIDO), but
    ''' the setter accepts any Integer.
    ''' </summary>
    Public Property PEstado() As Integer
        Get
            Return Estado
        End Get
        Set(ByVal value As Integer)
            Estado = value
        End Set
    End Property

#End Region

    'Estados del Diente
    Public Shared NORMAL As Integer = 1
    Public Shared MODIFICADO As Integer = 2
    Public Shared SUPRIMIDO As Integer = 3

#Region "Constructores"
    ''' <summary>
    ''' Creates a blank Paciente so that ToDataSet and FromDataSet can read and write its
    ''' PIdPaciente.
    ''' </summary>
    Public Sub New()
        UnPaciente = New Paciente
    End Sub

    Public Sub New(ByVal nuemero As Integer, ByVal paciente As Paciente, ByVal estado As Integer)
        Me.Numero = nuemero
        Me.UnPaciente = paciente
        Me.Estado = estado
    End Sub
#End Region

#Region "Metodos Publicos"
    ''' <summary>
    ''' Unlike Cuota, the id is not updated here; the Boolean from Datos.PDiente.Guardar is returned
    ''' as is.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim DatosDiente As New Datos.PDiente
        Return DatosDiente.Guardar(Me.ToDataSet)
    End Function

    Public Function Modificar() As Boolean
        Dim DatosDiente As New Datos.PDiente
        Return DatosDiente.Modificar(Me.ToDataSet)
    End Function

    Public Function Eliminar() As Boolean
        Dim DatosDiente As New Datos.PDiente
        Return DatosDiente.Eliminar(Me.ToDataSet)
    End Function




#End Region

#Region "Metodos de Conversion"
    ''' <summary>
    ''' Builds a one-row DSDiente that carries the patient only by its id. UnPaciente must not be
    ''' Nothing.
    ''' </summary>
    Public Function ToDataSet() As DataSet

        Dim DSDiente As New DSDiente
        Dim fila As DSDiente.DIENTESRow

        fila = DSDiente.DIENTES.NewDIENTESRow

        With fila
            .IdDiente = Me.IdDiente
            .Numero = Me.Numero
            .Estado = Me.Estado
            .IdPaciente = Me.UnPaciente.PIdPaciente
        End With

        DSDiente.DIENTES.Rows.Add(fila)

        Return DSDiente

    End Function

    ''' <summary>
    ''' Sets the id, wraps this object in a one-row DSDiente, lets Datos.PDiente.Cargar work on that
    ''' same DataSet, then reads row 0 back. The result is whatever the data layer leaves in that
    ''' row.
    ''' </summary>
    Public Sub Cargar(ByVal IdDiente As Integer)
        Dim DatosDiente As New Datos.PDiente
        Me.PIdDiente = IdDiente
        ' ToDataSet is declared as returning DataSet, so this assignment narrows it to DSDiente
        ' implicitly.
        Dim DS As DSDiente = Me.ToDataSet

        DatosDiente.Cargar(DS)

        Me.FromDataSet(DS, 0)

    End Sub

    ''' <summary>
    ''' Requires a DSDiente. An empty table leaves the object unchanged, and an Indice past the last
    ''' row throws.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal Objeto As DataSet, ByVal Indice As Integer)
        Dim DSDiente As DSDiente = CType(Objeto, DSDiente)
        Dim fila As DSDiente.DIENTESRow

        If DSDiente.DIENTES.Rows.Count > 0 Then

            fila = DSDiente.DIENTES.Rows(Indice)

            With Me
                Me.PIdDiente = fila.IdDiente
                Me.PNumero = fila.Numero
                Me.UnPaciente.PIdPaciente = fila.IdPaciente
                Me.Estado = fila.Estado
            End With
        End If

    End Sub

#End Region

    ''' <summary>
    ''' The Integer Numero is converted to its text, e.g. 21 becomes "21".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Numero
    End Function

    ''' <summary>
    ''' Compares Numero, not IdDiente, so the same tooth number for two different patients counts as
    ''' equal.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return obj IsNot Nothing And TypeOf obj IsNot DBNull AndAlso CType(obj, Diente).Numero = Numero
    End Function

    ''' <summary>
    ''' Builds one Diente per row, with the index kept in step with the loop. An empty result gives
    ''' an empty list.
    ''' </summary>
    Public Function CargarDientesXPaciente(ByVal IdPaciente As Integer) As ArrayList

        Dim lista As New ArrayList
        Dim DS As DSDiente
        Dim fila As DSDiente.DIENTESRow
        Dim i As Integer

        Dim DatosDiente As New Datos.PDiente

        DS = DatosDiente.CargarDientesXPaciente(IdPaciente)

        i = 0

        For Each fila In DS.DIENTES.Rows
            Dim unObeto As New Diente
            unObeto.FromDataSet(DS, i)
            lista.Add(unObeto)
            i = i + 1
        Next

        Return lista

    End Function

    ''' <summary>
    ''' Only forwards the patient id to Datos.PDiente.MultipleInsert; nothing in this object
    ''' changes.
    ''' </summary>
    Public Sub MultipleInsert(ByVal idPaciente As Integer)
        Dim DP As New Datos.PDiente

        DP.MultipleInsert(idPaciente)

    End Sub

End Class
