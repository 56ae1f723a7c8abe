Imports Dominio
Imports MySql.Data.MySqlClient
Imports WindowsApplication1

''' <summary>
''' The setup program (WindowsApplication1) behind its internet check, which refuses here:
''' registration, the paid plan, the client number by e-mail and setting up a PC, through its own forms.
''' </summary>
Public Class SetupTests
    Public Sub New()
        Entorno.Preparar()
        Instalacion.Preparar()
    End Sub

    <Fact>
    Public Sub RegistroRechazaDatosInvalidos()
        Dim mail As String = Instalacion.MailNuevo()
        Dim fun As New Funciones()
        fun.AgregarCliente(New Cliente(0, fun.GenerarNroCliente(), "Ya Registrado", New Programa(6), "", "", True,
                                       Date.Today.ToShortDateString(), True, mail, 0, False, "127.0.0.1", "Uruguay", 0))
        Dim casos = {
            ({"", "Perez", "a@b.com", "a@b.com", "Uruguay"}, "Debe ingresar un nombre."),
            ({"Ana", "Perez", "a.b.com", "a.b.com", "Uruguay"}, "El Email ingresado no es válido"),
            ({"Ana", "Perez", "a@b.com", "otro@b.com", "Uruguay"}, "La confirmación del Email no coincide con el mail ingresado."),
            ({"Ana", "Perez", "a@b.com", "a@b.com", "Seleccione un país"}, "Debe seleccionar un país"),
            ({"Ana", "Perez", mail, mail, "Uruguay"}, "El Email ingresado ya corresponde a un cliente.")}
        For Each caso In casos
            Dim f As IURegistro = Instalacion.FormRegistro(caso.Item1(0), caso.Item1(1), caso.Item1(2), caso.Item1(3), caso.Item1(4))
            Assert.Equal(caso.Item2, Assert.ThrowsAny(Of Exception)(Function() f.validarDatos()).Message)
        Next
    End Sub

    <Fact>
    Public Sub RegistroDeUnClienteNuevo()
        Dim mail As String = Instalacion.MailNuevo()
        Using carpeta As New CarpetaDePrograma()
            Dim r = Instalacion.Registrar(carpeta, mail)

            Dim c = Instalacion.Consultar("central", "SELECT * FROM Clientes WHERE mail=@m", "@m", mail).Rows(0)
            Assert.Equal("Ana Perez", CStr(c("Nombre")))
            Assert.True(CBool(c("Habilitado")))
            Assert.True(CBool(c("dePrueba")))
            Assert.Equal("127.0.0.1", CStr(c("Server")))
            Dim g = Instalacion.Consultar("gestion", "SELECT * FROM client WHERE email=@m", "@m", mail).Rows(0)
            Assert.Equal(New CifSha1().Cifrar("clave1", "UTF-8"), CStr(g("pass")))
            Assert.Equal("Uruguay", CStr(g("country")))
            Dim m = Instalacion.Consultar("central", "SELECT * FROM MAILS WHERE Destino=@m", "@m", mail)
            Assert.Equal(1, m.Rows.Count)
            Assert.Contains(r.Nro, CStr(m.Rows(0)("Cuerpo")))

            ' Config.ini as Datos reads it: the client's database, created and loaded from the clinic schema
            Dim bd = Instalacion.ConConfig(r.ConfigIni, Function() Datos.Persistente.EjecutarSQL("SELECT DATABASE() AS bd, COUNT(*) AS n FROM MONEDAS", Nothing, "t"))
            Assert.Equal("valledor_" & r.Nro, CStr(bd.Tables("t").Rows(0)("bd")), ignoreCase:=True)
            Assert.Equal(2L, CLng(bd.Tables("t").Rows(0)("n")))

            ' The clinic program it started runs on that Config.ini up to its own gate message
            Assert.True(carpeta.Ventana("MyOdonto"))
        End Using
    End Sub

    <Fact>
    Public Sub DePagoFacturaSinPagarYSaleDePrueba()
        Dim mail As String = Instalacion.MailNuevo()
        Dim fun As New Funciones()
        Dim cli As New Cliente(0, fun.GenerarNroCliente(), "Ana Perez", New Programa(6), "", "", True,
                               Date.Today.ToShortDateString(), True, mail, 0, False, "127.0.0.1", "Uruguay", 0)
        fun.AgregarCliente(cli)
        Dim cliG As New ClienteGestion(0, "Ana", "Perez", "clave1", mail, "", "Uruguay")
        FuncionesGestion.AgregarClienteGestion(cliG)
        Dim f As New IUAmpliarLicencia(cliG, cli)
        Assert.Equal("900.00 USD", Instalacion.Texto(f, "txtCostoP3").Replace(",", "."))

        ' Answering No to the confirmation writes nothing
        Using New Avisos(DialogResult.No)
            Pulsar(f, "BtnSiguiente_Click")
        End Using
        Assert.Equal(0, Instalacion.Consultar("gestion", "SELECT * FROM invoice WHERE client_id=@c", "@c", cliG.pId).Rows.Count)

        DirectCast(f.Controls.Find("Rb3", True)(0), RadioButton).Checked = True
        Using avisos As New Avisos(DialogResult.Yes)
            Pulsar(f, "BtnSiguiente_Click")
            Assert.Contains(mail, avisos.Textos.Last())
        End Using
        Dim factura = Instalacion.Consultar("gestion", "SELECT * FROM invoice WHERE client_id=@c", "@c", cliG.pId)
        Assert.Equal(1, factura.Rows.Count)
        Assert.Equal("unpaid", CStr(factura.Rows(0)("status")))
        Dim lineas = Instalacion.Consultar("gestion", "SELECT title, price FROM invoice_item WHERE invoice_id=@f ORDER BY id", "@f", factura.Rows(0)("id"))
        Assert.Equal({"Licencia - MyOdonto", "Cuota Anual - MyOdonto"}, lineas.Rows.Cast(Of DataRow).Select(Function(l) CStr(l("title"))))
        Assert.Equal({900D, 300D}, lineas.Rows.Cast(Of DataRow).Select(Function(l) CDec(l("price"))))
        Dim c = Instalacion.Consultar("central", "SELECT dePrueba, IdPlan FROM Clientes WHERE id_cliente=@c", "@c", cli.pId).Rows(0)
        Assert.False(CBool(c("dePrueba")))
        Assert.Equal(3, CInt(c("IdPlan")))
        Assert.Contains(CStr(factura.Rows(0)("hash")), CStr(Instalacion.Consultar("central", "SELECT Cuerpo FROM MAILS WHERE Destino=@m", "@m", mail).Rows(0)("Cuerpo")))
    End Sub

    <Fact>
    Public Sub BuscaElNumeroDeClientePorMail()
        Dim mail As String = Instalacion.MailNuevo()
        Dim fun As New Funciones()
        Dim nro As String = fun.GenerarNroCliente()
        fun.AgregarCliente(New Cliente(0, nro, "Ana Perez", New Programa(6), "", "", True,
                                       Date.Today.ToShortDateString(), True, mail, 0, False, "127.0.0.1", "Uruguay", 0))
        Dim f As New IUCliente()
        For Each caso In {(mail, nro, DirectCast(Nothing, String)),
                          (Instalacion.MailNuevo(), "", "No se encontró  un cliente con el Email especificado."),
                          ("sin-arroba", "", "El Email ingresado no es válido")}
            f.Controls.Find("txtNro", True)(0).Text = ""
            f.Controls.Find("TxtMail", True)(0).Text = caso.Item1
            Using avisos As New Avisos(DialogResult.OK)
                Pulsar(f, "Button3_Click")
                Assert.Equal(caso.Item3, avisos.Textos.SingleOrDefault())
            End Using
            Assert.Equal(caso.Item2, Instalacion.Texto(f, "txtNro"))
        Next
    End Sub

    <Fact>
    Public Sub ConfiguraEstaPcParaUnCliente()
        Dim f As New IUCliente()
        f.Controls.Find("txtNro", True)(0).Text = "NO" & New Funciones().GenerarNroCliente()
        Dim escrito As String = Instalacion.CapturarConfig(
            Sub()
                Using avisos As New Avisos(DialogResult.OK)
                    Pulsar(f, "btoSiguiente_Click")
                    Assert.Equal("No se a encontrado un cliente con el Nro. especificado.", avisos.Textos.Single())
                End Using
            End Sub)
        Assert.Null(escrito)

        ' A client registered on another PC (its database made there), set up on this one
        Using otraPc As New CarpetaDePrograma(), carpeta As New CarpetaDePrograma()
            Dim nro As String = Instalacion.Registrar(otraPc, Instalacion.MailNuevo()).Nro
            carpeta.Configurar("IUCliente txtNro=" & nro & " btoSiguiente_Click")
            Assert.True(carpeta.Ventana("MyOdonto"))
            escrito = IO.File.ReadAllText(IO.Path.Combine(carpeta.Ruta, "Config.ini"))
            Dim lineas As String() = escrito.Split({vbCrLf, vbLf}, StringSplitOptions.None)
            Assert.Equal(f.Encripta("127.0.0.1"), lineas(3))
            Assert.Equal(f.Encripta("valledor_" & nro), lineas(9))
            Assert.Equal(f.Encripta(nro), lineas(11))

            ' Behind the gate, a login on that Config.ini reaches the main window
            Dim principal = Instalacion.ConConfig(escrito, Function() Entrar("admin", "admin"))
            Assert.NotNull(principal)
            principal.Close()
        End Using
    End Sub
