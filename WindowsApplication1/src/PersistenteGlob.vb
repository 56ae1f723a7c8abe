' Shared MySQL helpers: each public method opens its own connection through Conectar, runs one
' statement and closes the connection. A MySqlException is rethrown as a plain Exception that
' carries the error code and message. Conectar re-reads ConfigGlob.ini from the startup folder on
' every call and decodes the server, user, password and database into shared fields before it
' builds the connection string, so a change to the file applies from the next statement on. The
' protected constructor leaves only the shared members usable from outside the class and its
' subclasses.
Imports MySql.Data.MySqlClient

Public Class PersistenteGlob

    Private Shared Sub cargarConfiguaracion()

        'leer parametros desde archivo .ini con los valores de servidor BD
        Dim PathStartup As String = Application.StartupPath
        Dim ArchivoIni As String = PathStartup & "\ConfigGlob.ini"
        ' A missing file throws here, before the Try, and Conectar turns that into its connection
        ' error.
        Dim objReader As New System.IO.StreamReader(ArchivoIni)


        'cargar parametros de conexion a la base de datos
        Dim linea As String = ""
        Dim parametros As New ArrayList()
        Try
            Do
                linea = objReader.ReadLine()
                If linea Is Nothing Then
                Else
                    parametros.Add(linea)
                End If
            Loop Until linea Is Nothing

            ' Only lines at indices 3, 5, 7 and 9 (the fourth, sixth, eighth and tenth) are used,
            ' each holding one encoded value. A file with fewer than ten lines throws on Item; the
            ' reader is then closed and the error rethrown.
            miServidor = DesEncripta(parametros.Item(3))
            miusuario = DesEncripta(parametros.Item(5))
            micontrasenia = DesEncripta(parametros.Item(7))
            miDatabase = DesEncripta(parametros.Item(9))
            objReader.DiscardBufferedData()
            objReader.Dispose()
            objReader.Close()

        Catch ex As Exception
            objReader.DiscardBufferedData()
            objReader.Dispose()
            objReader.Close()
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Reads the input two hex digits at a time and XORs each pair's value with the next character
    ''' of the fixed key, wrapping to the key's start when it runs out; each pair yields one output
    ''' character. For a six-digit input, pairs 1–2, 3–4 and 5–6 use key characters 1, 2 and 3. With
    ''' an odd length, the last single digit is read as one hex value.
    ''' </summary>
    Private Shared Function DesEncripta(ByVal Pass As String) As String
        Dim Contra As String
        Dim clave As String = "%ü&/&%#$A"
        Dim Letra As String
        Dim i As Integer
        Dim resultado As String = ""
        Dim Pos As Integer = 1
        For i = 1 To Len(Pass) Step 2
            Contra = Mid(Pass, i, 2)
            Letra = Mid(clave, (Pos - 1) Mod Len(clave) + 1, 1)
            resultado += Chr(Asc(Letra) Xor Val("&h" & Contra))
            Pos = Pos + 1
        Next
        DesEncripta = resultado
    End Function

    Private Shared miServidor As String
    Private Shared miusuario As String
    Private Shared micontrasenia As String
    Private Shared miDatabase As String

    Protected Sub New()
    End Sub

    'metodo para conectar a la base de datos, crea una conexcion y se la devuelve.
    Protected Shared Function Conectar() As MySqlConnection
        ' The Try also covers loading the configuration, so an ini problem surfaces wrapped as a
        ' connection error.
        Try
            cargarConfiguaracion()
            Dim conn As New MySqlConnection
            conn.ConnectionString = "server=" + miServidor + ";user id=" +
                        miusuario + ";password=" + micontrasenia + ";port= 3306;database=" + miDatabase + ";"
            conn.Open()
            Return conn
        Catch ex As Exception
            Throw New Exception("Error al conectar al servidor de base de datos MySQL " & vbNewLine & ex.Message)
        End Try
    End Function

    'Ejecuta senteecia que devuelve resultados e inserta los resultados en el DataSet pasado
    'indicando tabla o fuente de donde se saco. Tambien devuelve el DataSet

    Public Shared Function EjecutarSQL(ByVal cadenaSQL As String, ByVal unDataSet As DataSet, ByVal nombreTabla As String) As DataSet
        ' With no dataset given, a new untyped DataSet is filled and returned.
        If (unDataSet Is Nothing) Then
            unDataSet = New DataSet
        End If

        Dim conn As MySqlConnection = Conectar()
        Dim miAdaptador As New MySqlDataAdapter

        Try
            Dim miComando As New MySqlCommand(cadenaSQL, conn)
            miAdaptador.SelectCommand = miComando
            ' Fill creates the table named nombreTabla if the dataset lacks it and appends the
            ' query's rows to it.
            miAdaptador.Fill(unDataSet, nombreTabla)
        Catch ex As MySqlException
            conn.Close()
            Throw New Exception("Error al ejecutar consulta SQL: " & vbNewLine & vbNewLine & ex.ErrorCode & " " & ex.Message)
        End Try

        conn.Close()
        Return unDataSet
    End Function
    ''Ejecuta instruccion no query 
    ''Retorno: cantidad de filas afectadas por la consulta
    Public Shared Function EjecutarNonQuery(ByVal cadenaSQL As String) As Integer
        Dim conn As MySqlConnection = Conectar()
        Dim miComando As New MySqlCommand

        Try
            miComando.Connection = conn
            miComando.CommandText = cadenaSQL

            ' The row count is kept before closing, because the connection is closed on success as
            ' well as on a MySqlException.
            Dim filas As Integer = miComando.ExecuteNonQuery()
            conn.Close()
            Return filas
        Catch ex As MySqlException
            conn.Close()
            Throw New Exception("Error al ejecutar consulta SQL: " & vbNewLine & vbNewLine & ex.ErrorCode & " " & ex.Message)
        End Try
    End Function

    ''Ejecuta instruccion no query 
    ''Retorno: ultimo identificador insertado
    Public Shared Function EjecutarLastInsertedId(ByVal cadenaSQL As String) As Integer
        Dim conn As MySqlConnection = Conectar()
        Dim miComando As New MySqlCommand

        Try
            miComando.Connection = conn
            miComando.CommandText = cadenaSQL
            miComando.ExecuteNonQuery()
            conn.Close()
            ' LastInsertedId is a Long that the command already holds, so it is still readable
            ' after the close; a value above Integer.MaxValue throws OverflowException on the
            ' implicit narrowing to Integer.
            Return miComando.LastInsertedId
        Catch ex As MySqlException
            conn.Close()
            Throw New Exception("Error al ejecutar consulta SQL: " & vbNewLine & vbNewLine & ex.ErrorCode & " " & ex.Message)
        End Try
    End Function


End Class
