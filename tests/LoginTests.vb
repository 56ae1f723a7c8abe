Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' Log in (IULogin.login) and the main window's menus (MDIPrinicipal), behind the licence gate:
''' the login form is built without showing it, so its Load (the start-up checks) never runs.
''' </summary>
Public Class LoginTests
    Implements IDisposable

    Private Const CLAVE As String = "clave"

    Private ReadOnly usuarios As New List(Of Usuario)
    Private ReadOnly odontologos As New List(Of Odontologo)

    Public Sub New()
        Entorno.Preparar()
    End Sub

    ''' <summary>
    ''' Closes the main windows this test left open (closing each one closes its child forms), then
    ''' removes its users.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As MDIPrinicipal In Mias().OfType(Of MDIPrinicipal)
            f.Close()
        Next
        For Each u As Usuario In usuarios
            Intentar(Sub() Fachada.instancia.EliminarUsuario(u))
        Next
        For Each od As Odontologo In odontologos
            BorrarOdontologo(od)
        Next
    End Sub

    ''' <summary>
    ''' A user of the given type with the password CLAVE; an ODONTOLOGO gets its dentist as the
    ''' configuration form makes it.
    ''' </summary>
    Private Function NuevoUsuario(ByVal nombreTipo As String) As Usuario
        If nombreTipo = TipoUsuario.ODONTOLOGO Then
            Dim od As Odontologo = NuevoOdontologo()
            odontologos.Add(od)
            Return od.PUnUsuario
        End If
        Dim u As Usuario = DatosDePrueba.NuevoUsuario(nombreTipo, CLAVE)
        usuarios.Add(u)
        Return u
    End Function

    <Fact>
    Public Sub SinConfigIniIniciaElProgramaDeConfiguracion()
        Using carpeta As New CarpetaDePrograma()
            Using p As Process = carpeta.Iniciar("MyOdonto.exe", "")
                Assert.True(p.WaitForExit(60000))
            End Using
            ' The setup program it started runs up to its own start check (no internet here)
            Assert.True(carpeta.Ventana("MyOdontoConfig"))
        End Using
    End Sub

    <Fact>
    Public Sub LoginAbreLaVentanaPrincipalConElUsuarioYSusMenus()
        Dim u As Usuario = NuevoUsuario(TipoUsuario.GESTOR)

        Dim m As MDIPrinicipal = Entrar(u.PNombreUsuario, CLAVE)

        Assert.NotNull(m)
        Assert.True(m.Visible)
        Dim estado As StatusStrip = CType(m.Controls.Find("StatusStrip", True)(0), StatusStrip)
        Assert.Equal(u.PNombreUsuario & " - " & TipoUsuario.GESTOR, estado.Items("lblUsuario").Text)
        Assert.True(Opcion(m, "CitasToolStripMenuItem").Available)
        Assert.False(Opcion(m, "ConfiguracionesToolStripMenuItem").Available)
        Assert.False(Opcion(m, "ExcelToolStripMenuItem1").Available)
    End Sub

    <Theory>
    <InlineData("Odontologo")>
    <InlineData("Administrador")>
    Public Sub CadaRolVeSusMenus(ByVal nombreTipo As String)
        Dim u As Usuario = NuevoUsuario(nombreTipo)

        Dim m As MDIPrinicipal = Entrar(u.PNombreUsuario, CLAVE)

        Assert.NotNull(m)
        Dim administrador As Boolean = (nombreTipo = TipoUsuario.ADMINISTRADOR)
        For Each seccion As String In {"CitasToolStripMenuItem", "PacientesToolStripMenuItem", "ControlesToolStripMenuItem", "LaboratoriosToolStripMenuItem", "CajaToolStripMenuItem", "InformesToolStripMenuItem", "DirectorioToolStripMenuItem"}
            Assert.Equal(Not administrador, Opcion(m, seccion).Available)
        Next
        Assert.Equal(administrador, Opcion(m, "ConfiguracionesToolStripMenuItem").Available)
        Assert.Equal(administrador, Opcion(m, "ExcelToolStripMenuItem1").Available)
        Assert.True(Opcion(m, "NotasToolStripMenuItem").Available)
    End Sub

    <Fact>
    Public Sub ClaveIncorrectaLoDiceYNoEntra()
        Dim u As Usuario = NuevoUsuario(TipoUsuario.GESTOR)
        Dim antes As Integer = Mias().OfType(Of MDIPrinicipal).Count

        Dim login As IULogin = Ingresar(u.PNombreUsuario, CLAVE & "x")

        Assert.Equal("Usuario y/o clave incorrectos.", login.Controls.Find("lblMsg", True)(0).Text)
        Assert.Equal(antes, Mias().OfType(Of MDIPrinicipal).Count)

        ' Configuraciones with the same data says only that they are wrong.
        Dim mensajes As New List(Of String)
        ConModales(Sub() Pulsar(login, "SimpleButton1_Click"), Sub(f)
                                                                     mensajes.Add(TextoDelMensaje(f))
                                                                     f.Close()
                                                                 End Sub)
        Assert.Equal({"Usuario o contraseña incorrecto."}, mensajes)
    End Sub

    ''' <summary>
    ''' Each menu of the main window opens its form; Configuraciones and Importar / Exportar are
    ''' the administrator's, the sections a manager's (GESTOR). (Pacientes, Notas, Informe de
    ''' pacientes and Importar / Exportar are opened from the menu by their own tests.)
    ''' </summary>
    <Theory>
    <InlineData("Gestor", "CitasToolStripMenuItem", "IUAgenda")>
    <InlineData("Gestor", "ControlesToolStripMenuItem", "IUControles")>
    <InlineData("Gestor", "SeguimientoATrabajosToolStripMenuItem", "IUTrabajosLaboratorio")>
    <InlineData("Gestor", "CuentasCorrientesToolStripMenuItem", "IUCuentaLaboratio")>
    <InlineData("Gestor", "CajaToolStripMenuItem", "IUCaja")>
    <InlineData("Gestor", "DirectorioToolStripMenuItem", "IUDirectorio")>
    <InlineData("Gestor", "AcercaDeMyOdontoToolStripMenuItem1", "IUAcercaDeMyOdonto")>
    <InlineData("Administrador", "ConfiguracionesToolStripMenuItem", "IUConfig")>
    Public Sub CadaMenuAbreSuFormulario(ByVal nombreTipo As String, ByVal menuItem As String, ByVal formulario As String)
        Dim u As Usuario = NuevoUsuario(nombreTipo)
        Dim m As MDIPrinicipal = Entrar(u.PNombreUsuario, CLAVE)
        Dim item As ToolStripItem = Opcion(m, menuItem)
        Assert.True(item.Available)

        ' The first modal form the click opens (ShowDialog, or a MsgBox on an error) is kept; each
        ' one is closed, as it would otherwise block the test.
        Dim modal As Form = Nothing
        ConModales(Sub() item.PerformClick(),
                   Sub(f)
                       If modal Is Nothing Then modal = f
                       f.Close()
                   End Sub)

        If modal IsNot Nothing Then
            ' Configuraciones and the About box are dialogs; any other modal is a message box.
            Assert.True(modal.GetType.Name = formulario, modal.GetType.Name & ": " & If(TextoDelMensaje(modal), modal.Text))
        Else
            Assert.Contains(m.MdiChildren, Function(f) f.GetType.Name = formulario AndAlso f.Visible)
        End If
    End Sub
End Class
