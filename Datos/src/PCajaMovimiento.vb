Imports EntidadesDeNegocio

Public Class PCajaMovimiento
    Inherits Persistente

    ''' <summary>
    ''' Doubles each backslash and each single quote so the text can sit inside a quoted SQL
    ''' literal; for example it's becomes it''s. Nothing is returned unchanged, and it is then
    ''' concatenated into the SQL as empty text.
    ''' </summary>
    Private Shared Function EscaparTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    ''' <summary>
    ''' Only the first row of CAJA_MOVIMIENTOS is used, and only its IdCajaMovimiento. The result is
    ''' the count that EjecutarNonQuery returns. An empty table makes Rows(0) fail, and that failure
    ''' is rethrown with the message below.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsMovimientos As DSCajaMovimiento = objeto
            Dim drMovimiento As DSCajaMovimiento.CAJA_MOVIMIENTOSRow = dsMovimientos.CAJA_MOVIMIENTOS.Rows(0)

            Dim Filas As Integer = EjecutarNonQuery("DELETE FROM CAJA_MOVIMIENTOS WHERE IdCajaMovimiento = " & drMovimiento.IdCajaMovimiento)

            Return Filas

        Catch ex As Exception
            ' Only the original message text is carried into the new exception; the original
            ' exception is not attached to it.
            Throw New Exception(" Disculpe, no se ha podido eliminar el movimiento de la caja. " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Inserts the first row and returns the id that EjecutarLastInsertedId gives. IdCajaMovimiento
    ''' is left out of the column list, so the stored key comes from the database and not from the
    ''' row.
    ''' </summary>
    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsMovimientos As DSCajaMovimiento = objeto
            Dim drMovimiento As DSCajaMovimiento.CAJA_MOVIMIENTOSRow = dsMovimientos.CAJA_MOVIMIENTOS.Rows(0)

            ' ToString follows the current culture, so a comma decimal such as 12,5 is turned into
            ' 12.5 to form a numeric literal.
            Dim strMonto As String = drMovimiento.Monto.ToString().Replace(",", ".")
            ' The parts are not zero-padded, so month 3 and day 7 give year-3-7, and any time of
            ' day in Fecha is dropped.
            Dim strFecha As String = drMovimiento.Fecha.Year & "-" & drMovimiento.Fecha.Month & "-" & drMovimiento.Fecha.Day

            Dim strSQL As String = "INSERT CAJA_MOVIMIENTOS (Concepto,Fecha,Monto,TipoMovimiento,IdCaja,IdMoneda,IdEspecialidad) VALUES ('" & EscaparTexto(drMovimiento.Concepto) & "','" & strFecha & "'," & strMonto & ",'" & EscaparTexto(drMovimiento.TipoMovimiento) & "'," & drMovimiento.IdCaja & "," & drMovimiento.IdMoneda & "," & drMovimiento.IdEspecialidad & ")"

            Dim id As Integer = EjecutarLastInsertedId(strSQL)

            Return id
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el movimiento de la caja. " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Overwrites every column of the record whose IdCajaMovimiento matches the first row, using
    ''' the same number and date formatting as Guardar. It returns the count from EjecutarNonQuery.
    ''' </summary>
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsMovimientos As DSCajaMovimiento = objeto
            Dim drMovimiento As DSCajaMovimiento.CAJA_MOVIMIENTOSRow = dsMovimientos.CAJA_MOVIMIENTOS.Rows(0)

            Dim strMonto As String = drMovimiento.Monto.ToString().Replace(",", ".")
            Dim strFecha As String = drMovimiento.Fecha.Year & "-" & drMovimiento.Fecha.Month & "-" & drMovimiento.Fecha.Day

            Dim strSQL As String = "UPDATE CAJA_MOVIMIENTOS SET Concepto='" & EscaparTexto(drMovimiento.Concepto) & "',Fecha='" & strFecha & "',Monto=" & strMonto & ",TipoMovimiento='" & EscaparTexto(drMovimiento.TipoMovimiento) & "',IdCaja=" & drMovimiento.IdCaja & ",IdMoneda=" & drMovimiento.IdMoneda & ",IdEspecialidad=" & drMovimiento.IdEspecialidad & " WHERE IdCajaMovimiento = " & drMovimiento.IdCajaMovimiento

            Dim filas As Integer = EjecutarNonQuery(strSQL)

            Return filas
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el movimiento de la caja. " & ex.Message)
        End Try
    End Function

    Public Function CargarCajaMovimientosXCaja(ByVal idCaja As Integer) As DSCajaMovimiento
        Dim dsMovimientos As New DSCajaMovimiento
        ' The joins fill the Odontologo column from the dentist who owns the caja. A movement
        ' whose caja or dentist row is missing is left out.
        dsMovimientos.Merge(EjecutarSQL("SELECT M.*, O.Nombre AS Odontologo FROM CAJA_MOVIMIENTOS M , CAJAS C , ODONTOLOGOS O  where M.IdCaja=" & idCaja & " AND C.IdCaja=M.IdCaja AND O.IdOdontologo=C.IdOdontologo ORDER BY M.fecha", dsMovimientos, "CAJA_MOVIMIENTOS"))
        Return dsMovimientos
    End Function

    Public Function CargarCajaMovimientosXFecha(ByVal mes As Integer, ByVal anio As Integer) As DSCajaMovimiento
        Dim dsMovimientos As New DSCajaMovimiento
        ' Selects every caja whose Mes and Anio match, and so may return movements from several
        ' cajas.
        dsMovimientos.Merge(EjecutarSQL("SELECT M.*, O.Nombre AS Odontologo FROM CAJA_MOVIMIENTOS M , CAJAS C , ODONTOLOGOS O where M.IdCaja in( SELECT IdCaja FROM CAJAS Where Mes = " & mes & " AND Anio = " & anio & ") AND C.IdCaja=M.IdCaja AND O.IdOdontologo=C.IdOdontologo ORDER BY fecha", dsMovimientos, "CAJA_MOVIMIENTOS"))
        Return dsMovimientos
    End Function

    Public Function CargarCajaMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As DSCajaMovimiento
        Dim dsMovimientos As New DSCajaMovimiento
        ' There is no join here, so Odontologo is filled with the literal NoDefinido to keep the
        ' column the typed table expects.
        dsMovimientos.Merge(EjecutarSQL("SELECT *,'NoDefinido' AS Odontologo  FROM CAJA_MOVIMIENTOS where IdEspecialidad=" & idEspecialidad & " ORDER BY IdCajaMovimiento", dsMovimientos, "CAJA_MOVIMIENTOS"))
        Return dsMovimientos
    End Function

    Public Function BuscarCajaMovimientoXMovimiento(ByVal idMovimientoCC As Integer) As DSCajaMovimiento
        Dim dsMovimientos As New DSCajaMovimiento
        ' SELECT * also brings in the columns of the link table. IdMovimiento is unqualified, so
        ' the query relies on that column name being unambiguous across both tables.
        dsMovimientos.Merge(EjecutarSQL("SELECT *,'NoDefinido' AS Odontologo  FROM CAJA_MOVIMIENTOS CM, MOVIMIENTO_CAJA_CUENTA MCC where MCC.IdCajaMovimiento=CM.IdCajaMovimiento AND IdMovimiento=" & idMovimientoCC, dsMovimientos, "CAJA_MOVIMIENTOS"))
        Return dsMovimientos
    End Function

    Public Function BuscarCajaMovimientoXMovimientoLaboratorio(ByVal idMovimientoCC As Integer) As DSCajaMovimiento
        Dim dsMovimientos As New DSCajaMovimiento
        ' This has the same shape as BuscarCajaMovimientoXMovimiento but reads the laboratory link
        ' table instead.
        dsMovimientos.Merge(EjecutarSQL("SELECT *,'NoDefinido' AS Odontologo  FROM CAJA_MOVIMIENTOS CM, MOVIMIENTO_CAJA_CUENTA_LABORATORIO MCC where MCC.IdCajaMovimiento=CM.IdCajaMovimiento AND IdMovimiento=" & idMovimientoCC, dsMovimientos, "CAJA_MOVIMIENTOS"))
        Return dsMovimientos
    End Function

    Public Function BuscarCajaMovimientoXTrabajo(ByVal idTrabajo As Integer) As DSCajaMovimiento
        Dim dsMovimientos As New DSCajaMovimiento
        ' Finds the movements linked to a trabajo through MOVIMIENTO_CAJA_TRABAJO, again with the
        ' placeholder Odontologo value.
        dsMovimientos.Merge(EjecutarSQL("SELECT *,'NoDefinido' AS Odontologo  FROM CAJA_MOVIMIENTOS CM, MOVIMIENTO_CAJA_TRABAJO MCT where MCT.IdCajaMovimiento=CM.IdCajaMovimiento AND IdTrabajo=" & idTrabajo, dsMovimientos, "CAJA_MOVIMIENTOS"))
        Return dsMovimientos
    End Function

End Class
