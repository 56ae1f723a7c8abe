Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' Log in (IULogin.login) and the main window's menus (MDIPrinicipal), behind the licence gate:
''' the login form is built without showing it, so its Load (the start-up checks) never runs.
''' </summary>
Public Class LoginTests
    Implements IDisposable

    Private Const CLAVE As String = "clave1"

    Public Sub New()
        Entorno.Preparar()
    End Sub

    ''' <summary>
    ''' Closes the main windows this test left open (closing each one closes its child forms).
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As MDIPrinicipal In Mias().OfType(Of MDIPrinicipal).ToList
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' The open forms made on this test's thread (other test classes may run at the same time).
    ''' </summary>
    Private Function Mias() As IEnumerable(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) Not f.InvokeRequired).ToList
    End Function

    ''' <summary>
    ''' A user of the given type with its own name; an ODONTOLOGO gets its dentist as the
    ''' configuration form makes it.
    ''' </summary>
    Private Function NuevoUsuario(ByVal idTipo As Integer, ByVal nombreTipo As String) As Usuario
        Dim clinica As New Clinica
        clinica.PIdClinica = 1
        Dim u As New Usuario("t" & Guid.NewGuid.ToString("N").Substring(0, 12), CLAVE, clinica, New TipoUsuario(idTipo, nombreTipo))
        If nombreTipo = TipoUsuario.ODONTOLOGO Then
            Fachada.instancia.GuardarOdontologo(New Odontologo("Prueba", "Login", "prueba@example.com", New ArrayList, u))
        Else
            Fachada.instancia.GuardarUsuario(u)
        End If
        Return u
    End Function

    Private Function Entrar(ByVal usuario As String, ByVal clave As String) As IULogin
        Dim login As New IULogin
        login.Controls.Find("txtUsuarioNombre", True)(0).Text = usuario
        login.Controls.Find("txtUsuarioPassword", True)(0).Text = clave
        login.login()
        Return login
    End Function

    Private Function VentanaPrincipal() As MDIPrinicipal
        Return Mias().OfType(Of MDIPrinicipal).LastOrDefault
    End Function

    Private Function Menu(ByVal m As MDIPrinicipal, ByVal nombre As String) As ToolStripItem
        Return Menu(CType(m.Controls.Find("MenuStrip", True)(0), MenuStrip).Items, nombre)
    End Function

    Private Function Menu(ByVal items As ToolStripItemCollection, ByVal nombre As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = nombre Then Return item
            If TypeOf item Is ToolStripMenuItem Then
                Dim hallado As ToolStripItem = Menu(CType(item, ToolStripMenuItem).DropDownItems, nombre)
                If hallado IsNot Nothing Then Return hallado
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs accion and closes the first modal form it opens (ShowDialog, or a MsgBox on an error),
    ''' which would otherwise block the test; returns that form, or Nothing.
    ''' </summary>
    Private Function CerrandoModal(ByVal accion As Action) As Form
        Dim modal As Form = Nothing
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Mias()
                                       If f.Modal Then
                                           modal = f
                                           reloj.Stop()
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Dispose()
        End Try
        Return modal
    End Function

    <Fact>
    Public Sub LoginAbreLaVentanaPrincipalConElUsuarioYSusMenus()
        Dim u As Usuario = NuevoUsuario(3, TipoUsuario.GESTOR)

        Entrar(u.PNombreUsuario, CLAVE)

        Dim m As MDIPrinicipal = VentanaPrincipal()
        Assert.NotNull(m)
        Assert.True(m.Visible)
        Dim estado As StatusStrip = CType(m.Controls.Find("StatusStrip", True)(0), StatusStrip)
        Assert.Equal(u.PNombreUsuario & " - " & TipoUsuario.GESTOR, estado.Items("lblUsuario").Text)
        Assert.True(Menu(m, "CitasToolStripMenuItem").Available)
        Assert.False(Menu(m, "ConfiguracionesToolStripMenuItem").Available)
        Assert.False(Menu(m, "ExcelToolStripMenuItem1").Available)
    End Sub

    <Theory>
    <InlineData(1, "Odontologo")>
    <InlineData(2, "Administrador")>
    Public Sub CadaRolVeSusMenus(ByVal idTipo As Integer, ByVal nombreTipo As String)
        Dim u As Usuario = NuevoUsuario(idTipo, nombreTipo)

        Entrar(u.PNombreUsuario, CLAVE)

        Dim m As MDIPrinicipal = VentanaPrincipal()
        Assert.NotNull(m)
        Dim administrador As Boolean = (nombreTipo = TipoUsuario.ADMINISTRADOR)
        For Each seccion As String In {"CitasToolStripMenuItem", "PacientesToolStripMenuItem", "ControlesToolStripMenuItem", "LaboratoriosToolStripMenuItem", "CajaToolStripMenuItem", "InformesToolStripMenuItem", "DirectorioToolStripMenuItem"}
            Assert.Equal(Not administrador, Menu(m, seccion).Available)
        Next
        Assert.Equal(administrador, Menu(m, "ConfiguracionesToolStripMenuItem").Available)
        Assert.Equal(administrador, Menu(m, "ExcelToolStripMenuItem1").Available)
        Assert.True(Menu(m, "NotasToolStripMenuItem").Available)
    End Sub

    <Fact>
    Public Sub ClaveIncorrectaLoDiceYNoEntra()
        Dim u As Usuario = NuevoUsuario(3, TipoUsuario.GESTOR)
        Dim antes As Integer = Mias().OfType(Of MDIPrinicipal).Count

        Dim login As IULogin = Entrar(u.PNombreUsuario, CLAVE & "x")

        Assert.Equal("Usuario y/o clave incorrectos.", login.Controls.Find("lblMsg", True)(0).Text)
        Assert.Equal(antes, Mias().OfType(Of MDIPrinicipal).Count)
    End Sub

    ''' <summary>
    ''' Each menu of the main window opens its form; Configuraciones and Importar / Exportar are
    ''' the administrator's, the sections a manager's (GESTOR).
    ''' </summary>
    <Theory>
    <InlineData("Gestor", "CitasToolStripMenuItem", "IUAgenda")>
    <InlineData("Gestor", "PacientesToolStripMenuItem", "IUGestionPaciente")>
    <InlineData("Gestor", "ControlesToolStripMenuItem", "IUControles")>
    <InlineData("Gestor", "SeguimientoATrabajosToolStripMenuItem", "IUTrabajosLaboratorio")>
    <InlineData("Gestor", "CuentasCorrientesToolStripMenuItem", "IUCuentaLaboratio")>
    <InlineData("Gestor", "NotasToolStripMenuItem", "IUNota")>
    <InlineData("Gestor", "CajaToolStripMenuItem", "IUCaja")>
    <InlineData("Gestor", "InformeDePacientesToolStripMenuItem", "IUInformePacientes")>
    <InlineData("Gestor", "DirectorioToolStripMenuItem", "IUDirectorio")>
    <InlineData("Gestor", "AcercaDeMyOdontoToolStripMenuItem1", "IUAcercaDeMyOdonto")>
    <InlineData("Administrador", "ConfiguracionesToolStripMenuItem", "IUConfig")>
    <InlineData("Administrador", "ExcelToolStripMenuItem1", "IUExprotarExcel")>
    Public Sub CadaMenuAbreSuFormulario(ByVal nombreTipo As String, ByVal menuItem As String, ByVal formulario As String)
        Dim u As Usuario = NuevoUsuario(If(nombreTipo = TipoUsuario.GESTOR, 3, 2), nombreTipo)
        Entrar(u.PNombreUsuario, CLAVE)
        Dim m As MDIPrinicipal = VentanaPrincipal()
        Dim item As ToolStripItem = Menu(m, menuItem)
        Assert.True(item.Available)

        Dim modal As Form = CerrandoModal(Sub() item.PerformClick())

        If modal IsNot Nothing Then
            ' Configuraciones and the About box are dialogs; any other modal is a message box.
            ' (Mono's message box keeps its text in a private field.)
            Dim mensaje As Reflection.FieldInfo = modal.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Assert.True(modal.GetType.Name = formulario, modal.GetType.Name & ": " & If(mensaje Is Nothing, modal.Text, mensaje.GetValue(modal)))
        Else
            Assert.Contains(m.MdiChildren, Function(f) f.GetType.Name = formulario AndAlso f.Visible)
        End If
    End Sub
End Class
