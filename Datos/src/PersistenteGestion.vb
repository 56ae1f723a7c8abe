Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms

''' <summary>
''' Same static helpers as PersistenteGlob, reading the same ConfigGlob.ini. Only the line used
''' for the database name differs.
''' </summary>
Public Class PersistenteGestion

    Private Shared miServidor As String
    Private Shared miusuario As String
    Private Shared micontrasenia As String
    Private Shared miDatabase As String


    ''' <summary>
    ''' The file is read again on every connection. Server, user and password come from the 4th,
    ''' 6th and 8th lines, as in PersistenteGlob, but the database comes from the 12th. The file
    ''' therefore needs at least 12 lines, or ArgumentOutOfRangeException is thrown.
    ''' </summary>
    Private Shared Sub cargarConfiguaracion()
        Dim ubicacion As String
        Dim archivo As String
        Dim name As StreamReader
        Dim linea As String = ""
        Dim unArray As ArrayList

        ubicacion = Application.StartupPath
        archivo = ubicacion & "\ConfigGlob.ini"
        name = New StreamReader(archivo)
        unArray = New ArrayList()
        Try
            Do
                linea = name.ReadLine()
                If Not linea Is Nothing Then
                    unArray.Add(linea)
                End If
            Loop Until linea Is Nothing

            miServidor = DesEncripta(unArray.Item(3))
            miusuario = DesEncripta(unArray.Item(5))
            micontrasenia = DesEncripta(unArray.Item(7))
            ' Index 11, not 9, lets this class reach a different database on the same server
            ' with the same credentials.
            miDatabase = DesEncripta(unArray.Item(11))

            name.DiscardBufferedData()
            name.Dispose()
            name.Close()

        Catch ex As Exception
            name.DiscardBufferedData()
            name.Dispose()
            name.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Decodes each pair of hex digits into one character by XOR with the next key character,
    ''' cycling through the key. An 8-digit input gives 4 characters. This must stay identical
    ''' to PersistenteGlob.DesEncripta, because both decode the same file.
    ''' </summary>
    Private Shared Function DesEncripta(ByVal Pass As String) As String
        Dim pLlave As String
        pLlave = "%ü&/&%#$A"
        Dim pdato As String
        Dim pkey As String
        Dim pDesencriptado As String
        Dim I As Integer
        Dim pLugar As Integer

        pDesencriptado = ""
        pLugar = 1
        For I = 1 To Len(Pass) Step 2

            pdato = Mid(Pass, I, 2)
            pkey = Mid(pLlave, (pLugar - 1) Mod Len(pLlave) + 1, 1)
            pDesencriptado = pDesencriptado & Chr(Asc(pkey) Xor Val("&h" & pdato))
            pLugar = pLugar + 1
        Next
        DesEncripta = pDesencriptado

    End Function


    ' Constructor
    Protected Sub New()
    End Sub

    ' Metodo que me permite conectar con mi servidor de BD
    Protected Shared Function Conectar() As MySqlConnection

        Try
            ' A missing file, a short file and a failed Open all end up as the connection
            ' error below.
            cargarConfiguaracion()

            Dim unaConexion As New MySqlConnection
            ' The port is always 3306, whatever the file contains.
            unaConexion.ConnectionString = "server=" & miServidor & ";user id=" & miusuario & ";password=" & micontrasenia & ";port= 3306;database=" & miDatabase & ";"
            unaConexion.Open()
            Return unaConexion
        Catch ex As Exception
            Throw New Exception("Error al conectar al servidor de base de datos MySQL " & vbCrLf & ex.Message)
        End Try

    End Function

    ' Obtiene un DS con los datos de la SQL
    Public Shared Function EjecutarSQL(ByVal cadenaSQL As String, ByVal unDataSet As DataSet, ByVal nombreTabla As String) As DataSet

        ' With Nothing, a plain untyped DataSet is created and returned. Otherwise the
        ' caller's DataSet is filled and handed back.
        If unDataSet Is Nothing Then
            unDataSet = New DataSet
        End If

        ' Obtener una conexión con la BD y un Select Adapter
        Dim unaConexion As MySqlConnection = Conectar()
        Dim selectAdapter As New MySqlDataAdapter

        Try
            Dim sqlCommand As New MySqlCommand(cadenaSQL, unaConexion)
            selectAdapter.SelectCommand = sqlCommand
            ' Rows land in the table named nombreTabla. A table by that name is created when
            ' none exists.
            selectAdapter.Fill(unDataSet, nombreTabla)

        Catch myMySqlException As MySqlException
            ' Si ocurrió un error con la BD, cerrar conexión y lanzar error
            unaConexion.Close()
            ' Only database errors are rewrapped. Other exceptions propagate as thrown.
            Throw New Exception("Error al ejecutar consulta SQL: " + vbCrLf + vbCrLf & myMySqlException.ErrorCode & " " + myMySqlException.Message)
        End Try

        ' Cerrar la conexión
        unaConexion.Close()

        Return unDataSet

    End Function

    ' Ejecutar SQL y retornar el ID del ultimo registro insertado
    Public Shared Function EjecutarLastInsertedId(ByVal cadenaSQL As String) As Integer
        ' Obtener una conexión con la BD
        Dim unaConexion As MySqlConnection = Conectar()

        Dim unMySqlCommand As New MySqlCommand
        Try
            unMySqlCommand.Connection = unaConexion

            ' Pasar la orden SQL al comando SQL
            unMySqlCommand.CommandText = cadenaSQL

            ' Ejecutar la orden SQL
            unMySqlCommand.ExecuteNonQuery()

            ' CInt raises OverflowException for ids above Integer.MaxValue. It is not caught
            ' here because it is not a MySqlException.
            Return CInt(unMySqlCommand.LastInsertedId)


        Catch myMySqlException As MySqlException
            ' Si ocurrió un error con la BD, lanzar error (Finally cierra la conexión)
            Throw New Exception("Error al ejecutar consulta SQL: " + vbCrLf + vbCrLf & myMySqlException.ErrorCode & " " + myMySqlException.Message)
        Finally
            unaConexion.Close()
        End Try

    End Function

    ' Ejecutar SQL del tipo NonQuery (INSERT, UPDATE, DELETE), devolver la cantidad de filas afectadas
    Public Shared Function EjecutarNonQuery(ByVal cadenaSQL As String) As Integer
        ' Obtener una conexión con la BD
        Dim unaConexion As MySqlConnection = Conectar()

        ' The return value is the affected row count, which is 0 when the WHERE clause matches
        ' nothing.
        Dim unMySqlCommand As New MySqlCommand
        Try
            unMySqlCommand.Connection = unaConexion

            ' Pasar la orden SQL al comando SQL
            unMySqlCommand.CommandText = cadenaSQL

            ' Ejecutar la orden SQL
            Return unMySqlCommand.ExecuteNonQuery()

        Catch myMySqlException As MySqlException
            ' Si ocurrió un error con la BD, lanzar error (Finally cierra la conexión)
            Throw New Exception("Error al ejecutar consulta SQL: " + vbCrLf + vbCrLf & myMySqlException.ErrorCode & " " + myMySqlException.Message)
        Finally
            unaConexion.Close()
        End Try

    End Function

End Class
