Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms

''' <summary>
''' Static connection helpers. Every call opens its own connection, built from ConfigGlob.ini in
''' the executable's folder.
''' </summary>
Public Class PersistenteGlob

    Private Shared miServidor As String
    Private Shared miusuario As String
    Private Shared micontrasenia As String
    Private Shared miDatabase As String


    ''' <summary>
    ''' The file is read and decoded on every connection, so changes to it apply to the next
    ''' query without a restart. Indexes are zero-based: the 4th, 6th, 8th and 10th lines hold
    ''' server, user, password and database, and the lines in between are not read. A file with
    ''' fewer than 10 lines throws ArgumentOutOfRangeException.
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
            miDatabase = DesEncripta(unArray.Item(9))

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
    ''' Each pair of hex digits becomes one character by being XORed with the next key
    ''' character. The key wraps back to its first character after its last. A 6-digit input
    ''' yields 3 characters, and an odd length decodes the final single digit on its own.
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
            ' Loading the settings inside this Try means a missing or short file is reported
            ' as a connection error, the same as a failed Open.
            cargarConfiguaracion()

            Dim unaConexion As New MySqlConnection
            ' The port is always 3306. The file cannot change it.
            unaConexion.ConnectionString = "server=" & miServidor & ";user id=" & miusuario & ";password=" & micontrasenia & ";port= 3306;database=" & miDatabase & ";"
            unaConexion.Open()
            Return unaConexion
        Catch ex As Exception
            Throw New Exception("Error al conectar al servidor de base de datos MySQL " & vbCrLf & ex.Message)
        End Try

    End Function

    ' Obtiene un DS con los datos de la SQL
    Public Shared Function EjecutarSQL(ByVal cadenaSQL As String, ByVal unDataSet As DataSet, ByVal nombreTabla As String) As DataSet

        ' Passing Nothing returns a plain untyped DataSet. Otherwise the given DataSet is
        ' filled in place and returned.
        If unDataSet Is Nothing Then
            unDataSet = New DataSet
        End If

        ' Obtener una conexión con la BD y un Select Adapter
        Dim unaConexion As MySqlConnection = Conectar()
        Dim selectAdapter As New MySqlDataAdapter

        Try
            Dim sqlCommand As New MySqlCommand(cadenaSQL, unaConexion)
            selectAdapter.SelectCommand = sqlCommand
            ' Rows go into the table named nombreTabla, which is created if the DataSet has no
            ' table by that name.
            selectAdapter.Fill(unDataSet, nombreTabla)

        Catch myMySqlException As MySqlException
            ' Si ocurrió un error con la BD, cerrar conexión y lanzar error
            unaConexion.Close()
            ' Only MySqlException is wrapped here. Any other exception propagates as thrown.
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

            ' Once an id exceeds Integer.MaxValue, CInt throws OverflowException. That is not
            ' a MySqlException, so it escapes this Catch.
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

        ' Returns the number of rows the statement affected, so an UPDATE or DELETE that
        ' matches nothing returns 0.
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
