Imports System.Net.Mail
Imports Datos.PersistenteGestion
''' <summary>
''' Carries one outgoing message: sender account and its password, recipient, subject, body, host
''' and a sent flag. FuncionesGestion.AgregarMail stores these fields as a MAILS row.
''' </summary>
Public Class Mail


    Dim idMail As Integer
    Dim Mail As String
    Dim contraseña As String
    Dim Destino As String
    Dim Asunto As String
    Dim Cuerpo As String
    Dim Host As String
    ''' <summary>
    ''' Stored by AgregarMail as the unquoted word True or False; EnviarMailRegistroYfactura creates
    ''' messages with it False.
    ''' </summary>
    Dim Enviado As Boolean


    Public Sub New()

    End Sub


    ''' <summary>
    ''' Sets every field except idMail, which stays 0 until AgregarMail stores the row. The
    ''' parameter ausunto supplies the subject.
    ''' </summary>
    Public Sub New(ByVal mail As String, ByVal contraseña As String, ByVal destino As String, ByVal ausunto As String, ByVal cuerpo As String, ByVal host As String, ByVal enviado As Boolean)
        Me.Mail = mail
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
        Set(ByVal value As Boolean)
            Enviado = value
        End Set
    End Property

    ''' <summary>
    ''' Written from the insert result in AgregarMail, so it stays 0 for a message that has not been
    ''' stored.
    ''' </summary>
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
            Return Mail
        End Get
        Set(ByVal value As String)
            Mail = value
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
