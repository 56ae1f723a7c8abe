Imports Microsoft.VisualBasic
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.IO
''' <summary>
''' Registration form: the Next handler runs validarDatos, then builds a Cliente and a
''' ClienteGestion from the same name, mail and country fields and passes them to AgregarCliente and
''' then AgregarClienteGestion. After that it writes Config.ini, runs crearBd, starts MyOdonto.exe
''' and runs the report runtime installer, which ends the process. The clienteActual field is the
''' state these steps share: BtnSiguiente must assign it before CrearConfigWeb reads its pNro.
''' Validation reports failure by throwing, and the click handler's Catch blocks show the message
''' and reset the cursor.
''' </summary>
Public Class IURegistro
    Dim clienteActual As Cliente
    Private Sub BtnAtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtras.Click
        Dim p As MDI
        ' MdiParent is assigned to an MDI variable, so this form must be hosted in that parent
        ' type.
        p = MdiParent
        p.LoadIuInicio()
    End Sub

    Private Sub BtnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSiguiente.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.validarDatos Then

                Dim objFunciones As Funciones = New Funciones()
                Dim p As Programa = New Programa(6)
                Dim m As MDI
                m = MdiParent
                Dim ipLocal As String
                ' In local mode the machine name is passed to Cliente as the host; otherwise the
                ' configured web server setting is used.
                If m.local Then
                    ipLocal = System.Windows.Forms.SystemInformation.ComputerName
                Else
                    ipLocal = My.Settings.ServidorWeb
                End If

                Dim fechaActual As DateTime = objFunciones.CargarFechaActual
                clienteActual = New Cliente(0,
                                          objFunciones.GenerarNroCliente,
                                          Me.txtNombre.Text & " " & Me.txtapellido.Text,
                                          p,
                                          "",
                                          "",
                                          True,
                                          fechaActual.ToShortDateString,
                                          True,
                                          Me.TxtMail.Text,
                                          0, m.local, ipLocal, Me.CboPais.Text, 0)
                Dim objClienteGestion As ClienteGestion = New ClienteGestion(0,
                                                                          Me.txtNombre.Text,
                                                                          Me.txtapellido.Text,
                                                                          Me.txtPass.Text,
                                                                          Me.TxtMail.Text,
                                                                          Me.txtEmpresa.Text,
                                                                          Me.CboPais.Text)
                ' AgregarClienteGestion runs only when AgregarCliente returns True, and the
                ' payment branch runs only when both return True.
                If objFunciones.AgregarCliente(clienteActual) = True Then
                    If FuncionesGestion.AgregarClienteGestion(objClienteGestion) = True Then
                        ' With the payment option, the main window is hidden and the licence
                        ' dialog runs modally. When it returns, this form closes and execution
                        ' continues to the config step below.
                        If rbpago.Checked = True Then
                            objFunciones.EnviarMailRegistro(clienteActual, objClienteGestion)
                            Dim IURenovar As IUAmpliarLicencia = New IUAmpliarLicencia(objClienteGestion, clienteActual)
                            MdiParent.Visible = False
                            IURenovar.ShowDialog()
                            Me.Close()

                        Else
                            Try
                                ' Without payment, a failure while sending the registration mail
                                ' is swallowed so that setup can continue.
                                objFunciones.EnviarMailRegistro(clienteActual, objClienteGestion)
                            Catch e1 As Exception
                            End Try

                        End If
                    End If
                End If
                'creamos el archivo de config Web
                Me.CrearConfigWeb()
                Try
                    Me.Cursor = Cursors.WaitCursor
                    'creamos la Base de Datos del cliente
                    clienteActual.crearBd()
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    ' Rethrowing after the cursor reset lets the outer Catch blocks show the
                    ' error.
                    Throw
                End Try
                Me.Cursor = Cursors.Default
                Dim myFilePath As String = IO.Path.Combine(Application.StartupPath, "MyOdonto.exe")
                Shell(myFilePath, AppWinStyle.NormalFocus)
                InstalarCrystal()

                System.Environment.Exit(1)
            End If
            Me.Cursor = Cursors.Default
        Catch exIO As IO.IOException
            Me.Cursor = Cursors.Default
            ' CrearConfigWeb's file creation is one source of an IOException, so the dialog title
            ' asks the user to check write permission.
            MsgBox(exIO.Message, MsgBoxStyle.Exclamation, "Compruebe tener permisos de escritura sobre la carpeta """"C:\valledor\MyOdonto """"")
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub InstalarCrystal()
        ' IntPtr.Size is 8 in a 64-bit process and 4 in a 32-bit one, so the installer that
        ' matches the running process is chosen.
        If IntPtr.Size = 8 Then
            Dim psi As New ProcessStartInfo(Application.StartupPath & "\CRRedist2008_x64.msi")
            Diagnostics.Process.Start(psi)
        ElseIf IntPtr.Size = 4 Then
            Dim psi As New ProcessStartInfo(Application.StartupPath & "\CRRedist2008_x86.msi")
            Diagnostics.Process.Start(psi)
        End If
        ' The process ends here whether or not an installer was started.
        System.Environment.Exit(1)
    End Sub
    ''' <summary>
    ''' Every failed check throws with a user-facing message instead of returning False. The checks
    ''' run in order, so the first problem found is the one reported. The database lookup by mail
    ''' runs only after all the field checks pass.
    ''' </summary>
    Public Function validarDatos() As Boolean

        If txtNombre.Text.Trim = String.Empty Then
            Throw New Exception("Debe ingresar un nombre.")
        End If
        If txtapellido.Text.Trim = String.Empty Then
            Throw New Exception("Debe ingresar un Apellido.")
        End If
        If TxtMail.Text.Trim = String.Empty Then
            Throw New Exception("Debe ingresar un Email.")
        End If
        If Not ValidaEMail(Me.TxtMail.Text) Then
            Throw New Exception("El Email ingresado no es válido")
        End If
        If TxtMail.Text.Trim <> txtConfirmacionMail.Text.Trim Then
            Throw New Exception("La confirmación del Email no coincide con el mail ingresado.")
        End If
        If txtPass.Text.Trim = String.Empty Then
            Throw New Exception("Debe ingresar una password.")
        End If
        ' The placeholder entry "Seleccione un país" counts as no selection.
        If Me.CboPais.Text = "" Or Me.CboPais.Text = "Seleccione un país" Then
            Throw New Exception("Debe seleccionar un país")
        End If
        Dim objFunciones As Funciones = New Funciones()
        Dim clienteCheck As Cliente = objFunciones.BuscarClienteXMail(TxtMail.Text)
        If clienteCheck IsNot Nothing Then
            Throw New Exception("El Email ingresado ya corresponde a un cliente.")
        End If
        Return True
    End Function
    Private Function ValidaEMail(ByVal EMail As String) As Boolean
        If Not EMail.Contains("@") Then
            Return False
        End If
        Dim v() As String = EMail.Split("@"c)
        If v.Length <> 2 Then
            Return False
        End If
        If Not v(1).Contains(".") Or v(1).Length < 3 Then
            Return False
        End If
        Return True
    End Function

    Public Sub CrearConfigWeb()

        Dim rutaArchi As String = Application.StartupPath & "\Config.ini"
        Dim miArchivo As IO.Stream
        ' File.Create overwrites any existing Config.ini.
        miArchivo = IO.File.Create(rutaArchi)

        ' Each value is passed through Encripta before it is written, so the file holds hex text
        ' rather than plain values. The database name is the prefix joined to the client number.
        Dim dbServer As String = Me.Encripta(My.Settings.ServidorWeb)
        Dim dbUser As String = Me.Encripta("usuario_db")
        Dim dbPass As String = Me.Encripta("<DB_PASSWORD>")
        Dim dbName As String = Me.Encripta("valledor_" & clienteActual.pNro)
        Dim NroCliente As String = Me.Encripta(clienteActual.pNro)
        Dim NombrePc As String = Me.Encripta(System.Windows.Forms.SystemInformation.ComputerName)

        Dim Escritor As New IO.StreamWriter(miArchivo, System.Text.Encoding.UTF8)

        ' Each label line is followed by its encoded value, so anything that reads the file
        ' depends on this order.
        Escritor.WriteLine("**ARCHIVO DE CONFIGURACION**")
        Escritor.WriteLine("")
        Escritor.WriteLine("//Server")
        Escritor.WriteLine(dbServer)
        Escritor.WriteLine("//User")
        Escritor.WriteLine(dbUser)
        Escritor.WriteLine("//Password")
        Escritor.WriteLine(dbPass)
        Escritor.WriteLine("//Data Base")
        Escritor.WriteLine(dbName)
        Escritor.WriteLine("//Nro.Cliente")
        Escritor.WriteLine(NroCliente)
        Escritor.WriteLine("//Pc")
        Escritor.WriteLine(NombrePc)

        ' Closing the writer flushes it and closes the underlying stream.
        Escritor.Close()

    End Sub

    ''' <summary>
    ''' XORs each character's code with a key character and appends the result as two hex digits, so
    ''' the output is twice the input length, and empty input gives "".
    ''' </summary>
    Public Function Encripta(ByVal Pass As String) As String
        'choose any thing you like between quotes
        Dim key As String
        key = "%ü&/&%#$A"

        Dim TempC As String
        Dim TempK As String
        Dim Resultado As String = ""
        Dim X As Integer

        For X = 1 To Len(Pass)
            TempC = Mid(Pass, X, 1)
            ' The key index cycles from 1 to Len(key), so with a 9-character key, input character
            ' 10 reuses key character 1.
            TempK = Mid(key, (X - 1) Mod Len(key) + 1, 1)
            ' For example, codes 65 and 37 XOR to 100, which gives "64". A result below 16, such
            ' as 5, becomes "05" through the leading zero and Right(…, 2).
            Resultado = Resultado & Strings.Right("0" & Hex(Asc(TempK) Xor Asc(TempC)), 2)
        Next X

        Encripta = Resultado
    End Function
End Class
