' Maintains the MOVIMIENTO_CAJA_CUENTA_LABORATORIO table of IdCajaMovimiento and IdMovimiento
' pairs. It follows the same pattern as the plain cash-account link: Guardar inserts one pair and
' Eliminar removes one pair, each read from the first row of a DSMovimientoCajaCuentaLaboratorio.
' Failures, including an empty table at Rows(0), come back wrapped with a user-facing message.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

Public Class PMovimientoCajaCuentaLaboratorio
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objetoMovimientoCajaCuenta As DSMovimientoCajaCuentaLaboratorio = objeto
            Dim subObjetoMovimientoCajaCuenta As DSMovimientoCajaCuentaLaboratorio.MOVIMIENTO_CAJA_CUENTA_LABORATORIORow = objetoMovimientoCajaCuenta.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.Rows(0)
            ' Matching on both ids deletes only this exact pairing, leaving any other link that
            ' shares one of the ids.
            Return EjecutarNonQuery("DELETE FROM MOVIMIENTO_CAJA_CUENTA_LABORATORIO WHERE IdCajaMovimiento = " & subObjetoMovimientoCajaCuenta.IdCajaMovimiento & " AND IdMovimiento=" & subObjetoMovimientoCajaCuenta.IdMovimiento)
        Catch ex As Exception
            Throw New Exception("Disculpe, no se ha podido eliminar el movimiento de la caja. " & ex.Message)
        End Try

    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim SQL As String
        Try
            Dim objetoCajaMovimiento As DSMovimientoCajaCuentaLaboratorio = objeto
            Dim subObjetoCajaMovimiento As DSMovimientoCajaCuentaLaboratorio.MOVIMIENTO_CAJA_CUENTA_LABORATORIORow = objetoCajaMovimiento.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.Rows(0)
            ' The two ids are the only values written, concatenated as bare numbers. The caller
            ' gets whatever EjecutarLastInsertedId returns for this insert.
            SQL = "INSERT MOVIMIENTO_CAJA_CUENTA_LABORATORIO " & _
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
