''' <summary>
''' Holds one client's record: id, first name, surname, password, email, company and country, each
''' in a private field behind a read/write property with no validation. Instances are either filled
''' in one go by the seven-argument constructor or created empty and set property by property.
''' ToString joins first name and surname, so any code that shows the object as text shows the full
''' name.
''' </summary>
Public Class ClienteGestion
    Private id As Integer
    Private nombre, apellido, pass, mail, empresa, pais As String

    Property pId() As Integer
        Get
            Return id
        End Get
        Set(ByVal value As Integer)
            id = value
        End Set
    End Property
    Property pMail() As String
        Get
            Return mail
        End Get
        Set(ByVal value As String)
            mail = value
        End Set
    End Property
    Property pNombre() As String
        Get
            Return nombre
        End Get
        Set(ByVal value As String)
            nombre = value
        End Set
    End Property
    Property pPass() As String
        Get
            Return pass
        End Get
        Set(ByVal value As String)
            pass = value
        End Set
    End Property
    Property pEmpresa() As String
        Get
            Return empresa
        End Get
        Set(ByVal value As String)
            empresa = value
        End Set
    End Property
    Property pApellido() As String
        Get
            Return apellido
        End Get
        Set(ByVal value As String)
            apellido = value
        End Set
    End Property
    Property pPais() As String
        Get
            Return pais
        End Get
        Set(ByVal value As String)
            pais = value
        End Set
    End Property

    ''' <summary>
    ''' Apart from id, all arguments are positional strings, so swapping two of them, such as mail
    ''' and company, still compiles and stores each value in the wrong field.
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
    ''' Leaves id at 0 and every string as Nothing until the properties are set.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Overrides Function ToString() As String
        ' A first name that is Nothing concatenates as empty, so a client with only a surname
        ' prints with a leading space.
        Return Me.pNombre & " " & apellido
    End Function
End Class
