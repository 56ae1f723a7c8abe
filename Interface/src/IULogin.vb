Imports Dominio
Imports Servicios
Imports System.Threading.Thread
Imports System.Net
Imports System.Security.Cryptography
Imports System.IO
''' <summary>
''' Login form. On load it runs a chain of startup checks while a wait dialog shows on a second
''' thread, then authenticates the user and opens the main MDI window. The public fields
''' AmpliarLicencia and pagosVerificados are set by the dialogs that receive Me.
''' </summary>
Public Class IULogin
    ''' <summary>
    ''' Client number decoded from the config file, used for the license lookup and passed to the
    ''' updater.
    ''' </summary>
    Private nroCliente As String
    Private IdPC As String


    'Thread
    Private ProcesoEspera As Threading.Thread

    ''' <summary>
    ''' Set by the expired-trial dialog, which receives this form; LicenciaPruebaVencida returns it,
    ''' and False ends the process.
    ''' </summary>
    Public AmpliarLicencia As Boolean = False
    ''' <summary>
    ''' Stays False unless VerificarPagos finds no pending invoices or the unpaid-invoices dialog
    ''' sets it; inicializar exits the process while it is still False.
    ''' </summary>
    Public pagosVerificados As Boolean = False

    ''' <summary>
    ''' Reads Config.ini from the startup folder line by line into a list, then decodes the 12th and
    ''' 14th lines (indices 11 and 13) into nroCliente and IdPC. When the file is missing it stops
    ''' the wait thread, launches the configuration program and ends the process.
    ''' </summary>
    Private Sub cargarConfiguaracion()

        Dim strConfigLine As String
        Dim strFileName As String
        Dim m_FicheroConfiguracion As String
        Dim fs As StreamReader

        m_FicheroConfiguracion = System.Windows.Forms.Application.StartupPath
        strFileName = m_FicheroConfiguracion & "\" & "Config.ini" ' Nombre fichero a leer


        If Not (File.Exists(strFileName)) Then
            'Se aborta el proceso de espera
            ProcesoEspera.Abort()
            'Mostrar mensaje
            Dim nombreAl As String = IO.Path.Combine(Application.StartupPath, "MyOdontoConfig.exe")

            ' Shell does not wait for the launched program, so the exit below follows immediately.
            Shell(nombreAl, AppWinStyle.NormalFocus)

            Environment.Exit(1)
        End If
        fs = New StreamReader(strFileName)

        strConfigLine = ""

        Dim elements As New ArrayList()
        Try
            Do
                strConfigLine = fs.ReadLine()
                If Not strConfigLine Is Nothing Then
                    elements.Add(strConfigLine)
                End If

            Loop While Not strConfigLine Is Nothing

            ' A file with fewer than 14 lines makes this indexing throw; the Catch closes the
            ' reader and rethrows to inicializar, which shows the message.
            nroCliente = DesEncripta(elements(11))
            IdPC = DesEncripta(elements(13))

            fs.DiscardBufferedData()
            fs.Dispose()
            fs.Close()

        Catch ex As System.Exception
            fs.DiscardBufferedData()
            fs.Dispose()
            fs.Close()
            Throw ex


        End Try


    End Sub


    ''' <summary>
    ''' Each pair of hex characters in Pass becomes one output character: its byte value is XORed
    ''' with the code of the next key character. A 6-character input yields 3 characters using key
    ''' positions 1, 2 and 3; an odd length leaves a final single hex digit decoded alone.
    ''' </summary>
    Private Function DesEncripta(ByVal Pass As String) As String
        Dim I As Integer
        Dim J As Integer
        Dim Letra As String
        Dim L_Clave As String
        Dim Cadena As String
        Dim Clave As String

        Cadena = ""
        Clave = "%ü&/&%#$A" ' Se puede modificar la clave
        J = 1
        For I = 1 To Len(Pass) Step 2
            Letra = Mid$(Pass, I, 2)
            ' (J - 1) Mod Len(Clave) + 1 maps the 1-based pair counter onto 1..Len(Clave), so the
            ' key repeats; with this 9-character key the tenth pair uses key position 1 again.
            L_Clave = Mid$(Clave, (J - 1) Mod Len(Clave) + 1, 1)
            ' Prefixing "&h" makes Val parse the pair as hexadecimal.
            Cadena = Cadena & Chr(Asc(L_Clave) Xor Val("&h" & Letra))

            J = J + 1
        Next
        DesEncripta = Cadena
    End Function

    ''' <summary>
    ''' Errors escaping login are shown in a message box, although login already reports its own
    ''' exceptions in lblMsg.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            login()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Authenticates through the facade. On success it loads the full user type, and for dentists
    ''' also their record and schedules, then builds the main window with both; o stays Nothing for
    ''' other types. Permissions are loaded before the main window is shown and this form closes. A
    ''' failed login or any exception restores the cursor and puts the message in lblMsg.
    ''' </summary>
    Public Sub login()
        Try

            Me.Cursor = Cursors.WaitCursor
            Dim u As Usuario = Servicios.Fachada.instancia.Login(txtUsuarioNombre.Text, txtUsuarioPassword.Text)
            Dim o As Odontologo = Nothing
            If Not (u Is Nothing) Then

                ' The user returned by Login carries only the type id; the full type is needed for
                ' the name comparison below and the label text.
                u.PTipoUsuario = Servicios.Fachada.instancia.CargarTipoUsuarioXid(u.PTipoUsuario.PIdTipoUsuario)

                If u.PTipoUsuario.PNombre = TipoUsuario.ODONTOLOGO Then
                    o = Servicios.Fachada.instancia.CargarOdontologoXUsuario(u.PIdUsuario)
                    o.PHorarios = Servicios.Fachada.instancia.CargarHorariosXOdontologo(o.PIdOdontologo)
                End If
                'mandar o 
                Dim m As New MDIPrinicipal(u, o)
                m.lblUsuario.Text = u.PNombreUsuario & " - " & u.PTipoUsuario.PNombre

                'cargar permisos - Lic de usuario ----------

                m.CargarPermisosUsuario()

                m.Show()
                Me.Cursor = Cursors.Default
                Me.Close()
            Else
                Me.Cursor = Cursors.Default
                Throw New Exception("Usuario y/o clave incorrectos.")
            End If


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.lblMsg.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows the expired-trial dialog modally, passing Me so the dialog can set AmpliarLicencia,
    ''' which is read after the dialog closes.
    ''' </summary>
    Public Function LicenciaPruebaVencida(ByVal cliG As ClienteGestion, ByVal CliO As ClientePelravel) As Boolean

        Dim frm As New IULicenciaVencida(Me, cliG, CliO)
        frm.ShowDialog()
        Return AmpliarLicencia


    End Function

    Public Function VerificarFacturas(ByVal cli As ClienteGestion) As Boolean
        If Not cli Is Nothing Then
            Dim ArFacturas As ArrayList = FuncionesGestion.CargarfacturasPendientes(cli)
        End If


    End Function


    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' KeyValue 13 is Enter: in the password box it submits, in the user box it moves focus to the
    ''' password.
    ''' </summary>
    Private Sub txtUsuarioPassword_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsuarioPassword.KeyUp
        If e.KeyValue = 13 Then
            login()
        End If

    End Sub

    Private Sub txtUsuarioNombre_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsuarioNombre.KeyUp
        If e.KeyValue = 13 Then
            txtUsuarioPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The wait dialog runs on its own thread while inicializar performs its blocking checks on the
    ''' UI thread; the thread is aborted once they finish.
    ''' </summary>
    Private Sub IULogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EjecutarEspera()
        inicializar()
        ProcesoEspera.Abort()
    End Sub
    Private Sub EjecutarEspera()

        ProcesoEspera = New Threading.Thread(New Threading.ThreadStart(AddressOf MostrarCartelEspera))

        ProcesoEspera.Start()

    End Sub

    ''' <summary>
    ''' Runs on the ProcesoEspera thread, where ShowDialog blocks until the thread is aborted; the
    ''' Finally then re-enables the login form.
    ''' </summary>
    Public Sub MostrarCartelEspera()

        Dim frm As New IUCargaInicial
        Try
            frm.ShowDialog()
        Finally
            ' Con Mono el cartel modal deshabilita también el login y, abortado este hilo, no lo
            ' vuelve a habilitar (un formulario deshabilitado no se deja cerrar).
            Me.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Runs the startup checks in order. Config comes first because it supplies nroCliente and
    ''' IdPC. Then come the internet check and the update check, which may exit to run the updater.
    ''' Next is the license lookup by client number, then the disabled, trial and payment checks,
    ''' and finally first-run setup. Any exception stops the wait thread, shows the message and
    ''' closes the form.
    ''' </summary>
    Public Sub inicializar()
        Dim cli As ClientePelravel
        Dim cliG As ClienteGestion
        Try
            'cargar configiguracion
            cargarConfiguaracion()

            'Verificar coneccion a internet
            If Not HayInternet() Then
                Throw New Exception("Se detectó que no hay conexión a internet, compruebe su conexión y vuelva a intentarlo.")
            End If

            'verificar actualizaciones
            AutoUpdate()

            'buscarCliente
            cli = Fachada.instancia.CargarClientesPelravel(nroCliente)

            ' With no license record for the client number, the process ends after showing error
            ' #010.
            If cli Is Nothing Then
                'LA LICENCIA NO ES NI DEL TRIAL
                ProcesoEspera.Abort()
                MsgBox("MyOdonto no se pude iniciar. " + " Error: #010" + vbCrLf + "Por favor comuníquese con el soporte técnico." + vbCrLf + "Por favor visite la web de soporte técnico de MyOdonto: soporte.example/adm o comuníquese vía mail a: soporte@soporte.example", MsgBoxStyle.Exclamation)

                Environment.Exit(1)
            End If

            ' The management-side client is found by the license's mail address and is passed to
            ' the trial and payment dialogs.
            cliG = FuncionesGestion.BuscarClienteXMail(cli.pMail)

            If cli.pHabilitado = False Then

                ProcesoEspera.Abort()
                MsgBox("Su licencia de MyOdonto ha sido deshabilitada temporalmente." + vbCrLf + "Por favor visite la web de soporte técnico de MyOdonto: soporte.example/adm o comuníquese vía mail a: soporte@soporte.example", MsgBoxStyle.Exclamation)
                Environment.Exit(1)

            Else


                If cli.pDePrueba Then

                    Dim fechaActual As Date = Fachada.instancia.CargarFechaActual()
                    ' A trial lasts 30 days from registration: registered on day 1, it counts as
                    ' expired from day 31 on, since the comparison is >=.
                    Dim fechaVencimiento As Date = CDate(cli.pFechaRegistro).AddDays(30)
                    If fechaActual >= fechaVencimiento Then
                        ' lic de prueba vencida
                        If Not LicenciaPruebaVencida(cliG, cli) Then
                            ProcesoEspera.Abort()
                            Environment.Exit(1)
                        End If
                    Else

                        ' Whole days remaining: registration plus 30, with a current date 25 days
                        ' after registration, gives 5.
                        Dim Dias As Long = DateDiff(DateInterval.Day, fechaActual, fechaVencimiento)
                        'mostrar cartel aviso
                        ProcesoEspera.Abort()
                        MostrarDiasRestantes(cliG, cli, Dias)

                    End If

                Else

                    'verificar pagos
                    VerificarPagos(cliG)
                    ' A non-trial license continues only if there were no pending invoices or the
                    ' invoices dialog set pagosVerificados.
                    If Not pagosVerificados Then
                        ProcesoEspera.Abort()
                        Environment.Exit(1)
                    End If

                End If


                ' Reached only when the license is enabled and the trial or payment check passed.
                ValidarUsuarios()


            End If


        Catch ex As Exception
            ProcesoEspera.Abort()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' When no dentists exist, opens the configuration form with a placeholder user (id 1) bound to
    ''' clinic id 1. After that form closes, it resizes this form and sets the first-steps label
    ''' text.
    ''' </summary>
    Public Sub ValidarUsuarios()
        Dim usuarios As ArrayList = Fachada.instancia.CargarOdontologos()
        If usuarios.Count = 0 Then
            'ir a la configuracion
            Dim u As New Usuario
            Dim c As New Clinica
            c.PIdClinica = 1
            u.PIdUsuario = 1
            u.PUnaClinica = c
            Dim i As New IUConfig(u)

            'cargar parametros y datos para configurar
            i.CargarDatos()
            i.ShowDialog()
            Me.Height = 279
            lblPeimerosPasos.Text = "Click aquí para ver una guía de los primeros pasos de como iniciar MyOdonto."
        End If
    End Sub

    ''' <summary>
    ''' Loads pending invoices. If there are any, it shows them modally, passing Me so the dialog
    ''' may set pagosVerificados; with none, the payment check passes directly.
    ''' </summary>
    Public Sub VerificarPagos(ByVal c As ClienteGestion)

        Dim pendientes As ArrayList = FuncionesGestion.CargarfacturasPendientes(c)

        If pendientes.Count > 0 Then
            'mostrar lista de facturas impagas
            Dim frm As New IUFacturasImpagas(Me, c, pendientes)

            frm.ShowDialog()

        Else
            pagosVerificados = True
        End If


    End Sub

    ''' <summary>
    ''' Modal trial notice showing the remaining days; inicializar aborts the wait thread just
    ''' before calling it.
    ''' </summary>
    Public Sub MostrarDiasRestantes(ByVal cliG As ClienteGestion, ByVal CliO As ClientePelravel, ByVal dias As Long)

        Dim frm As New IUAvisoLicenciaPrueba(Me, cliG, CliO, dias)
        frm.ShowDialog()


    End Sub

    Public Sub loginAutomatico()
        txtUsuarioNombre.Text = "a"
        txtUsuarioPassword.Text = "a"
        login()
    End Sub

    ''' <summary>
    ''' Returns True only if a request to a fixed public site gets a response. Any exception,
    ''' including timeouts or HTTP error statuses, yields False.
    ''' </summary>
    Private Function HayInternet() As Boolean
        Dim myRequest As WebRequest
        Dim myResponse As WebResponse
        Dim myURI As New Uri("http://www.google.com.uy/")
        myRequest = WebRequest.Create(myURI)

        Try
            myResponse = myRequest.GetResponse
            myResponse.Close()
            myRequest = Nothing
            Return True
        Catch ex As Exception
            myRequest = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' When an update exists, launches the updater from the Update subfolder with space-separated
    ''' arguments and ends the process. Spaces in the path, client number and PC id become "$" so
    ''' each stays a single argument; "C:\Program Files\X" becomes "C:\Program$Files\X".
    ''' </summary>
    Public Sub AutoUpdate()
        If HayUpdate() Then
            Dim info As New System.Diagnostics.ProcessStartInfo(IO.Path.Combine(Application.StartupPath, "Update", "UpDate.exe"))

            Dim param As String
            Dim PathDestino As String
            Dim nomProg As String

            nomProg = "MyOdonto.exe"
            PathDestino = Application.StartupPath.Replace(" ", "$")
            nroCliente = nroCliente.Replace(" ", "$")
            IdPC = IdPC.Replace(" ", "$")
            ' Argument order: program id 6, destination folder, executable name, client number, PC
            ' id, and a trailing 0.
            param = "6 " + PathDestino + " " + nomProg + " " + nroCliente + " " + IdPC + " " & 0 'con PACTH & NRO CLIENTE

            info.Arguments = param

            System.Diagnostics.Process.Start(info)
            Environment.Exit(1)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the license client by number and asks for updates of program 6, the same id passed
    ''' to the updater; any returned entry counts as an update.
    ''' </summary>
    Private Function HayUpdate() As Boolean
        Dim Pro As New Programa(6, "MyOdonto")
        Dim Cli As New ClientePelravel
        Cli.pNro = nroCliente
        Cli = Fachada.instancia.CargarClientesPelravel(Cli.pNro)
        Dim Dat As ArrayList = Fachada.instancia.UltimasActualizacionWEB(Pro, Cli, IdPC)
        If Dat.Count > 0 Then
            Return True
        End If
        Return False
    End Function

    Private Sub lblPeimerosPasos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPeimerosPasos.Click
        Process.Start("http://soporte.example/myodonto/primerospasos/")
    End Sub

    ''' <summary>
    ''' Configuration login: uses LoginConfig and opens the configuration form only for
    ''' administrators, clearing both text boxes after it closes. Other users and failed logins get
    ''' the same message, and exceptions go to lblMsg.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try

            Me.Cursor = Cursors.WaitCursor
            Dim u As Usuario = Servicios.Fachada.instancia.LoginConfig(txtUsuarioNombre.Text, txtUsuarioPassword.Text)

            If Not (u Is Nothing) Then

                u.PTipoUsuario = Servicios.Fachada.instancia.CargarTipoUsuarioXid(u.PTipoUsuario.PIdTipoUsuario)

                If u.PTipoUsuario.PNombre = TipoUsuario.ADMINISTRADOR Then

                    Me.Cursor = Cursors.Default

                    Dim i As New IUConfig(u)
                    i.CargarDatos()
                    i.ShowDialog()
                    txtUsuarioNombre.Text = ""
                    txtUsuarioPassword.Text = ""
                Else
                    Me.Cursor = Cursors.Default
                    MsgBox("Usuario o contraseña incorrecto.", MsgBoxStyle.Information)

                End If
            Else
                Me.Cursor = Cursors.Default
                MsgBox("Usuario o contraseña incorrecto.", MsgBoxStyle.Information)

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.lblMsg.Text = ex.Message
        End Try
    End Sub
End Class
