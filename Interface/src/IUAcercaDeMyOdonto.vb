''' <summary>
''' Ventana "Acerca de": muestra el nombre, la versión, la compañía y el copyright que lleva el
''' propio ensamblado del programa.
''' </summary>
Public Class IUAcercaDeMyOdonto

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'Datos del ensamblado
        Me.Text = "Acerca de " & My.Application.Info.AssemblyName
        lblNombre.Text = My.Application.Info.AssemblyName
        lblVersion.Text = "Versión " & My.Application.Info.Version.ToString
        lblCompania.Text = My.Application.Info.CompanyName
        lblCopyright.Text = My.Application.Info.Copyright

    End Sub

End Class
