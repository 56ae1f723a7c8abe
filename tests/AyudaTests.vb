Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The Ayuda menu of the main window hands the manual and the version history to the system,
''' which opens them with the default program. There is no browser here, and Mono (as Debian builds
''' it) runs no URL handler: it looks for the address as a program under the current folder. So a
''' stand-in is put there under each address, and it writes down each start.
''' (The About box of the same menu is opened in LoginTests.)
''' </summary>
Public Class AyudaTests
    Implements IDisposable

    Private Shared ReadOnly direcciones As String() = {"http://www.softwarehouse.example/myodonto/Descargas/Manual de Usuario.pdf",
                                                        "http://www.softwarehouse.example/myodonto/Descargas/Historial de versiones.pdf"}
    Private ReadOnly carpeta As String = IO.Path.Combine(IO.Path.GetTempPath, "ayuda" & Guid.NewGuid.ToString("N"))
    Private ReadOnly carpetaAnterior As String = Environment.CurrentDirectory
    Private ReadOnly u As Usuario
    Private ReadOnly m As MDIPrinicipal

    Public Sub New()
        Entorno.Preparar()
        For Each direccion As String In direcciones
            Dim archivo As String = IO.Path.Combine(carpeta, direccion.Replace("://", ":/"))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(archivo))
            IO.File.WriteAllText(archivo, "#!/bin/sh" & vbLf & "echo ""$0"" >> """ & IO.Path.Combine(carpeta, "abiertos") & """" & vbLf)
            Process.Start(New ProcessStartInfo("chmod", "+x """ & archivo & """") With {.UseShellExecute = False}).WaitForExit()
        Next
        Environment.CurrentDirectory = carpeta

        u = NuevoUsuario(TipoUsuario.GESTOR, "clave1")
        m = Entrar(u.PNombreUsuario, "clave1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m.Close()
        Fachada.instancia.EliminarUsuario(u)
        Environment.CurrentDirectory = carpetaAnterior
        IO.Directory.Delete(carpeta, True)
    End Sub

    <Fact>
    Public Sub ManualEHistorialSeEntreganAlSistema()
        Opcion(m, "ManualDeUsuarioToolStripMenuItem1").PerformClick()
        Opcion(m, "HistorialDeActualizacionesToolStripMenuItem").PerformClick()

        ' The stand-ins run apart from the program; their lines are waited for.
        Dim abiertos As String = IO.Path.Combine(carpeta, "abiertos")
        Dim limite As Date = Now.AddSeconds(10)
        While (Not IO.File.Exists(abiertos) OrElse IO.File.ReadAllLines(abiertos).Length < 2) AndAlso Now < limite
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal(direcciones.Select(Function(d) carpeta & "/" & d),
                     IO.File.ReadAllLines(abiertos).OrderByDescending(Function(l) l.Contains("Manual")))
    End Sub
End Class
