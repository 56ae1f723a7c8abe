Imports MySql.Data.MySqlClient
Imports System
Imports System.Data
Imports System.Collections
Imports Microsoft.VisualBasic
Imports System.IO

''' <summary>
''' Static data access: every call reads the configuration, opens its own connection, runs one
''' command and closes it. The protected constructor prevents instances outside derived classes.
''' </summary>
Public Class PPersiste
    Private Shared miServidor As String
    Private Shared miusuario As String
    Private Shared micontrasenia As String
    Private Shared miDatabase As String
    ''' <summary>
    ''' Reads Config.ini in the parent of the startup folder. The fourth, sixth, eighth and tenth
    ''' lines (indexes 3, 5, 7 and 9) hold encoded server, user, password and database. A file with
    ''' fewer than ten lines throws, and the reader is closed before rethrowing. The file is re-read
    ''' on every connection.
    ''' </summary>
    Private Shared Sub cargarConfiguaracion()
        Dim salida As String = Application.StartupPath
        Dim archivoIni As String = salida + "\..\Config.ini"
        Dim lector = New StreamReader(archivoIni)
        Dim lin As String = ""
        Dim array = New ArrayList
        Try
            Do
                lin = lector.ReadLine
                If lin IsNot Nothing Then
                    array.Add(lin)
                End If
            Loop Until lin Is Nothing

            miServidor = DesEncripta(CStr(array.Item(3)))
            miusuario = DesEncripta(CStr(array.Item(5)))
            micontrasenia = DesEncripta(CStr(array.Item(7)))
            miDatabase = DesEncripta(CStr(array.Item(9)))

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
    ''' Treats the input as hexadecimal pairs, and each pair becomes one character. Each pair's
    ''' value is XORed with the character code of the next key character, so a 6-digit input yields
    ''' 3 characters.
    ''' </summary>
    Private Shared Function DesEncripta(ByVal Pass As String) As String
        Dim ClaveMaestra As String
        Dim PasMaestro As String
        Dim ParEnc As String
        DesEncripta = ""
        ParEnc = ""
        PasMaestro = "%ü&/&%#$A"
        Dim fin As Integer = Len(Pass)
        Dim contador As Integer = 0
        Dim carACA As Integer = 1
        Dim nCar As Integer
        For nCar = 1 To fin Step 2
            contador = contador + 1
            ParEnc = Mid(Pass, nCar, 2)
            ' The key position cycles: after the key's last character, the next pair uses the
            ' first again.
            ClaveMaestra = Mid(PasMaestro, ((contador - 1) Mod Len(PasMaestro)) + 1, 1)
            DesEncripta = DesEncripta & Chr(Asc(ClaveMaestra) Xor Val("&h" + ParEnc))
        Next nCar
    End Function
    Protected Sub New()
    End Sub
    ''' <summary>
    ''' Returns an already opened connection on fixed port 3306, and the caller must close it. Any
    ''' failure, including config reading, is rethrown with a connection message prefixed.
    ''' </summary>
    Protected Shared Function Conectar() As MySqlConnection
        Try
            cargarConfiguaracion()
            Dim conexion As New MySqlConnection
            conexion.ConnectionString = "server=" + miServidor + ";user id=" + miusuario + ";" + "password=" + micontrasenia + ";port= 3306;" _
                                       + "database=" + miDatabase + ";"

            conexion.Open()

            Return conexion
        Catch ex As Exception
            Dim nex As New Exception("Error al conectar al servidor de base de datos MySQL " + vbNewLine + ex.Message)
            Throw nex
        End Try
    End Function

    ''' <summary>
    ''' Fills table nombreTabla in the given DataSet, or in a new one when Nothing is passed. A
    ''' MySqlException closes the connection and is rethrown with its error code.
    ''' </summary>
    Public Shared Function EjecutarSQL(ByVal cadenaSQL As String, ByVal unDataSet As DataSet, ByVal nombreTabla As String) As DataSet
        If unDataSet Is Nothing Then
            unDataSet = New DataSet
        End If

        Dim conexion As MySqlConnection = Conectar()
        Dim alma As MySqlDataAdapter = New MySqlDataAdapter

        Try
            Dim unComando As MySqlCommand = New MySqlCommand(cadenaSQL, conexion)

            alma.SelectCommand = unComando

            alma.Fill(unDataSet, nombreTabla)
        Catch ex As MySqlException
            conexion.Close()

            Throw New Exception("Error al ejecutar consulta SQL: " + vbNewLine + vbNewLine + CStr(ex.ErrorCode) + " " + ex.Message)
        End Try

        conexion.Close()

        Return unDataSet
    End Function

    ''' <summary>
    ''' Runs the command and returns the connection's last inserted id. CInt throws an
    ''' OverflowException for ids above Integer.MaxValue.
    ''' </summary>
    Public Shared Function EjecutarLastInsertedId(ByVal cadenaSQL As String) As Integer
        Dim conexion As MySqlConnection = Conectar()
        Dim laId As Integer
        Dim elComando As New MySqlCommand
        Try
            elComando.Connection = conexion
            elComando.CommandText = cadenaSQL
            elComando.ExecuteNonQuery()
            laId = CInt(elComando.LastInsertedId)

        Catch ex As MySqlException
            conexion.Close()

            Throw New Exception("Error al ejecutar consulta SQL: " + vbNewLine + vbNewLine + CStr(ex.ErrorCode) + " " + ex.Message)

        End Try
        conexion.Close()
        Return laId
    End Function

    ''' <summary>
    ''' Returns the number of affected rows. The SQL text is executed exactly as given.
    ''' </summary>
    Public Shared Function EjecutarNonQuery(ByVal cadenaSQL As String) As Integer
        Dim conexion As MySqlConnection = Conectar()
        Dim elComando As New MySqlCommand
        Try
            elComando.Connection = conexion
            elComando.CommandText = cadenaSQL
            Dim filas As Integer = elComando.ExecuteNonQuery()
            conexion.Close()
            Return filas
        Catch ex As MySqlException
            conexion.Close()

            Throw New Exception("Error al ejecutar consulta SQL: " + vbNewLine + vbNewLine + CStr(ex.ErrorCode) + " " + ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Binds values as MySqlParameters instead of joining them into the SQL text. DescargarUpdate
    ''' uses it for the ACTUALIZACIONES insert.
    ''' </summary>
    Public Shared Function EjecutarNonQuery(ByVal cadenaSQL As String, ByVal ParamArray parametros() As MySqlParameter) As Integer
        Dim conexion As MySqlConnection = Conectar()
        Dim elComando As New MySqlCommand
        Try
            elComando.Connection = conexion
            elComando.CommandText = cadenaSQL
            elComando.Parameters.AddRange(parametros)
            Dim filas As Integer = elComando.ExecuteNonQuery()
            conexion.Close()
            Return filas
        Catch ex As MySqlException
            conexion.Close()

            Throw New Exception("Error al ejecutar consulta SQL: " + vbNewLine + vbNewLine + CStr(ex.ErrorCode) + " " + ex.Message)
        End Try
    End Function



End Class