End Class

''' <summary>
''' Answers the message boxes shown while it lives (under Mono a MsgBox is a modal form on this thread,
''' so a timer on the same thread reaches it): keeps each text and closes it with the given answer.
''' </summary>
Public Class Avisos
    Implements IDisposable
    Private WithEvents reloj As New Timer With {.Interval = 100}
    Private ReadOnly respuesta As DialogResult
    Public ReadOnly Textos As New List(Of String)

    Public Sub New(ByVal respuesta As DialogResult)
        Me.respuesta = respuesta
        reloj.Start()
    End Sub

    Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
        For Each f As Form In Mias()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Textos.Add(TextoDelMensaje(f))
                f.DialogResult = respuesta
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Stop()
        reloj.Dispose()
    End Sub
End Class

''' <summary>
''' What the setup program finds beside its exe on a client's PC, put where the code looks under
''' dotnet test (Application.StartupPath, and the current folder for cmd.exe), and its host settings
''' pointed at this machine.
''' </summary>
Public Module Instalacion
    Private preparada As Boolean
    Private ReadOnly cerrojoConfig As New Object

    Public ReadOnly Property Raiz As String
        Get
            Dim d As String = IO.Path.GetDirectoryName(New Uri(GetType(Instalacion).Assembly.CodeBase).LocalPath)
            Do Until IO.File.Exists(IO.Path.Combine(d, "MyOdonto.slnx"))
                d = IO.Path.GetDirectoryName(d)
            Loop
            Return d
        End Get
    End Property

    Public Sub Preparar()
        If preparada Then Return
        For Each archivo As String In {"stubs/cmd.exe", "stubs/mysql.exe", "Interface/src/myodontobd.sql"}
            IO.File.Copy(IO.Path.Combine(Raiz, archivo), IO.Path.Combine(Application.StartupPath, IO.Path.GetFileName(archivo)), True)
        Next
        Dim ajustes = DirectCast(GetType(MDI).Assembly.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        For Each servidor As String In {"ServidorWeb", "ServidorCliente", "ServidorMysql"}
            ajustes(servidor) = "127.0.0.1"
        Next
        preparada = True
    End Sub

    Public Function MailNuevo() As String
        Return "prueba" & Guid.NewGuid().ToString("N").Substring(0, 12) & "@ejemplo.com"
    End Function

    Public Function FormRegistro(ByVal nombre As String, ByVal apellido As String, ByVal mail As String, ByVal confirmacion As String, ByVal pais As String) As IURegistro
        Dim f As New IURegistro With {.MdiParent = New MDI()}
        For Each valor In CamposDelRegistro(nombre, apellido, mail, confirmacion, pais)
            f.Controls.Find(valor.Item1, True)(0).Text = valor.Item2
        Next
        Return f
    End Function

    ''' <summary>What is typed into IURegistro's fields (control, text).</summary>
    Private Function CamposDelRegistro(ByVal nombre As String, ByVal apellido As String, ByVal mail As String, ByVal confirmacion As String, ByVal pais As String) As (String, String)()
        Return {("txtNombre", nombre), ("txtapellido", apellido), ("TxtMail", mail), ("txtConfirmacionMail", confirmacion),
                ("txtPass", "clave1"), ("CboPais", pais)}
    End Function

    ''' <summary>
    ''' A trial registration as a user makes it: IURegistro "Siguiente" in the setup program's own process
    ''' in the program folder, which ends it. Returns the client number and the Config.ini it wrote.
    ''' </summary>
    Public Function Registrar(ByVal carpeta As CarpetaDePrograma, ByVal mail As String) As (Nro As String, ConfigIni As String)
        carpeta.Configurar("IURegistro " & String.Join(" ", CamposDelRegistro("Ana", "Perez", mail, mail, "Uruguay").Select(Function(c) c.Item1 & "=" & c.Item2)) & " BtnSiguiente_Click")
        Return (CStr(Consultar("central", "SELECT nro_cliente FROM Clientes WHERE mail=@m", "@m", mail).Rows(0)(0)),
                IO.File.ReadAllText(IO.Path.Combine(carpeta.Ruta, "Config.ini")))
    End Function

    ''' <summary>
    ''' Runs accion from the program folder and returns the Config.ini it wrote there (Nothing if none),
    ''' putting the previous file back.
    ''' </summary>
    Public Function CapturarConfig(ByVal accion As Action) As String
        Dim ruta As String = IO.Path.Combine(Application.StartupPath, "Config.ini")
        SyncLock cerrojoConfig
            Dim anterior As Byte() = IO.File.ReadAllBytes(ruta)
            Dim carpeta As String = Environment.CurrentDirectory
            IO.File.Delete(ruta)
            Try
                Environment.CurrentDirectory = Application.StartupPath
                accion()
                Return If(IO.File.Exists(ruta), IO.File.ReadAllText(ruta), Nothing)
            Finally
                Environment.CurrentDirectory = carpeta
                IO.File.WriteAllBytes(ruta, anterior)
            End Try
        End SyncLock
    End Function

    ''' <summary>Runs consulta with configIni as the program's Config.ini, then puts the previous one back.</summary>
    Public Function ConConfig(Of T)(ByVal configIni As String, ByVal consulta As Func(Of T)) As T
        Dim ruta As String = IO.Path.Combine(Application.StartupPath, "Config.ini")
        SyncLock cerrojoConfig
            Dim anterior As Byte() = IO.File.ReadAllBytes(ruta)
            Try
                IO.File.WriteAllText(ruta, configIni)
                Return consulta()
            Finally
                IO.File.WriteAllBytes(ruta, anterior)
            End Try
        End SyncLock
    End Function

    Public Function Texto(ByVal f As Form, ByVal control As String) As String
        Return f.Controls.Find(control, True)(0).Text
    End Function

    Public Function Consultar(ByVal baseDatos As String, ByVal sql As String, ByVal parametro As String, ByVal valor As Object) As DataTable
        Using cn As New MySqlConnection("server=127.0.0.1;port=3306;user id=myodonto;password=myodonto;database=" & baseDatos)
            Dim t As New DataTable()
            Using da As New MySqlDataAdapter(sql, cn)
                da.SelectCommand.Parameters.AddWithValue(parametro, valor)
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function
End Module

''' <summary>
''' The programs as installed on a client's PC: a copy of bin/ (without Config.ini) in a folder of its
''' own, the setup program's hosts pointed at this machine (bin/MyOdontoConfig.exe.config), and beside
''' them the test helper Arranque.exe with those settings. The programs run there in processes of their
''' own, as a user starts them; Terminar (and the end of the folder) ends each process started there.
''' </summary>
Public Class CarpetaDePrograma
    Implements IDisposable
    Public ReadOnly Ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), "prog" & Guid.NewGuid().ToString("N").Substring(0, 8))

    Public Sub New()
        Process.Start("cp", "-a """ & IO.Path.Combine(Instalacion.Raiz, "bin") & """ """ & Ruta & """").WaitForExit()
        IO.File.Delete(IO.Path.Combine(Ruta, "Config.ini"))
        Dim config As String = IO.Path.Combine(Ruta, "MyOdontoConfig.exe.config")
        IO.File.WriteAllText(config, Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(config), "<value>[^<]*</value>", "<value>127.0.0.1</value>"))
        IO.File.Copy(config, IO.Path.Combine(Ruta, "Arranque.exe.config"))
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(CarpetaDePrograma).Assembly.CodeBase).LocalPath), "Arranque.exe"), IO.Path.Combine(Ruta, "Arranque.exe"))
    End Sub

    ''' <summary>Starts the program (a path inside the folder) with mono, from the folder.</summary>
    Public Function Iniciar(ByVal programa As String, ByVal argumentos As String) As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(Ruta, programa) & """ " & argumentos) With {.UseShellExecute = False, .WorkingDirectory = Ruta})
    End Function

    ''' <summary>
    ''' The setup program's screen worked by Arranque.exe with these arguments (see Arranque.vb); waits
    ''' until the setup program ends the process itself at the end of its job.
    ''' </summary>
    Public Sub Configurar(ByVal argumentos As String)
        Using p As Process = Iniciar("Arranque.exe", argumentos)
            Assert.True(p.WaitForExit(120000))
            Assert.Equal(1, p.ExitCode)
        End Using
    End Sub

    ''' <summary>
    ''' Whether a window of that title shows within 30 seconds, or the given half seconds (a program's
    ''' message boxes carry its name).
    ''' </summary>
    Public Function Ventana(ByVal titulo As String, Optional ByVal intentos As Integer = 60) As Boolean
        For i As Integer = 1 To intentos
            Dim arbol As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim ventanas As String = arbol.StandardOutput.ReadToEnd()
            arbol.WaitForExit()
            If ventanas.Contains("""" & titulo & """:") Then Return True
            Threading.Thread.Sleep(500)
        Next
        Return False
    End Function

    ''' <summary>Ends every process started from the folder, and waits until they are gone.</summary>
    Public Sub Terminar()
        Process.Start("pkill", "-f " & Ruta).WaitForExit()
        For i As Integer = 1 To 50
            Dim quedan As Process = Process.Start("pgrep", "-f " & Ruta)
            quedan.WaitForExit()
            If quedan.ExitCode <> 0 Then Return
            Threading.Thread.Sleep(100)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Terminar()
        IO.Directory.Delete(Ruta, True)
    End Sub
End Class
