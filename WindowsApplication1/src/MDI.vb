' Serves as the MDI parent window that checks for internet access on load and exits with code 1 if
' the check fails, then opens the start form. Each Load method creates its child form only once,
' keeps it in a field, reuses it on later calls and makes it a child of this window.
Imports System.Net
Public Class MDI
    Dim unIUInicio As IUInicio
    Dim unIURegistro As IURegistro
    Dim unIUModo As IUModo
    Dim unIuCliente As IUCliente
    Public local As Boolean

    ''' <summary>
    ''' Any exception during startup, including one from creating the start form, shows its message
    ''' and ends the process with code 1.
    ''' </summary>
    Private Sub MDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If Not HayInternet() Then
                MsgBox("Se detectó que no hay conexión a internet, compruebe su conexión y vuelva a intentarlo.", MsgBoxStyle.Exclamation)
                Environment.Exit(1)
            End If

            LoadIuInicio()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Environment.Exit(1)
        End Try
    End Sub

    Public Sub LoadIuInicio()
        If unIUInicio Is Nothing Then
            unIUInicio = New IUInicio
        End If
        unIUInicio.BringToFront()
        ' Setting MdiParent places the form inside this window's client area.
        unIUInicio.MdiParent = Me
        unIUInicio.Show()
    End Sub


    Public Sub LoadIuModo()
        If unIUModo Is Nothing Then
            unIUModo = New IUModo
        End If
        unIUModo.BringToFront()
        unIUModo.MdiParent = Me
        unIUModo.Show()
    End Sub
    Public Sub LoadIuCliente()
        If unIuCliente Is Nothing Then
            unIuCliente = New IUCliente
        End If
        unIuCliente.BringToFront()
        unIuCliente.MdiParent = Me
        unIuCliente.Show()
    End Sub

    Public Sub LoadIURegistro()
        If unIURegistro Is Nothing Then
            unIURegistro = New IURegistro
        End If
        unIURegistro.BringToFront()
        unIURegistro.MdiParent = Me
        unIURegistro.Show()
    End Sub

    ''' <summary>
    ''' Blocks the UI thread while it requests a fixed page. Any exception gives False, including
    ''' DNS failure, timeout or an HTTP error status.
    ''' </summary>
    Private Function HayInternet() As Boolean
        Dim Url As New System.Uri("http://www.google.com.uy/")
        Dim Req As WebRequest
        Dim Resp As WebResponse

        Req = System.Net.WebRequest.Create(Url)
        Try
            Resp = Req.GetResponse
            ' Closing the response releases the connection.
            Resp.Close()
            Req = Nothing
            Return True
        Catch ex As Exception
            Req = Nothing
            Return False
        End Try
    End Function

End Class
