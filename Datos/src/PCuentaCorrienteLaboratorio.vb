Imports System.Data
Imports System.Data.SqlClient
Imports EntidadesDeNegocio

''' <summary>
''' Persists account rows for laboratories. Eliminar, Guardar and Modificar each cast the incoming
''' DataSet to DSCuentaCorrienteLaboratorio, read only the first row of its table, build the SQL by
''' concatenating that row's values, and run it through the inherited Ejecutar helpers. Any failure,
''' including a wrong DataSet type or an empty table, is rethrown as a plain Exception whose message
''' is a Spanish apology followed by the original message.
''' </summary>
Public Class PCuentaCorrienteLaboratorio
    Inherits Persistente

    ''' <summary>
    ''' The body is empty. The loading shown here goes through the Cargar...XLaboratorio functions
    ''' below, each of which builds and returns a new dataset.
    ''' </summary>
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCuentaCorrienteLaboratorio As DSCuentaCorrienteLaboratorio = objeto
            Dim rowCuentaCorrienteLaboratorio As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = _
                dsCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOS.Rows(0)
            ' Only IdCuenta identifies the row. Movements in MOVIMIENTOS_LABORATORIOS that point
            ' to this account are not removed here; VaciarCuenta is what deletes them.
            Dim cantFilas As Integer = EjecutarNonQuery("DELETE FROM CUENTAS_CORRIENTES_LABORATORIOS WHERE IdCuenta = " & rowCuentaCorrienteLaboratorio.IdCuenta)
            Return cantFilas
        Catch ex As System.Exception
            ' Only the message of the original exception survives. Its type and stack trace are
            ' not kept as an inner exception.
            Throw New System.Exception(" Disculpe, no se ha podido eliminar la CuentaCorrienteLaboratorio. " + ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Only IdLaboratorio is written. IdCuenta is left for the database to assign and comes back
    ''' through EjecutarLastInsertedId, so any IdCuenta already in the row is ignored.
    ''' </summary>
    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCuentaCorrienteLaboratorio As DSCuentaCorrienteLaboratorio = objeto
            Dim rowCuentaCorrienteLaboratorio As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = _
            dsCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOS.Rows(0)

            Dim sql As String 'Agrego filas / registros'
            sql = "INSERT CUENTAS_CORRIENTES_LABORATORIOS " & _
                    "(IdLaboratorio) " & _
                    "VALUES (" & _
                        rowCuentaCorrienteLaboratorio.IdLaboratorio & _
                        ")"
            Dim id As Integer = EjecutarLastInsertedId(sql) 'Ejecuto la instruccion'
            Return id 'Retorno el Id del registro nuevo.'
        Catch ex As System.Exception 'EN CASO DE QUE FALLE'
            Throw New System.Exception(" Disculpe, no he podido guardar el CuentaCorrienteLaboratorio. " + ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCuentaCorrienteLaboratorio As DSCuentaCorrienteLaboratorio = objeto
            Dim rowCuentaCorrienteLaboratorio As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = _
                dsCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOS.Rows(0)

            ' The only thing changed is which laboratory the account belongs to. The row is
            ' matched by IdCuenta.
            Dim sql As String = "UPDATE CUENTAS_CORRIENTES_LABORATORIOS SET " & _
                        "IdLaboratorio=" & rowCuentaCorrienteLaboratorio.IdLaboratorio & " " & _
                        "WHERE IdCuenta = " & rowCuentaCorrienteLaboratorio.IdCuenta

            Dim cantFilas As Integer = EjecutarNonQuery(sql)
            Return cantFilas
        Catch ex As System.Exception
            Throw New System.Exception(" Disculpe, no he podido modificar el CuentaCorrienteLaboratorio. " + ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Deletes every movement of the account but keeps the account row itself. It returns True
    ''' whenever the delete does not throw. Errors are not wrapped, unlike in the methods above.
    ''' </summary>
    Public Overloads Function VaciarCuenta(ByVal IdCuenta As Integer) As Boolean
        Dim ds As New DSCita
        Dim SqlDelete As String
        SqlDelete = "Delete from MOVIMIENTOS_LABORATORIOS WHERE IdCuenta=" & IdCuenta & ""
        EjecutarNonQuery(SqlDelete)
        Return True
    End Function
    Public Function CargarCuentaCorrienteLaboratorioXLaboratorio(ByVal IdLaboratorio As Integer) As DSCuentaCorrienteLaboratorio
        Dim dsCuentaCorrienteLaboratorio As New DSCuentaCorrienteLaboratorio
        ' If the laboratory has no account, the returned dataset simply has an empty
        ' CUENTAS_CORRIENTES_LABORATORIOS table.
        dsCuentaCorrienteLaboratorio.Merge(EjecutarSQL("SELECT * FROM CUENTAS_CORRIENTES_LABORATORIOS where IdLaboratorio=" & IdLaboratorio, dsCuentaCorrienteLaboratorio, "CUENTAS_CORRIENTES_LABORATORIOS"))
        Return dsCuentaCorrienteLaboratorio
    End Function
    ''' <summary>
    ''' Fills a report dataset with four tables: the laboratory, every currency (unfiltered), and
    ''' the laboratory's accounts together with their movements.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteLaboratorioXLaboratorio(ByVal IdLaboratorio As Integer) As DSInformeCuentaCorrienteLaboratorio
        Dim dsInformeCuentaCorrienteLaboratorio As New DSInformeCuentaCorrienteLaboratorio
        dsInformeCuentaCorrienteLaboratorio.Merge(EjecutarSQL("SELECT * FROM LABORATORIOS where IdLaboratorio=" & IdLaboratorio, dsInformeCuentaCorrienteLaboratorio, "LABORATORIOS"))
        dsInformeCuentaCorrienteLaboratorio.Merge(EjecutarSQL("SELECT * FROM MONEDAS ", dsInformeCuentaCorrienteLaboratorio, "MONEDAS"))
        ' Movements are reached through the account join. With IdLaboratorio = 5, this returns the
        ' movements of every account whose IdLaboratorio is 5, even when that laboratory has more
        ' than one account.
        dsInformeCuentaCorrienteLaboratorio.Merge(EjecutarSQL("SELECT M.* FROM MOVIMIENTOS_LABORATORIOS M, CUENTAS_CORRIENTES_LABORATORIOS C WHERE  C.IdCuenta = M.IdCuenta AND C.IdLaboratorio=" & IdLaboratorio, dsInformeCuentaCorrienteLaboratorio, "MOVIMIENTOS_LABORATORIOS"))
        dsInformeCuentaCorrienteLaboratorio.Merge(EjecutarSQL("SELECT * FROM CUENTAS_CORRIENTES_LABORATORIOS where IdLaboratorio=" & IdLaboratorio, dsInformeCuentaCorrienteLaboratorio, "CUENTAS_CORRIENTES_LABORATORIOS"))
        Return dsInformeCuentaCorrienteLaboratorio
    End Function
End Class
