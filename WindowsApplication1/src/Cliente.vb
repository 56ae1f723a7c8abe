''' <summary>
''' Holds one client's record (numbers, name, program, registration data, mail, vehicle count,
''' flags, server, country and plan id) in private fields that plain properties read and write
''' without checks. Callers fill it through the full constructor, or through the empty one followed
''' by the setters. ToString yields the name, so the object reads as that name wherever it is turned
''' into text. crearBd creates a MySQL database for the client through PersistenteGlob, then runs
''' the startup folder's SQL script into it by piping a mysql.exe command line into a hidden
''' cmd.exe.
''' </summary>
Public Class Cliente
    Private id As Integer
    Private nro As String
    Private nombre As String
    Private ci As String
    Private rut As String
    Private programa As Programa
    Private habilitado As Boolean
    Private FechaRegistro As String
    Private DePrueba As Boolean
    Private Mail As String
    Private CantVehiculos As Integer
    Private Local As Boolean
    Private Server As String
    Public Property pId() As Integer
        Get
            Return id
        End Get
        Set(ByVal Value As Integer)
            id = Value
        End Set
    End Property
    Public Property pCantVehiculos() As Integer
        Get
            Return CantVehiculos
        End Get
        Set(ByVal Value As Integer)
            CantVehiculos = Value
        End Set
    End Property
    Public Property pFechaRegistro() As String
        Get
            Return FechaRegistro
        End Get
        Set(ByVal Value As String)
            FechaRegistro = Value
        End Set
    End Property

    Public Property pServer() As String
        Get
            Return Server
        End Get
        Set(ByVal Value As String)
            Server = Value
        End Set
    End Property

    Public Property pDePrueba() As Boolean
        Get
            Return DePrueba
        End Get
        Set(ByVal Value As Boolean)
            DePrueba = Value
        End Set
    End Property

    Public Property pLocal() As Boolean
        Get
            Return Local
        End Get
        Set(ByVal Value As Boolean)
            Local = Value
        End Set
    End Property

    Public Property pMail() As String
        Get
            Return Me.Mail
        End Get
        Set(ByVal Value As String)
            Me.Mail = Value
        End Set
    End Property

    Public Property pNro() As String
        Get
            Return nro
        End Get
        Set(ByVal Value As String)
            nro = Value
        End Set
    End Property

    Public Property pci() As String
        Get
            Return ci
        End Get
        Set(ByVal Value As String)
            ci = Value
        End Set
    End Property
    Public Property prut() As String
        Get
            Return rut
        End Get
        Set(ByVal Value As String)
            rut = Value
        End Set
    End Property
    Public Property pNombre() As String
        Get
            Return nombre
        End Get
        Set(ByVal Value As String)
            nombre = Value
        End Set
    End Property
    Public Property pPrograma() As Programa
        Get
            Return programa
        End Get
        Set(ByVal Value As Programa)
            programa = Value
        End Set
    End Property

    Public Property pHabilitado() As Boolean
        Get
            Return habilitado
        End Get
        Set(ByVal Value As Boolean)
            habilitado = Value
        End Set
    End Property
    Private Pais
    Public Property pPais() As String
        Get
            Return Pais
        End Get
        Set(ByVal Value As String)
            Pais = Value
        End Set
    End Property

    Private IdPlan As Integer
    Public Property pIdPlan() As Integer
        Get
            Return IdPlan
        End Get
        Set(ByVal Value As Integer)
            IdPlan = Value
        End Set
    End Property

    ''' <summary>
    ''' Parameter order differs from field order: programa comes fourth, and deprueba sits between
    ''' fechaRegistro and mail, so positional callers must follow this signature exactly.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal nro As String, ByVal nombre As String, ByVal programa As Programa, ByVal ci As String, _
                   ByVal rut As String, ByVal Habilitado As Boolean, ByVal fechaRegistro As String, ByVal deprueba As Boolean, _
                   ByVal mail As String, ByVal cantVehiculos As Integer, ByVal local As Boolean, ByVal Server As String, _
                   ByVal Pais As String, ByVal idPlan As Integer)
        Me.id = id
        Me.nro = nro
        Me.nombre = nombre
        Me.programa = programa
        Me.ci = ci
        Me.rut = rut
        Me.habilitado = Habilitado
        Me.FechaRegistro = fechaRegistro
        Me.Mail = mail
        Me.DePrueba = deprueba
        Me.CantVehiculos = cantVehiculos
        Me.Local = local
        Me.Server = Server
        Me.Pais = Pais
        Me.IdPlan = idPlan
    End Sub

    ''' <summary>
    ''' Leaves every field at its default (0, Nothing, False), for callers that set the properties
    ''' one by one.
    ''' </summary>
    Public Sub New()

    End Sub


    ''' <summary>
    ''' Returns Nothing when no name has been set.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.pNombre
    End Function

    ''' <summary>
    ''' Creates the client's database named valledor_ plus its number, then loads myodontobd.sql from
    ''' the startup folder into it.
    ''' </summary>
    Public Sub crearBd()

        Dim rutasql As String = Application.StartupPath + "\myodontobd.sql"
        ' Keeps only letters, digits and underscores of the client number, so the value spliced
        ' into both the SQL and the shell command carries no spaces, quotes or redirection
        ' characters; a null number becomes empty. Example: "A-12 b" gives "A12b".
        Dim nroSeguro As String = New String(If(Me.pNro, "").Where(Function(ch) Char.IsLetterOrDigit(ch) OrElse ch = "_"c).ToArray())
        Dim creardbcomand As String = "CREATE DATABASE valledor_" + nroSeguro
        ' Any error from CREATE DATABASE, for example because the database already exists, is
        ' swallowed, so the script load below runs anyway.
        Try
            PersistenteGlob.EjecutarNonQuery(creardbcomand)
        Catch ex As Exception

        End Try
        ' The quotes keep a startup path that contains spaces as a single token when cmd.exe
        ' parses the line.
        Dim ruta As String = """" + Application.StartupPath + "\mysql.exe" + """"
        Dim Back As String = ruta
        Back.Replace("\\", "\")
        ' The < redirection is interpreted by cmd.exe, which is why mysql.exe is started through a
        ' shell rather than directly.
        ' The password goes in an option file that only this user can read, not on the command line.
        Dim opciones As String = System.IO.Path.GetTempFileName()
        ' GetTempFileName has already created the file empty, and this overwrites it with a
        ' [client] group that mysql reads for its password.
        System.IO.File.WriteAllText(opciones, "[client]" + vbCrLf + "password=YOUR_PASSWORD" + vbCrLf)
        ' The option file is given first, as mysql expects for --defaults-extra-file. The host
        ' comes from application settings, and the trailing < feeds the script to mysql as input.
        Dim db As String = " --defaults-extra-file=""" + opciones + """ --user=dbuser --host=" + My.Settings.ServidorMysql + " --database valledor_" + nroSeguro + " < """ + rutasql + """"
        Dim objProcess As Process = New Process()
        objProcess.StartInfo.FileName = "cmd.exe"
        objProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        objProcess.StartInfo.UseShellExecute = False
        objProcess.StartInfo.RedirectStandardOutput = True
        objProcess.StartInfo.RedirectStandardInput = True
        objProcess.StartInfo.CreateNoWindow = True
        objProcess.Start()
        Dim objStreamWriter As System.IO.StreamWriter
        Dim objStreamReader As System.IO.StreamReader
        objStreamWriter = objProcess.StandardInput
        objStreamReader = objProcess.StandardOutput
        ' The whole command goes to cmd as one line of input. Closing the writer ends that input,
        ' so cmd exits after running the command and WaitForExit can return.
        objStreamWriter.WriteLine(Back + db)
        objStreamWriter.Close()
        objProcess.WaitForExit()
        objProcess.Close()
        ' The option file is deleted only after the process has exited, so mysql has finished
        ' reading it.
        System.IO.File.Delete(opciones)
    End Sub

End Class
