' Maintains the MOVIMIENTO_CAJA_CUENTA table, which pairs an IdCajaMovimiento with an
' IdMovimiento. Guardar inserts one pair and Eliminar deletes one pair, each taken from the first
' row of a DSMovimientoCajaCuenta. Errors are rethrown with a user-facing prefix plus the original
' message.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

Public Class PMovimientoCajaCuenta
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objetoMovimientoCajaCuenta As DSMovimientoCajaCuenta = objeto
            Dim subObjetoMovimientoCajaCuenta As DSMovimientoCajaCuenta.MOVIMIENTO_CAJA_CUENTARow = objetoMovimientoCajaCuenta.MOVIMIENTO_CAJA_CUENTA.Rows(0)
            ' Both ids are matched, so only this one pairing is removed. Other links of either
            ' movement stay in place.
            Return EjecutarNonQuery("DELETE FROM MOVIMIENTO_CAJA_CUENTA WHERE IdCajaMovimiento = " & subObjetoMovimientoCajaCuenta.IdCajaMovimiento & " AND IdMovimiento=" & subObjetoMovimientoCajaCuenta.IdMovimiento)
        Catch ex As Exception
            Throw New Exception("Disculpe, no se ha podido eliminar el movimiento de la caja. " & ex.Message)
        End Try

    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim SQL As String
        Try
            Dim objetoCajaMovimiento As DSMovimientoCajaCuenta = objeto
            Dim subObjetoCajaMovimiento As DSMovimientoCajaCuenta.MOVIMIENTO_CAJA_CUENTARow = objetoCajaMovimiento.MOVIMIENTO_CAJA_CUENTA.Rows(0)
            ' Both ids are concatenated unquoted as numbers, so both must be set on the row before
            ' the call.
            SQL = "INSERT MOVIMIENTO_CAJA_CUENTA " & _
                        "(IdCajaMovimiento,IdMovimiento) VALUES (" &
                        subObjetoCajaMovimiento.IdCajaMovimiento & "," & _
                        subObjetoCajaMovimiento.IdMovimiento & ")"
            Return EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception("Disculpe, no he podido guardar el movimiento de la caja. " & ex.Message)
        End Try
    End Function
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

    End Function
End Class
