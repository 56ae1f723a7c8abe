''' <summary>
''' Lets a user find their client number by email or type it in directly, then writes a
''' configuration file and launches the program. Button3 checks the email, looks the client up
''' through Funciones and fills txtNro. btoSiguiente looks the client up by number and stores it in
''' the shared cliente field, which CrearConfigWeb then reads, so the lookup must come before the
''' file is written. After writing Config.ini, with every value passed through Encripta, it starts
''' MyOdonto.exe and the Crystal installer, and the process then exits. Any exception along the way
''' is shown in a message box.
''' </summary>
Public Class IUCliente

    Dim fun As New Funciones
    Dim cliente As Cliente

    Private Sub BtnAtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtras.Click
        ' The parent is cast to MDI, so this form must be hosted inside that MDI container.
        Dim frmMdi As MDI = Me.MdiParent
        frmMdi.LoadIuInicio()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try

            If Me.TxtMail.Text.Trim = String.Empty Then
                Throw New Exception("Debe ingresar un Email.")
            End If

            If ValidaEMail(Me.TxtMail.Text) = False Then
                Throw New Exception("El Email ingresado no es válido")
            End If

            Me.cliente = Me.fun.BuscarClienteXMail(Me.TxtMail.Text)

            If Me.cliente Is Nothing Then
                Throw New Exception("No se encontró  un cliente con el Email especificado.")
            End If

            Me.txtNro.Text = Me.cliente.pNro


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Function ValidaEMail(ByVal EMail As String) As Boolean
        If EMail.Contains("@") = False Then Return False
        Dim tmpString() As String = EMail.Split("@"c)
        If tmpString.Length <> 2 Then Return False
        If tmpString(1).Contains(".") = False Or tmpString(1).Length < 3 Then Return False
        Return True
    End Function

    Private Sub btoSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoSiguiente.Click
        Try

            If Me.txtNro.Text.Trim = String.Empty Then
                Throw New Exception("Debe ingresar un Número de cliente.")
            End If

            ' This replaces any client found by the email search, so the config file uses the
            ' client that matches the typed number.
            Me.cliente = Me.fun.BuscarClienteXNro(Me.txtNro.Text)

            If Me.cliente Is Nothing Then
                Throw New Exception("No se a encontrado un cliente con el Nro. especificado.")
            End If

            'Crear archivo de configuracion web y ejecutar MyOdonto
            CrearConfigWeb()

            Dim target As String = IO.Path.Combine(Application.StartupPath, "MyOdonto.exe")
            ' Shell returns at once and does not wait for MyOdonto to exit.
            Shell(target, AppWinStyle.NormalFocus)
            'Instalar Crystal 
            InstalarCrystal()
            'Cerrar Ejecución
            Environment.Exit(1)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    ''' <summary>
    ''' IntPtr.Size is 8 in a 64-bit process and 4 in a 32-bit one, which picks the matching msi.
    ''' The process ends here, so the Exit call after this in btoSiguiente is not reached.
    ''' </summary>
    Sub InstalarCrystal()

        If IntPtr.Size = 8 Then
            Dim LaunchCrystalPro As New System.Diagnostics.ProcessStartInfo(Application.StartupPath & "\CRRedist2008_x64.msi")
            Process.Start(LaunchCrystalPro)
        ElseIf IntPtr.Size = 4 Then
            Dim LaunchCrystalPro As New System.Diagnostics.ProcessStartInfo(Application.StartupPath & "\CRRedist2008_x86.msi")
            Process.Start(LaunchCrystalPro)
        End If
        Environment.Exit(1)
    End Sub

    Sub CrearConfigWeb()
        Dim pc, db, pass, us, sr As String
        Dim path As String = Application.StartupPath & "\Config.ini"
        ' File.Create overwrites any existing Config.ini. The stream is closed through the
        ' writer's Close.
        Dim fs As IO.Stream = IO.File.Create(path)
        sr = Encripta(My.Settings.ServidorCliente)
        us = Encripta("dbuser")
        pass = Encripta("YOUR_DB_PASSWORD")
        db = Encripta("valledor_" & Me.cliente.pNro)
        Dim nro As String = Encripta(Me.cliente.pNro)
        pc = Encripta(SystemInformation.ComputerName)

        Dim s As New IO.StreamWriter(fs, System.Text.Encoding.UTF8)
        ' Each value is written on the line after its label.
        s.WriteLine("**ARCHIVO DE CONFIGURACION**")
        s.WriteLine("")
        s.WriteLine("//Server")
        s.WriteLine(sr)
        s.WriteLine("//User")
        s.WriteLine(us)
        s.WriteLine("//Password")
        s.WriteLine(pass)
        s.WriteLine("//Data Base")
        s.WriteLine(db)
        s.WriteLine("//Nro.Cliente")
        s.WriteLine(nro)
        s.WriteLine("//Pc")
        s.WriteLine(pc)
        s.Close()
    End Sub

    ''' <summary>
    ''' XORs each character code with the key character at the same position, cycling through the
    ''' key, and writes the result as two hex digits. An n-character input gives 2n characters, and
    ''' an empty input gives an empty string.
    ''' </summary>
    Function Encripta(ByVal Pass As String) As String
        Dim Clave As String = "%ü&/&%#$A"
        Dim Caracter As String
        Dim ClaveCaracter As String
        Dim PassEncriptado As String
        Dim varx As String = ""


        For i As Integer = 1 To Len(Pass)
            Caracter = Mid(Pass, i, 1)
            ' The key has nine characters, so at i=10 it wraps back to key position 1.
            ClaveCaracter = Mid(Clave, (i - 1) Mod Len(Clave) + 1, 1)
            ' Prefixing "0" and keeping the last two digits pads single-digit hex, so 5 becomes
            ' "05".
            varx = varx & Strings.Right("0" & Hex(Asc(ClaveCaracter) Xor Asc(Caracter)), 2)
        Next

        PassEncriptado = varx
        Return PassEncriptado
    End Function


End Class
