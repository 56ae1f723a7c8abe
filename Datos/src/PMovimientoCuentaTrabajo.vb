' Maintains the MOVIMIENTO_CUENTA_TRABAJO table, which pairs an IdCuentaMovimiento with an
' IdTrabajo. Guardar inserts one pair and Eliminar deletes one pair, both taken from the first row
' of a DSMovimientoCuentaTrabajo. Any failure, such as a wrong DataSet type or an empty table, is
' rethrown with a user-facing prefix plus the original message.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

Public Class PMovimientoCuentaTrabajo
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objetoMovimientoCuentaTrabajo As DSMovimientoCuentaTrabajo = objeto
            Dim subObjetoMovimientoCajaTrabajo As DSMovimientoCuentaTrabajo.MOVIMIENTO_CUENTA_TRABAJORow = objetoMovimientoCuentaTrabajo.MOVIMIENTO_CUENTA_TRABAJO.Rows(0)
            ' Both ids are required in the condition, so only the link between this movement and
            ' this work item is removed.
            Return EjecutarNonQuery("DELETE FROM MOVIMIENTO_CUENTA_TRABAJO WHERE IdCuentaMovimiento = " & subObjetoMovimientoCajaTrabajo.IdCuentaMovimiento & " AND IdTrabajo=" & subObjetoMovimientoCajaTrabajo.IdTrabajo)
        Catch ex As Exception
            Throw New Exception("Disculpe, no se ha podido eliminar el movimiento de la caja. " & ex.Message)
        End Try

    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim SQL As String
        Try
            Dim objetoCuentaMovimiento As DSMovimientoCuentaTrabajo = objeto
            Dim subObjetoCuentaTrabajo As DSMovimientoCuentaTrabajo.MOVIMIENTO_CUENTA_TRABAJORow = objetoCuentaMovimiento.MOVIMIENTO_CUENTA_TRABAJO.Rows(0)
            ' Writes just the two ids as unquoted numbers. Both must be filled in on the first row
            ' before calling.
            SQL = "INSERT MOVIMIENTO_CUENTA_TRABAJO " & _
                        "(IdCuentaMovimiento,IdTrabajo) VALUES (" &
                        subObjetoCuentaTrabajo.IdCuentaMovimiento & "," & _
                        subObjetoCuentaTrabajo.IdTrabajo & ")"
            Return EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception("Disculpe, no he podido guardar el movimiento de la caja. " & ex.Message)
        End Try
    End Function
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

    End Function
End Class
