' Persists laboratory account movements. Guardar, Modificar and Eliminar each take a
' DSMovimientoLaboratorio and read only the first row of its MOVIMIENTOS_LABORATORIOS table. They
' build a SQL statement by string concatenation and pass it to the shared Persistente executors.
' Text goes through Escapar before being quoted, amounts are rewritten with a period as the
' decimal point, and dates are written as year-month-day. Each read method creates a fresh typed
' dataset, hands it with the table name to Persistente.EjecutarSQL and merges the result back into
' it. The reads filter by account, patient, specialty or job, or by the highest id.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports EntidadesDeNegocio

Public Class PMovimientoLaboratorio
    Inherits Persistente

    ''' <summary>
    ''' Left empty, so loading goes through the CargarX and Buscar functions below, each of which
    ''' returns a new dataset.
    ''' </summary>
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Deletes by the IdMovimiento of the first row only. If the dataset is not a
    ''' DSMovimientoLaboratorio, the cast fails; if its table is empty, Rows(0) fails. Both surface
    ''' as the wrapped exception below, which keeps the original message after the Spanish prefix.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSMovimientoLaboratorio As DSMovimientoLaboratorio = objeto
            Dim objMovimientosLaboratoriosRow As DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
            objMovimientosLaboratoriosRow = objDSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOS.Rows(0)
            Return Persistente.EjecutarNonQuery("DELETE FROM MOVIMIENTOS_LABORATORIOS WHERE IdMovimiento = " & objMovimientosLaboratoriosRow.IdMovimiento)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar el MovimientoLaboratorio. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSMovimientoLaboratorio As DSMovimientoLaboratorio = objeto
            Dim objMovimientosLaboratoriosRow As DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
            objMovimientosLaboratoriosRow = objDSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOS.Rows(0)
            ' ToString follows the current culture, so under a comma-decimal culture 12,5 becomes
            ' 12.5 here, the form the SQL numeric literal needs. Haber gets the same treatment on
            ' the next line.
            Dim debes As String = objMovimientosLaboratoriosRow.Debe.ToString().Replace(",", ".")
            Dim haberes As String = objMovimientosLaboratoriosRow.Haber.ToString().Replace(",", ".")
            ' Built from the date parts without zero padding and without the time of day: day 5 of
            ' month 3 gives year-3-5.
            Dim fechaInsertar As String = objMovimientosLaboratoriosRow.Fecha.Year & "-" & objMovimientosLaboratoriosRow.Fecha.Month & "-" & objMovimientosLaboratoriosRow.Fecha.Day
            ' Only Descripcion is quoted and escaped, while the ids and amounts go in as bare
            ' values. IdMovimiento is not supplied, so the database assigns it.
            Dim sql As String = "INSERT MOVIMIENTOS_LABORATORIOS (IdCuenta,IdMoneda,Descripcion,Fecha,Debe,Haber) VALUES (" & objMovimientosLaboratoriosRow.IdCuenta & "," & objMovimientosLaboratoriosRow.IdMoneda & ",'" & Escapar(objMovimientosLaboratoriosRow.Descripcion) & "','" & fechaInsertar & "'," & debes & "," & haberes & ")"
            ' Returns what EjecutarLastInsertedId reports for this insert, rather than the
            ' EjecutarNonQuery result that Modificar and Eliminar return.
            Return Persistente.EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el MovimientoLaboratorio. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSMovimientoLaboratorio As DSMovimientoLaboratorio = objeto
            Dim objMovimientosLaboratoriosRow As DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow
            objMovimientosLaboratoriosRow = objDSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOS.Rows(0)
            Dim fechaInsertar As String = objMovimientosLaboratoriosRow.Fecha.Year & "-" & objMovimientosLaboratoriosRow.Fecha.Month & "-" & objMovimientosLaboratoriosRow.Fecha.Day
            Dim debe As String = objMovimientosLaboratoriosRow.Debe.ToString().Replace(",", ".")
            Dim haber As String = objMovimientosLaboratoriosRow.Haber.ToString().Replace(",", ".")
            ' Rewrites every column from the row, so fields the caller left unchanged are written
            ' back as they are. The WHERE key comes from the same first row.
            Dim sql As String = "UPDATE MOVIMIENTOS_LABORATORIOS SET IdCuenta=" & objMovimientosLaboratoriosRow.IdCuenta & ",IdMoneda=" & objMovimientosLaboratoriosRow.IdMoneda & ",Descripcion='" & Escapar(objMovimientosLaboratoriosRow.Descripcion) & "',Fecha='" & fechaInsertar & "',Debe=" & debe & ",Haber=" & haber & " WHERE IdMovimiento = " & objMovimientosLaboratoriosRow.IdMovimiento
            Return Persistente.EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el MovimientoLaboratorio. " & ex.Message)
        End Try
    End Function

    Public Function CargarMovimientosXCuentaCorriente(ByVal idCuenta As Integer) As DSMovimientoLaboratorio
        Dim dsMovimientos As New DSMovimientoLaboratorio
        ' EjecutarSQL receives the empty dataset and the table name, and whatever it returns is
        ' merged into that same dataset, so the caller always gets a typed DSMovimientoLaboratorio
        ' back.
        dsMovimientos.Merge(Persistente.EjecutarSQL("SELECT * FROM MOVIMIENTOS_LABORATORIOS where IdCuenta=" & idCuenta, dsMovimientos, "MOVIMIENTOS_LABORATORIOS"))
        Return dsMovimientos
    End Function
    Public Function CargarHistoriaClinicaXPaciente(ByVal idPaciente As Integer) As DSMovimientoLaboratorio
        Dim dsMovimientos As New DSMovimientoLaboratorio
        ' Reaches the patient through the jobs the movements are linked to, newest first.
        dsMovimientos.Merge(Persistente.EjecutarSQL("SELECT M.* FROM MOVIMIENTOS_LABORATORIOS M, MOVIMIENTO_CUENTA_TRABAJO MCT, TRABAJOS T where MCT.IdCuentaMovimiento=M.IdMovimiento AND T.IdTrabajo=MCT.IdTrabajo AND T.IdPaciente=" & idPaciente & " ORDER BY M.Fecha DESC", dsMovimientos, "MOVIMIENTOS_LABORATORIOS"))
        Return dsMovimientos
    End Function

    Public Function CargarMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As DSMovimientoLaboratorio
        Dim dsMovimientos As New DSMovimientoLaboratorio
        ' Yields one row per link through MOVIMIENTO_CAJA_CUENTA_LABORATORIO to a cash movement of
        ' that specialty.
        dsMovimientos.Merge(Persistente.EjecutarSQL("SELECT M.* FROM MOVIMIENTOS_LABORATORIOS M, MOVIMIENTO_CAJA_CUENTA_LABORATORIO MCC, CAJA_MOVIMIENTOS CM where MCC.IdMovimiento=M.IdMovimiento AND CM.IdCajaMovimiento=MCC.IdCajaMovimiento AND CM.IdEspecialidad=" & idEspecialidad, dsMovimientos, "MOVIMIENTOS_LABORATORIOS"))
        Return dsMovimientos
    End Function
    Public Function cargarUltimoMovimiento() As DSMovimientoLaboratorio
        Dim dsMovimientos As New DSMovimientoLaboratorio
        ' When the table is empty, MAX yields NULL, nothing matches and an empty dataset comes
        ' back.
        dsMovimientos.Merge(Persistente.EjecutarSQL("SELECT * FROM MOVIMIENTOS_LABORATORIOS WHERE idMovimiento = (SELECT MAX(IdMovimiento)FROM MOVIMIENTOS_LABORATORIOS) ", dsMovimientos, "MOVIMIENTOS_LABORATORIOS"))
        Return dsMovimientos
    End Function
    Public Function BuscarMovimientoXTrabajo(ByVal IdTrabajo As Integer) As DSMovimientoLaboratorio
        Dim dsMovimientos As New DSMovimientoLaboratorio
        ' Filters by a single job through MOVIMIENTO_CUENTA_TRABAJO, so a job linked to three
        ' movements yields three rows.
        dsMovimientos.Merge(Persistente.EjecutarSQL("SELECT * FROM MOVIMIENTOS_LABORATORIOS CM, MOVIMIENTO_CUENTA_TRABAJO MCC where MCC.IdCuentaMovimiento=CM.IdMovimiento AND IdTrabajo=" & IdTrabajo, dsMovimientos, "MOVIMIENTOS_LABORATORIOS"))
        Return dsMovimientos
    End Function

    ''' <summary>
    ''' Doubles each backslash and single quote so the value can sit between quotes: it's becomes
    ''' it''s and a\b becomes a\\b. Nothing is returned as is, and VB concatenation then leaves the
    ''' quotes empty.
    ''' </summary>
    Private Shared Function Escapar(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function
End Class
