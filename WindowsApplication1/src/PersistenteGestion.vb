Imports MySql.Data.MySqlClient

''' <summary>
''' Holds the connection settings as fixed values and always connects to the same administration
''' database. It is only created through derived classes, and all of its members are shared.
''' </summary>
Public Class PersistenteGestion
    Protected Sub New()
    End Sub

    Private Shared miServidor As String = "db.example"
    Private Shared miusuario As String = "dbuser"
    Private Shared micontrasenia As String = "YOUR_PASSWORD"
    Private Shared miDatabase As String = "appdb_Administracion"


    ''metodo para conectar a la base de datos, crea una conexcion y se la devuelve.
    Protected Shared Function Conectar() As MySqlConnection
        ' Every call opens a new connection. Any failure is rethrown as a plain Exception with the
        ' driver message appended.
        Try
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
        ' With no DataSet passed, a new one is created and returned.
        If (unDataSet Is Nothing) Then
            unDataSet = New DataSet
        End If

        Dim conn As MySqlConnection = Conectar()
        Dim miAdaptador As New MySqlDataAdapter

        Try
            Dim miComando As New MySqlCommand(cadenaSQL, conn)
            miAdaptador.SelectCommand = miComando
            ' Rows go into the table named nombreTabla; a query with no rows still leaves that
            ' table in place, empty.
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

            Return miComando.ExecuteNonQuery()
        Catch ex As MySqlException
            Throw New Exception("Error al ejecutar consulta SQL: " & vbNewLine & vbNewLine & ex.ErrorCode & " " & ex.Message)
        Finally
            conn.Close()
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
            ' LastInsertedId is a Long; returning it as Integer throws OverflowException once the
            ' id exceeds Integer.MaxValue.
            Return miComando.LastInsertedId
        Catch ex As MySqlException
            Throw New Exception("Error al ejecutar consulta SQL: " & vbNewLine & vbNewLine & ex.ErrorCode & " " & ex.Message)
        Finally
            conn.Close()
        End Try
    End Function


End Class
