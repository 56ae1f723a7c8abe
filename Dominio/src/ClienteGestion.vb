Imports EntidadesDeNegocio
Imports Datos


Public Class ClienteGestion
    ''' <summary>
    ''' Each field is exposed unchanged through a matching p-prefixed property, and none of the
    ''' setters validate or transform the value.
    ''' </summary>
    Private id As Integer
    Private nombre As String
    Private apellido As String
    ''' <summary>
    ''' The password text is kept exactly as it was passed to the constructor or to pPass, with no
    ''' conversion.
    ''' </summary>
    Private pass As String
    Private mail As String
    Private empresa As String
    Private pais As String

    Public Property pId() As Integer
        Get
            Return Me.id
        End Get
        Set(ByVal value As Integer)
            Me.id = value
        End Set
    End Property

    Public Property pMail() As String
        Get
            Return Me.mail
        End Get
        Set(ByVal value As String)
            Me.mail = value
        End Set
    End Property


    Public Property pNombre() As String
        Get
            Return Me.nombre
        End Get
        Set(ByVal value As String)
            Me.nombre = value
        End Set
    End Property


    Public Property pPass() As String
        Get
            Return Me.pass
        End Get
        Set(ByVal value As String)
            Me.pass = value
        End Set
    End Property

    Public Property pEmpresa() As String
        Get
            Return Me.empresa
        End Get
        Set(ByVal value As String)
            Me.empresa = value
        End Set
    End Property


    Public Property pApellido() As String
        Get
            Return apellido
        End Get
        Set(ByVal value As String)
            apellido = value
        End Set
    End Property

    Public Property pPais() As String
        Get
            Return pais
        End Get
        Set(ByVal value As String)
            pais = value
        End Set
    End Property

    ''' <summary>
    ''' Fills every field from its argument. The parameter order is id, nombre, apellido, pass,
    ''' mail, Empresa, pais, so callers must pass mail before the company.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal nombre As String, ByVal apellido As String, ByVal pass As String, ByVal mail As String, ByVal Empresa As String, ByVal pais As String)
        Me.id = id
        Me.nombre = nombre
        Me.apellido = apellido
        Me.pass = pass
        Me.empresa = Empresa
        Me.mail = mail
        Me.pais = pais
    End Sub

    ''' <summary>
    ''' Leaves id at 0 and every string at Nothing until the properties are set.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Joins first and last name with one space, e.g. nombre X and apellido Y give "X Y".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return pNombre + " " + apellido
    End Function



End Class
