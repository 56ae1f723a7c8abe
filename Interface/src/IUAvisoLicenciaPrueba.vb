' Form that warns how many trial-license days remain and, on accept, hands the login form and both
' client objects to IUAmpliarLicencia, closing itself whether or not that dialog succeeds.
Imports EntidadesDeNegocio
Imports System.Data.SqlClient
Imports Servicios.ConexionBD
Imports Servicios.ClienteGestionServicio
Imports Servicios.ClientePelravelServicio

Public Class IUAvisoLicenciaPrueba
    Private iu As IULogin
    Private cliG As Dominio.ClienteGestion
    Private cliO As Dominio.ClientePelravel
    Public Sub New(ByVal iu As IULogin, ByVal cliG As Dominio.ClienteGestion, ByVal cliO As Dominio.ClientePelravel, ByVal dias As Long)
        InitializeComponent()
        Me.iu = iu
        Me.cliG = cliG
        Me.cliO = cliO

        ' The singular "día" is used only when exactly one day remains, so 0 or 5 give "días";
        ' Chr(13) & Chr(10) puts the count on a second line.
        If (dias = 1) Then
            Me.Label1.Text = "Su licencia de prueba de MyOdonto caducará en" & Chr(13) & Chr(10) & dias & " día."
        Else
            Me.Label1.Text = "Su licencia de prueba de MyOdonto caducará en" & Chr(13) & Chr(10) & dias & " días."
        End If

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try

            Dim ampliar As New IUAmpliarLicencia(iu, cliG, cliO)
            ' The form is hidden before the blocking ShowDialog so only the extension dialog
            ' shows, and Close runs once it returns.
            Me.Visible = False
            ampliar.ShowDialog()
            Me.Close()
        Catch ex As Exception
            Me.Close()
        End Try

    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()

    End Sub

End Class
