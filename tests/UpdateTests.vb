Imports MySql.Data.MySqlClient

''' <summary>
''' The updater (UpDate) run as IULogin.AutoUpdate runs it: UpDate.exe in the Update folder of a program
''' folder, started with its six arguments, against a local FTP server standing in for the maker's.
''' The client is registered through the setup program in that folder; the program and its updates are
''' this test's own rows in the central database.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    Private Const UsuarioFtp As String = "actualizaciones@ralrevia.example"
    Private Const ClaveFtp As String = "CONTRASENIA_FTP"
    Private ReadOnly temporal As String = IO.Path.Combine(IO.Path.GetTempPath(), "update" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly carpeta As New CarpetaDePrograma()
    Private ReadOnly carpetaFtp As String = IO.Path.Combine(temporal, "ftp")
    Private ReadOnly idPrograma As Integer = New Random().Next(100000, 900000)
    Private servidorFtp As Process

    Public Sub New()
        Entorno.Preparar()
    End Sub

    <Fact>
    Public Sub AplicaLasActualizacionesPendientesYReiniciaElPrograma()
        Dim mail As String = Instalacion.MailNuevo()
        Dim registro = Instalacion.Registrar(carpeta, mail)
        ' The clinic program the registration started is closed, as IULogin.AutoUpdate ends it
        carpeta.Terminar()
        Dim nombre As String = "Prueba" & idPrograma
        Dim bdCliente As String = "valledor_" & registro.Nro

        ' One pending update of program and database, its files on the FTP server as the code asks
        Dim carpetaVersion As String = IO.Path.Combine(carpetaFtp, nombre, "Updates", "1.0." & idPrograma)
        IO.Directory.CreateDirectory(IO.Path.Combine(carpetaVersion, "SW"))
        IO.Directory.CreateDirectory(IO.Path.Combine(carpetaVersion, "BD"))
        Dim contenido As String = IO.Path.Combine(temporal, "zip")
        IO.Directory.CreateDirectory(IO.Path.Combine(contenido, "Plantillas"))
        IO.File.WriteAllText(IO.Path.Combine(contenido, "Plantillas", "leeme.txt"), "version " & idPrograma)
        Dim zip As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m zipfile -c """ & IO.Path.Combine(carpetaVersion, "SW", "programa.zip") & """ Plantillas/") With {.UseShellExecute = False, .WorkingDirectory = contenido})
        zip.WaitForExit()
        IO.File.WriteAllText(IO.Path.Combine(carpetaVersion, "BD", "script.sql"),
                             "CREATE TABLE PRUEBA_UPDATE (Id INT, Texto VARCHAR(20));" & vbLf & "INSERT INTO PRUEBA_UPDATE VALUES (" & idPrograma & ", 'uno; dos');" & vbLf)
        Ejecutar("central", "INSERT INTO PROGRAMA (id_programa, nombre, generico, id_progpadre, precio) VALUES (@p, @n, 1, 0, 0)", ("@p", idPrograma), ("@n", nombre))
        Ejecutar("central", "INSERT INTO ACTUALIZACIONES (id_actualizacion, nro_actualizacion, id_programa, id_cliente, Descripcion, Fecha, Tipo) VALUES (@p, @nro, @p, 0, 'Prueba', CURDATE(), 3)",
                 ("@p", idPrograma), ("@nro", "1.0." & idPrograma))
        Ejecutar("central", "INSERT INTO ARCHIVOS_ACTUALIZACION (id_actualizacion, tipo, archivo) VALUES (@p, 1, 'programa.zip'), (@p, 2, 'script.sql')", ("@p", idPrograma))
        Try
            Dim puerto As Integer = IniciarFtp()

            ' The program started again runs up to its own gate message
            Assert.Equal(1, Actualizar(puerto, registro.Nro))
            Assert.True(carpeta.Ventana("MyOdonto"))
            carpeta.Terminar()
            Dim leeme As String = IO.Path.Combine(carpeta.Ruta, "Plantillas", "leeme.txt")
            Assert.Equal("version " & idPrograma, IO.File.ReadAllText(leeme))
            Assert.Equal(idPrograma, CInt(Consultar(bdCliente, "SELECT Id FROM PRUEBA_UPDATE").Rows(0)(0)))
            Assert.Equal("uno; dos", CStr(Consultar(bdCliente, "SELECT Texto FROM PRUEBA_UPDATE").Rows(0)(0)))
            Dim registradas = Consultar(bdCliente, "SELECT * FROM ACTUALIZACIONES")
            Assert.Equal(1, registradas.Rows.Count)
            Assert.Equal(idPrograma, CInt(registradas.Rows(0)("id_Actualizacion")))
            Assert.Equal("PC-PRUEBA", CStr(registradas.Rows(0)("IdPC")))

            ' Nothing pending any more: nothing is fetched, the program is started again
            IO.File.Delete(leeme)
            Assert.Equal(1, Actualizar(puerto, registro.Nro))
            Assert.True(carpeta.Ventana("MyOdonto"))
            Assert.False(IO.File.Exists(leeme))
            Assert.Equal(1, Consultar(bdCliente, "SELECT * FROM PRUEBA_UPDATE").Rows.Count)
            Assert.Equal(1, Consultar(bdCliente, "SELECT * FROM ACTUALIZACIONES").Rows.Count)
        Finally
            Ejecutar("central", "DELETE FROM ARCHIVOS_ACTUALIZACION WHERE id_actualizacion=@p", ("@p", idPrograma))
            Ejecutar("central", "DELETE FROM ACTUALIZACIONES WHERE id_actualizacion=@p", ("@p", idPrograma))
            Ejecutar("central", "DELETE FROM PROGRAMA WHERE id_programa=@p", ("@p", idPrograma))
        End Try
    End Sub

    <Fact>
    Public Sub ConMenosArgumentosMuestraSuError()
        Using p As Process = carpeta.Iniciar(IO.Path.Combine("Update", "UpDate.exe"), "6 " & carpeta.Ruta)
            ' The error waits in a message box titled with the program's name; the program is not started
            Assert.True(carpeta.Ventana("UpDate"))
            Assert.False(p.HasExited)
            Assert.False(carpeta.Ventana("MyOdonto", 1))
        End Using
    End Sub

    Private Function IniciarFtp() As Integer
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = DirectCast(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        servidorFtp = Process.Start(New ProcessStartInfo("/usr/bin/python3",
            "-m pyftpdlib -i 127.0.0.1 -p " & puerto & " -d """ & carpetaFtp & """ -u " & UsuarioFtp & " -P " & ClaveFtp) With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Its log is read and dropped, so that a full pipe never stops it
        AddHandler servidorFtp.ErrorDataReceived, Sub(s, e)
                                                  End Sub
        servidorFtp.BeginErrorReadLine()
        For i As Integer = 1 To 50
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", puerto)
                    Exit For
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return puerto
    End Function

    ''' <summary>Runs UpDate.exe with the six arguments IULogin.AutoUpdate passes; returns its exit code.</summary>
    Private Function Actualizar(ByVal puerto As Integer, ByVal nro As String) As Integer
        Dim config As String = IO.Path.Combine(carpeta.Ruta, "Update", "UpDate.exe.config")
        IO.File.WriteAllText(config, IO.File.ReadAllText(config).Replace("ftp://ralrevia.example:21/", "ftp://127.0.0.1:" & puerto & "/"))
        Dim argumentos As String = String.Join(" ", {CStr(idPrograma), carpeta.Ruta.Replace(" ", "$"), "MyOdonto.exe", nro, "PC-PRUEBA", "0"})
        Using p As Process = carpeta.Iniciar(IO.Path.Combine("Update", "UpDate.exe"), argumentos)
            If Not p.WaitForExit(120000) Then
                p.Kill()
                Throw New TimeoutException("UpDate.exe no terminó")
            End If
            Return p.ExitCode
        End Using
    End Function

    Friend Shared Sub Ejecutar(ByVal baseDatos As String, ByVal sql As String, ParamArray parametros() As (String, Object))
        Using cn As New MySqlConnection("server=127.0.0.1;port=3306;user id=myodonto;password=myodonto;database=" & baseDatos)
            cn.Open()
            Using cmd As New MySqlCommand(sql, cn)
                For Each p In parametros
                    cmd.Parameters.AddWithValue(p.Item1, p.Item2)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Function Consultar(ByVal baseDatos As String, ByVal sql As String) As DataTable
        Return Instalacion.Consultar(baseDatos, sql, "@x", 0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If servidorFtp IsNot Nothing AndAlso Not servidorFtp.HasExited Then servidorFtp.Kill()
        carpeta.Dispose()
        Try
            IO.Directory.Delete(temporal, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class
