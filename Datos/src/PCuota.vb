Imports System.Data
Imports EntidadesDeNegocio

''' <summary>
''' Persists installment definitions in CUOTAS and records in CUOTAS_GENERADAS which installments
''' have already been generated. CargarCuotasParaGenerar reads those records back to decide which
''' installments are still due.
''' </summary>
Public Class PCuota
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCuota As DSCuota = objeto
            Dim rowCuota As DSCuota.CUOTASRow = _
                dsCuota.CUOTAS.Rows(0)
            ' Only the CUOTAS row is deleted. Any CUOTAS_GENERADAS rows with the same IdCuota are
            ' left in place.
            Dim cantFilas As Integer = EjecutarNonQuery("DELETE FROM CUOTAS WHERE IdCuota = " & rowCuota.IdCuota)
            Return cantFilas
        Catch ex As System.Exception
            Throw New System.Exception(" Disculpe, no se ha podido eliminar la Cuota. " + ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Writes one CUOTAS_GENERADAS row for the installment and date in the first row. That record
    ''' is what later excludes the installment in CargarCuotasParaGenerar.
    ''' </summary>
    Public Function GuardarCuotaGenerada(ByVal objeto As DataSet) As Integer
        Try
            Dim dsCuotaGenerada As DSCuotaGenerada = objeto
            Dim rowCuotaGenerada As DSCuotaGenerada.CUOTAS_GENERADASRow = _
        dsCuotaGenerada.CUOTAS_GENERADAS.Rows(0)
            Dim fecha As Date = rowCuotaGenerada.Fecha
            ' The date is written as year-month-day with no zero padding, so month 3 and day 5
            ' become "3" and "5" rather than "03" and "05". Any time of day is dropped.
            Dim strFecha As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            Dim sql As String = "INSERT CUOTAS_GENERADAS (IdCuota,Fecha) " & _
            "VALUES (" & rowCuotaGenerada.IdCuota & "," & _
                   "'" & strFecha & "') "
            Dim id As Integer = EjecutarLastInsertedId(sql) 'Ejecuto la instruccion'
            Return id 'Retorno el Id del registro nuevo.'
        Catch ex As System.Exception
            Throw New System.Exception(" Disculpe, no he podido guardar el Cuota. " + ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCuota As DSCuota = objeto
            Dim rowCuota As DSCuota.CUOTASRow = _
        dsCuota.CUOTAS.Rows(0)
            Dim fecha As Date = rowCuota.FechaCreacion
            Dim strFecha As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            Dim sql As String 'Agrego filas / registros'
            sql = "INSERT CUOTAS (IdPaciente,Descripcion, Valor, Activa, Cantidad, Dia, FechaCreacion, MovimientosGenerados ) " & _
            "VALUES (" & rowCuota.IdPaciente & ",'" & _
            Replace(Replace(rowCuota.Descripcion, "\", "\\"), "'", "''") & "', " & _
            CStr(rowCuota.Valor).Replace(",", ".") & ", " & _
            rowCuota.Activa & ", " & _
            rowCuota.Cantidad & ", " & _
            rowCuota.Dia & ", '" & _
            strFecha & "', " & _
            rowCuota.MovimientosGenerados & ") "
            Dim id As Integer = EjecutarLastInsertedId(sql) 'Ejecuto la instruccion'
            Return id 'Retorno el Id del registro nuevo.'
        Catch ex As System.Exception 'EN CASO DE QUE FALLE'
            Throw New System.Exception(" Disculpe, no he podido guardar el Cuota. " + ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCuota As DSCuota = objeto
            Dim rowCuota As DSCuota.CUOTASRow = _
        dsCuota.CUOTAS.Rows(0)
            Dim fecha As Date = rowCuota.FechaCreacion
            Dim strFecha As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            ' Every column is rewritten from the row, not just the ones that changed. The row is
            ' matched by IdCuota.
            Dim sql As String = "UPDATE CUOTAS SET " & _
            "IdPaciente=" & rowCuota.IdPaciente & "," & _
            "Descripcion='" & Replace(Replace(rowCuota.Descripcion, "\", "\\"), "'", "''") & "', " & _
            "Valor=" & CStr(rowCuota.Valor).Replace(",", ".") & ", " & _
            "Activa=" & rowCuota.Activa & ", " & _
            "Cantidad=" & rowCuota.Cantidad & ", " & _
            "Dia=" & rowCuota.Dia & ", " & _
            "FechaCreacion='" & strFecha & "', " & _
            "MovimientosGenerados=" & rowCuota.MovimientosGenerados & " " & _
            "WHERE IdCuota = " & rowCuota.IdCuota
            Dim cantFilas As Integer = EjecutarNonQuery(sql)
            Return cantFilas
        Catch ex As System.Exception
            Throw New System.Exception(" Disculpe, no he podido modificar el Cuota. " + ex.Message)
        End Try
    End Function

    Public Function CargarCuotasXPaciente(ByVal IdPaciente As Integer) As DSCuota
        Dim dsCita As New DSCuota
        ' Results come back oldest first, ordered by creation date.
        dsCita.Merge(EjecutarSQL("SELECT * FROM CUOTAS WHERE IdPaciente =  " & IdPaciente & " ORDER BY FechaCreacion", dsCita, "CUOTAS"))
        Return dsCita
    End Function

    Public Function CargarCuotasParaGenerar(ByVal fecha As Date) As DSCuota
        Dim ds As New DSCuota
        Dim strFecha As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day

        ' An installment qualifies only if it is active and either still has movements pending or
        ' has Cantidad 0, meaning no limit.
        Dim strEjecutar As String = "SELECT * FROM CUOTAS " & _
            " WHERE Activa= True AND (MovimientosGenerados < Cantidad  OR Cantidad = 0 ) " & _
        "AND IdCuota <> all (SELECT IdCuota FROM  CUOTAS_GENERADAS WHERE  MONTH(Fecha) >= " & fecha.Month & " AND YEAR(Fecha) = " & fecha.Year & ") " & _
         "AND ( ( MONTH(FechaCreacion) < " & fecha.Month & " AND YEAR(FechaCreacion) = " & fecha.Year & ") OR " & _
        "( YEAR(FechaCreacion) <> " & fecha.Year & ") ) "
        ds.Merge(EjecutarSQL(strEjecutar, ds, "CUOTAS"))
        Return ds

    End Function


End Class
