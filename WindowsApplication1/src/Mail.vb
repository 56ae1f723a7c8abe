Imports System.Net.Mail

''' <summary>
''' Carries the data for one email: sender address and password, recipient, subject, body, host, a
''' sent flag and an id. The class only stores these values and has no sending logic of its own.
''' </summary>
Public Class Mail
    Private idMail As Integer
    Private mail As String
    ''' <summary>
    ''' Kept as the plain string passed in and returned unchanged by pcontraseña.
    ''' </summary>
    Private contraseña As String
    Private Destino As String
    Private Asunto As String
    Private Cuerpo As String
    Private Host As String
    ''' <summary>
    ''' False after the empty constructor; otherwise it holds whatever the caller passes or later
    ''' sets through pEnviado.
    ''' </summary>
    Private Enviado As Boolean

    Public Sub New()

    End Sub
    ''' <summary>
    ''' Sets every field except idMail, which stays 0 until pIdMail is assigned. Six of the seven
    ''' arguments are strings, so their order (sender, password, recipient, subject, body, host)
    ''' must be kept.
    ''' </summary>
    Public Sub New(ByVal mail As String, ByVal contraseña As String, ByVal destino As String, ByVal ausunto As String, ByVal cuerpo As String, ByVal host As String, ByVal enviado As Boolean)
        Me.mail = mail
        Me.contraseña = contraseña
        Me.Destino = destino
        Me.Asunto = ausunto
        Me.Cuerpo = cuerpo
        Me.Host = host
        Me.Enviado = enviado
    End Sub
    Property pEnviado() As Boolean
        Get
            Return Enviado
        End Get
        Set(value As Boolean)
            Enviado = value
        End Set
    End Property
    Property pIdMail() As Integer
        Get
            Return idMail
        End Get
        Set(ByVal value As Integer)
            idMail = value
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
    Property pcontraseña() As String
        Get
            Return contraseña
        End Get
        Set(ByVal value As String)
            contraseña = value
        End Set
    End Property
    Property pDestino() As String
        Get
            Return Destino
        End Get
        Set(ByVal value As String)
            Destino = value
        End Set
    End Property
    Property pAsunto() As String
        Get
            Return Asunto
        End Get
        Set(ByVal value As String)
            Asunto = value
        End Set
    End Property
    Property pCuerpo() As String
        Get
            Return Cuerpo
        End Get
        Set(ByVal value As String)
            Cuerpo = value
        End Set
    End Property
    Property pHost() As String
        Get
            Return Host
        End Get
        Set(ByVal value As String)
            Host = value
        End Set
    End Property

End Class
