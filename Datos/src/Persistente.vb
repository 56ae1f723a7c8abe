' Provides the shared database plumbing for the data-access classes, which inherit from it and
' implement the four MustOverride operations on a DataSet. Connection settings come from
' Config.ini in the application's startup folder. Each call to Conectar rereads that file, decodes
' four of its lines with DesEncripta into shared fields, and opens a new MySQL connection on port
' 3306. EjecutarSQL, EjecutarLastInsertedId and EjecutarNonQuery each take a SQL string, get a
' connection from Conectar, run one command, and close the connection in a Finally block.
Imports MySql.Data.MySqlClient

Public MustInherit Class Persistente
    '--------------------------------------------------------------
    '   Configuracion de la base de datos.
    '--------------------------------------------------------------
    Private Shared miServidor As String
    ''' <summary>
    ''' These fields hold the server, user, password and database name used to build the connection
    ''' string. They are shared by all subclasses and overwritten on every Conectar call, so they
    ''' always hold the values from the last configuration read.
    ''' </summary>
    Private Shared miusuario As String
    Private Shared micontrasenia As String
    Private Shared miDatabase As String

    '--------------------------------------------------------------
    '   cargar la configuracion de la base de datos del 
    '   archivo config.
    '--------------------------------------------------------------
    Private Shared Sub cargarConfiguaracion()
        ' Reads the whole file into a list first, then uses only list indexes 3, 5, 7 and 9, which
        ' are the 4th, 6th, 8th and 10th lines of the file; the other lines are ignored.
        Dim miCarpeta As String, RutaArchivoConfig As String, lector As IO.StreamReader
        Dim item As String = "", miLista As ArrayList
        miCarpeta = Windows.Forms.Application.StartupPath
        RutaArchivoConfig = miCarpeta + "\Config.ini"
        ' The reader is opened before the Try, so a missing or unreadable file throws straight out
        ' of this method without passing through the catch below.
        lector = New IO.StreamReader(RutaArchivoConfig)

        miLista = New ArrayList
        Try
            ' item starts as an empty string so that the loop is entered; the loop ends when
            ' ReadLine returns Nothing at end of file.
            While item IsNot Nothing
                item = lector.ReadLine
                If item IsNot Nothing Then
                    miLista.Add(item)
                End If
            End While
            ' A file with fewer than 10 lines makes one of these lookups throw. The catch then
            ' releases the reader and rethrows, and Conectar wraps the error.
            miServidor = DesEncripta(miLista(3))
            miusuario = DesEncripta(miLista(5))
            micontrasenia = DesEncripta(miLista(7))
            miDatabase = DesEncripta(miLista(9))

            lector.DiscardBufferedData()
            lector.Dispose()
            lector.Close()
        Catch ex As Exception
            lector.DiscardBufferedData()
            lector.Dispose()
            lector.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reverses an encoding of two hex digits per character. Each pair in Pass is read as a hex
    ''' number, XORed with the character code of the next character of sKey, and turned back into a
    ''' character. An input of 2n characters therefore yields n characters, and an empty input
    ''' yields an empty string.
    ''' </summary>
    Private Shared Function DesEncripta(ByVal Pass As String) As String

        '-----------------------------------------------------------
        'Declaraciones (constantes, variables, etc).
        Dim sHex As String
        Dim sKey As String

        Dim sCar As String
        Dim sRst As String

        Dim iPos As Integer
        Dim iCont As Integer

        '-----------------------------------------------------------
        'Proceso
        '-----------------------------------------------------------
        'Obtengo el Key (clave privada).
        sKey = "%ü&/&%#$A"

        'Inicializar variables
        sRst = ""
        iCont = 1

        'Convierte los caracteres en código hexadecimal
        For iPos = 1 To Len(Pass) Step 2

            'Codifica el texto usando XOr
            sHex = Mid(Pass, iPos, 2)
            ' Cycles through sKey from its first character: with the 9-character key, pairs 1 to 9
            ' use key characters 1 to 9, and pair 10 gives (10 - 1) Mod 9 + 1 = 1 again.
            sCar = Mid(sKey, ((iCont - 1) Mod Len(sKey)) + 1, 1)
            ' Val with the "&h" prefix parses the pair as hexadecimal. In an odd-length input, Mid
            ' returns the last digit alone and it is parsed as a one-digit value.
            sRst = sRst & Chr(CInt(Asc(sCar) Xor CLng(Val("&h" & sHex))))

            'Incrementa el iCont, para acceder a los caracteres del código clave.
            iCont = iCont + 1
        Next iPos

        'Retorna valor obtenido
        Return sRst

    End Function

    ''' <summary>
    ''' Protected so that only subclasses can be created; the class itself holds no instance state.
    ''' </summary>
    Protected Sub New()

    End Sub

    '--------------------------------------------------------------
    '   establece conexion con la base de datos
    '--------------------------------------------------------------
    Protected Shared Function Conectar() As MySqlConnection
        ' Any failure, including a missing Config.ini, too few configuration lines or a refused
        ' connection, is rethrown as one Exception with this prefix and the original message.
        Try
            ' The configuration is reread on every connection, so a change to Config.ini takes
            ' effect on the next call.
            cargarConfiguaracion()
            ' Assigning to the function name sets the return value; the caller receives an open
            ' connection and is responsible for closing it.
            Conectar = New MySqlConnection
            Conectar.ConnectionString = "server=" + miServidor + ";user id=" + miusuario + _
            ";password=" + micontrasenia + ";port= 3306;database=" + miDatabase + ";"
            Conectar.Open()
        Catch ex As Exception
            Throw New Exception("Error al conectar al servidor de base de datos MySQL " & vbCrLf + ex.Message)
        End Try
    End Function

    '--------------------------------------------------------------
    '   ejecutar una instruccion SQL
    '--------------------------------------------------------------
    Public Shared Function EjecutarSQL( _
        ByVal cadenaSQL As String, ByVal unDataSet As DataSet, ByVal nombreTabla As String) As DataSet

        ' Runs a query and adds its rows to the table named nombreTabla in unDataSet, then returns
        ' that data set; a new DataSet is created when none is passed.
        Dim miConexion As MySqlConnection
        Dim miComandoSQL As MySqlCommand
        Dim miDataAdapter As MySqlDataAdapter

        If unDataSet Is Nothing Then
            unDataSet = New DataSet
        End If

        ' Conectar is called before the Try, so a connection failure propagates with Conectar's
        ' own message, and the Finally below is never reached.
        miConexion = Conectar()

        miDataAdapter = New MySqlDataAdapter

        Try
            miComandoSQL = New MySqlCommand(cadenaSQL, miConexion)
            miDataAdapter.SelectCommand = miComandoSQL
            miDataAdapter.Fill(unDataSet, nombreTabla)
        Catch ex As MySqlException
            Throw New Exception("Error al ejecutar consulta SQL: " & vbCrLf & vbCrLf & _
                                ex.ErrorCode & " " & ex.Message)
        Finally
            miConexion.Close()
        End Try

        Return unDataSet

    End Function

    ''' <summary>
    ''' Runs one statement and returns the last inserted id that the command reports. The id is read
    ''' before the Finally closes the connection. The Long value is converted to Integer on return,
    ''' which throws OverflowException above Integer.MaxValue.
    ''' </summary>
    Public Shared Function EjecutarLastInsertedId(ByVal cadenaSQL As String) As Integer

        Dim miConexion As MySqlConnection
        Dim miComando As MySqlCommand


        miConexion = Conectar()
        miComando = New MySqlCommand

        Try
            miComando.Connection = miConexion
            miComando.CommandText = cadenaSQL
            miComando.ExecuteNonQuery()

            Return miComando.LastInsertedId()

        Catch ex As MySqlException
            Throw New Exception("Error al ejecutar consulta SQL: " & vbCrLf & vbCrLf & _
                                ex.ErrorCode & " " & ex.Message)
        Finally
            miConexion.Close()
        End Try
    End Function

    '--------------------------------------------------------------
    '   ejecutar una transaccion sql
    '--------------------------------------------------------------
    Public Shared Function EjecutarNonQuery(ByVal cadenaSQL As String) As Integer

        ' Runs a statement and returns ExecuteNonQuery's count of affected rows, with the same
        ' connection handling and error wrapping as EjecutarSQL.
        Dim miConexion As MySqlConnection
        Dim miComando As MySqlCommand

        miConexion = Conectar()
        miComando = New MySqlCommand

        Try
            miComando.Connection = miConexion
            miComando.CommandText = cadenaSQL
            Return miComando.ExecuteNonQuery()
        Catch ex As MySqlException
            Throw New Exception("Error al ejecutar consulta SQL: " & vbCrLf & vbCrLf & _
                                ex.ErrorCode & " " & ex.Message)
        Finally
            miConexion.Close()
        End Try

    End Function

    '-----------------------------------------------------------------------------------
    '    Guardar el Objeto a la Base de Datos (Metodo Abstracto)
    '-----------------------------------------------------------------------------------
    Public MustOverride Function Guardar(ByVal objeto As DataSet) As Integer

    '-----------------------------------------------------------------------------------
    '    Modificar el Objeto a la Base de Datos (Metodo Abstracto)
    '-----------------------------------------------------------------------------------
    Public MustOverride Function Modificar(ByVal objeto As DataSet) As Integer

    '-----------------------------------------------------------------------------------
    '    Eliminar el Objeto a la Base de Datos (Metodo Abstracto)
    '-----------------------------------------------------------------------------------
    Public MustOverride Function Eliminar(ByVal objeto As DataSet) As Integer

    '-----------------------------------------------------------------------------------
    '    Cargar el Objeto a la Base de Datos (Metodo Abstracto)
    '-----------------------------------------------------------------------------------
    Public MustOverride Sub Cargar(ByVal objeto As DataSet)

End Class
