Imports System.Windows.Forms

''' <summary>
''' Holds one row of the Clientes table as properties. It offers lookups by client number and by
''' mail, and the creation of a per-client database loaded from a script file.
''' </summary>
Public Class ClientePelravel

#Region "Atributos"
    Private id As Integer
    Private nro As String
    Private nombre As String
    Private ci As String
    Private rut As String
    ''' <summary>
    ''' The loaders fill only the program id here, passing an empty second constructor argument.
    ''' </summary>
    Private programa As Programa
    Private habilitado As Boolean
    ''' <summary>
    ''' Stored as a String, so the loaders convert whatever the fechaRegistro column holds into
    ''' text.
    ''' </summary>
    Private FechaRegistro As String
    Private DePrueba As Boolean
    Private Mail As String
    Private CantVehiculos As Integer
    Private Local As Boolean
    Private Server As String
    ''' <summary>
    ''' Neither loader in this class reads a plan column, so pIdPlan stays 0 unless the caller or
    ''' the full constructor sets it.
    ''' </summary>
    Private IdPlan As Integer

#End Region

#Region "Propiedades"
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

    Public Property pIdPlan() As Integer
        Get
            Return IdPlan
        End Get
        Set(ByVal Value As Integer)
            IdPlan = Value
        End Set
    End Property

#End Region

#Region "Constructor"

    ''' <summary>
    ''' The parameter names match the fields, so each assignment uses Me to reach the field rather
    ''' than the parameter.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal nro As String, ByVal nombre As String, ByVal programa As Programa,
    ByVal ci As String, ByVal rut As String, ByVal Habilitado As Boolean, ByVal fechaRegistro As String, ByVal deprueba As Boolean,
    ByVal mail As String, ByVal cantVehiculos As Integer, ByVal local As Boolean, ByVal Server As String, ByVal idPlan As Integer)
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
        Me.IdPlan = idPlan
    End Sub
    ''' <summary>
    ''' Leaves every field at its default of 0, False or Nothing. The loaders below start from this
    ''' and then set each property.
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

#Region "Metodos"

    Public Overrides Function ToString() As String
        ' Returns the name, so a client converted to text shows pNombre, or Nothing when no name
        ' was set.
        Return pNombre
    End Function

    ''' <summary>
    ''' Looks up by nro_cliente and copies the first row into a new instance. With no match, Rows(0)
    ''' throws. A duplicate number takes the first row, and a DBNull column fails when converted to
    ''' its property type.
    ''' </summary>
    Public Shared Function getclientePelravel(ByVal nro As String) As ClientePelravel
        ' Doubles backslashes and single quotes so the number stays inside the quoted literal, the
        ' same escaping PCita.EscaparTexto applies.
        Dim strsql As String = " Select * from Clientes  where nro_cliente = '" + Replace(Replace(nro, "\", "\\"), "'", "''") + "'"
        Dim ds As DataSet
        Dim result As ClientePelravel
        ds = Datos.PersistenteGlob.EjecutarSQL(strsql, Nothing, "Clientes")
        result = New ClientePelravel()
        ' Tables(0) and Tables("Clientes") are the same table, because passing Nothing gives a
        ' fresh DataSet that holds only this result.
        result.pId = ds.Tables(0).Rows(0).Item("id_cliente")
        result.pNro = ds.Tables(0).Rows(0).Item("nro_cliente")
        result.pNombre = ds.Tables(0).Rows(0).Item("Nombre")
        result.pci = ds.Tables(0).Rows(0).Item("ci")
        result.prut = ds.Tables(0).Rows(0).Item("rut")
        result.pHabilitado = ds.Tables("Clientes").Rows(0).Item("Habilitado")
        result.pPrograma = New Programa(ds.Tables("Clientes").Rows(0).Item("Id_programa"), "")
        result.pFechaRegistro = ds.Tables("Clientes").Rows(0).Item("fechaRegistro")
        result.pMail = ds.Tables("Clientes").Rows(0).Item("mail")
        result.pDePrueba = ds.Tables("Clientes").Rows(0).Item("dePrueba")
        result.pCantVehiculos = ds.Tables("Clientes").Rows(0).Item("CantVehiculos")
        result.pLocal = ds.Tables("Clientes").Rows(0).Item("Local")
        result.pServer = ds.Tables("Clientes").Rows(0).Item("Server")

        Return result
    End Function

    ''' <summary>
    ''' Unlike getclientePelravel, this returns Nothing both when no client has the mail and when
    ''' several do, so a client comes back only for a unique match.
    ''' </summary>
    Public Function BuscarClienteXMail(ByVal mail As String) As ClientePelravel


        Dim result As ClientePelravel
        Dim listaClientes As New System.Collections.ArrayList
        Dim strsql As String = "Select * from Clientes where mail = '" + Replace(Replace(mail, "\", "\\"), "'", "''") + "'"

        'Seleccionar datos para mostrar
        Dim dsClientes As DataSet
        Dim row As DataRow

        dsClientes = Datos.PersistenteGlob.EjecutarSQL(strsql, Nothing, "Clientes")
        If dsClientes.Tables("Clientes").Rows.Count = 1 Then

            Dim cliente As New ClientePelravel
            cliente.pId = dsClientes.Tables("Clientes").Rows(0).Item("id_cliente")
            cliente.pNro = dsClientes.Tables("Clientes").Rows(0).Item("nro_cliente")
            cliente.pNombre = dsClientes.Tables("Clientes").Rows(0).Item("Nombre")
            cliente.pci = dsClientes.Tables("Clientes").Rows(0).Item("ci")
            cliente.prut = dsClientes.Tables("Clientes").Rows(0).Item("rut")
            cliente.pHabilitado = dsClientes.Tables("Clientes").Rows(0).Item("Habilitado")
            cliente.pPrograma = New Programa(dsClientes.Tables("Clientes").Rows(0).Item("Id_programa"), "")
            cliente.pFechaRegistro = dsClientes.Tables("Clientes").Rows(0).Item("fechaRegistro")
            cliente.pMail = dsClientes.Tables("Clientes").Rows(0).Item("mail")
            cliente.pDePrueba = dsClientes.Tables("Clientes").Rows(0).Item("dePrueba")
            cliente.pCantVehiculos = dsClientes.Tables("Clientes").Rows(0).Item("CantVehiculos")
            cliente.pLocal = dsClientes.Tables("Clientes").Rows(0).Item("Local")
            cliente.pServer = dsClientes.Tables("Clientes").Rows(0).Item("Server")

            Return cliente
        Else
            Return Nothing
        End If

    End Function

    Public Sub crearBd()
        ' Strips every character outside letters, digits and underscore, so A-12 b becomes A12b
        ' and Nothing becomes an empty string. This cleaned text is the only client value placed
        ' in the database name and the command line.
        Dim nroSeguro As String = System.Text.RegularExpressions.Regex.Replace(If(Me.pNro, ""), "[^A-Za-z0-9_]", "")
        Dim path As String = Application.StartupPath + "\myodontobd.sql"
        Dim SQL1 As String = "CREATE DATABASE valledor_" + nroSeguro

        ' Any error here, for example when the database already exists, is swallowed, so the
        ' script below still runs against that database.
        Try
            Datos.PersistenteGlob.EjecutarNonQuery(SQL1)
        Catch ex As Exception
        End Try

        Dim PathMysql As String = """" + Application.StartupPath + "\mysql.exe" + """"
        Dim pathmysql2 As String = PathMysql
        pathmysql2.Replace("\\", "\")
        ' The password goes in an option file that only this user can read, not on the command line.
        Dim opciones As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(opciones, "[client]" + vbCrLf + "password=CHANGE_ME" + vbCrLf)
        ' Host, user and target database are fixed in the arguments. The script file in the
        ' startup folder reaches mysql through cmd's < redirection.
        Dim comando As String = " --defaults-extra-file=""" + opciones + """ --user=valledor --host=db.example --database valledor_" + nroSeguro + " < """ + path + """"
        Dim p As New Process()
        p.StartInfo.FileName = "cmd.exe"
        p.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        ' Standard input is redirected so the single command line can be written to cmd.exe rather
        ' than passed as arguments.
        p.StartInfo.RedirectStandardInput = True
        p.StartInfo.CreateNoWindow = True
        p.Start()
        Dim sIn As System.IO.StreamWriter = p.StandardInput
        Dim sOut As System.IO.StreamReader = p.StandardOutput
        sIn.WriteLine(pathmysql2 + comando)
        ' Closing standard input ends cmd after that one line, which lets WaitForExit return once
        ' mysql has finished the script.
        sIn.Close()
        p.WaitForExit()
        p.Close()
        ' Deleted only after the process exits, because mysql reads the option file while it runs.
        System.IO.File.Delete(opciones)

    End Sub

#End Region

End Class
