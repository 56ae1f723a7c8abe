''' <summary>
''' Expired-license form: it keeps the login form and both client objects from its constructor, then
''' either passes them to a modal IUAmpliarLicencia dialog or, on exit, sets the login form's
''' AmpliarLicencia to False before closing.
''' </summary>
Public Class IULicenciaVencida

    Dim iu As IULogin
    Dim cliG As Dominio.ClienteGestion
    Dim cliO As Dominio.ClientePelravel

    Sub New(ByVal iu As IULogin, ByVal cliG As Dominio.ClienteGestion, ByVal cliO As Dominio.ClientePelravel)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.iu = iu
        Me.cliG = cliG
        Me.cliO = cliO
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Dim iuAmpliar As New IUAmpliarLicencia(iu, cliG, cliO)
            ' Hidden rather than closed, so this form stays alive while the modal dialog runs and
            ' is only closed after that dialog returns.
            Me.Visible = False
            Call iuAmpliar.ShowDialog()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        iu.AmpliarLicencia = False
        Me.Close()
    End Sub
End Class
