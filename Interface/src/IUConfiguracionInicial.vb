Imports Servicios
Imports Dominio
Imports System.Data.OleDb
Imports System.IO
Imports System.Text


Public Class IUConfiguracionInicial
    ''' <summary>
    ''' Client loaded by BtnIniciar_Click; both config writers read it, so they must only run after
    ''' it has been set to a non-Nothing value.
    ''' </summary>
    Dim cliente As ClientePelravel

    Public Sub CrearConfigLocal()
        Dim ArchivoConfig As String = Application.StartupPath & "\Config.ini"
        ' File.Create replaces any existing Config.ini, so each run rewrites the whole file rather
        ' than appending to it.
        Dim IUConfig As Stream = File.Create(ArchivoConfig)
        ' The local variant takes the server from the client record, while the database name is
        ' fixed rather than derived from the client number.
        Dim server As String = Encripta(cliente.pServer)

        'Seguridad, son fijos y no es factible alterarlos cuando se instala local
        Dim user As String = Encripta("myodonto")
        Dim pass As String = Encripta("<local-password>")
        Dim db As String = Encripta("myodontobd")
        Dim nro As String = Encripta(cliente.pNro)
        Dim pc As String = Encripta(System.Windows.Forms.SystemInformation.ComputerName)

        ' With Encoding.UTF8 the writer emits a byte-order mark before the header line. Any reader
        ' must expect each value on the line after its "//" label.
        Dim BWConfig As New StreamWriter(IUConfig, Encoding.UTF8)
        ' Permite escribir una cadena en un archivo
        BWConfig.WriteLine("**ARCHIVO DE CONFIGURACION**")
        BWConfig.WriteLine("")
        BWConfig.WriteLine("//Server")
        BWConfig.WriteLine(server)
        BWConfig.WriteLine("//User")
        BWConfig.WriteLine(user)
        BWConfig.WriteLine("//Password")
        BWConfig.WriteLine(pass)
        BWConfig.WriteLine("//Data Base")
        BWConfig.WriteLine(db)
        BWConfig.WriteLine("//Nro.Cliente")
        BWConfig.WriteLine(nro)
        BWConfig.WriteLine("//Pc")
        BWConfig.WriteLine(pc)
        ' Closing the writer flushes the text and also closes the underlying file stream.
        BWConfig.Close()
    End Sub

    Public Sub CrearConfigWeb()
        Dim ArchivoConfig As String = Application.StartupPath & "\Config.ini"
        Dim IUConfig As Stream = File.Create(ArchivoConfig)
        ' Unlike the local variant, the server is fixed and the database name varies per client.
        Dim server As String = Encripta("www.servidor.example")

        Dim user As String = Encripta("valledor")
        Dim pass As String = Encripta("<web-password>")
        ' The database name is "valledor_" plus the client number, so client 12 maps to
        ' "valledor_12".
        Dim db As String = Encripta("valledor_" + cliente.pNro)
        Dim nro As String = Encripta(cliente.pNro)
        Dim pc As String = Encripta(System.Windows.Forms.SystemInformation.ComputerName)

        Dim BWConfig As New StreamWriter(IUConfig, Encoding.UTF8)
        ' Permite escribir una cadena en un archivo
        BWConfig.WriteLine("**ARCHIVO DE CONFIGURACION**")
        BWConfig.WriteLine("")
        BWConfig.WriteLine("//Server")
        BWConfig.WriteLine(server)
        BWConfig.WriteLine("//User")
        BWConfig.WriteLine(user)
        BWConfig.WriteLine("//Password")
        BWConfig.WriteLine(pass)
        BWConfig.WriteLine("//Data Base")
        BWConfig.WriteLine(db)
        BWConfig.WriteLine("//Nro.Cliente")
        BWConfig.WriteLine(nro)
        BWConfig.WriteLine("//Pc")
        BWConfig.WriteLine(pc)
        BWConfig.Close()
    End Sub

    ''' <summary>
    ''' Each character of the input is XORed with the key character at the same position, cycling
    ''' through the key. Each result is written as two hex digits, so a 3-character input yields 6
    ''' characters.
    ''' </summary>
    Function Encripta(ByVal Pass As String) As String
        Dim AUX As String
        Dim clave As String = "%ü&/&%#$A"
        Dim Letra, CadenaEncriptada As String
        Dim Contador As Integer
        CadenaEncriptada = ""
        For Contador = 1 To Len(Pass)
            AUX = Mid(Pass, Contador, 1)
            ' The key is 9 characters long, so input position 10 reuses key position 1.
            Letra = Mid(clave, ((Contador - 1) Mod Len(clave)) + 1, 1)
            ' Right("0" & Hex(...), 2) pads single-digit results: a value of 10 becomes "0A".
            CadenaEncriptada = CadenaEncriptada + Strings.Right("0" & Hex((Asc(Letra) Xor Asc(AUX))), 2)
        Next
        Encripta = CadenaEncriptada
    End Function

    ''' <summary>
    ''' Looks up a client by email and only fills txtNro with its number. The configuration is
    ''' written later, through BtnIniciar.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If TxtMail.Text.Trim = String.Empty Then
                Throw New Exception("Debe ingresar un Email.")
            End If
            If Me.ValidaEMail(TxtMail.Text) = False Then
                Throw New Exception("El Email ingresado no es válido")
            End If

            Dim usuario As ClientePelravel = Fachada.instancia.BuscarClienteXMail(TxtMail.Text)
            If usuario Is Nothing Then
                Throw New Exception("No se encontró  un cliente con el Email especificado.")
            Else
                Me.txtNro.Text = usuario.pNro
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Function ValidaEMail(ByVal EMail As String) As Boolean
        If EMail.Contains("@") = False Then Return False 'Debe contener una arroba
        Dim arrParte() As String = EMail.Split("@"c)
        If arrParte.Length <> 2 Then Return False 'Debe contener una sola arroba y solo una
        If arrParte(1).Contains(".") = False Or arrParte(1).Length < 3 Then Return False
        Return True
    End Function

    Private Sub BtnIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIniciar.Click
        Try
            If txtNro.Text.Trim = String.Empty Then
                Throw New Exception("Debe ingresar un número de cliente.")
            End If
            cliente = Fachada.instancia.CargarClientesPelravel(txtNro.Text)
            If cliente Is Nothing Then
                Throw New Exception("No se ha encontrado un cliente con el número especificado.")
            End If
            ' Local clients only get a config file. Web clients get the file first, and then their
            ' database is created.
            If cliente.pLocal Then
                CrearConfigLocal()
            Else
                CrearConfigWeb()
                Try
                    MyBase.Cursor = Cursors.WaitCursor
                    cliente.crearBd()
                    ' The cursor is reset on both paths. The rethrow lets the outer handler show
                    ' the error.
                    MyBase.Cursor = Cursors.Default
                Catch ex As Exception
                    MyBase.Cursor = Cursors.Default
                    Throw
                End Try
            End If
            ' The form closes only when every step succeeded. Any error leaves it open after the
            ' message box.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
