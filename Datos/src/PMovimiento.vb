' Stores account movements in MOVIMIENTOS and answers several read queries over it. Guardar and
' Modificar each turn the first MOVIMIENTOS row of a DSMovimiento into one SQL statement. They
' format Debe, Haber and Fecha by hand so the literals do not depend on the machine's number and
' date settings. Each load or search function runs one SELECT and merges its result into a fresh
' DSMovimiento under the MOVIMIENTOS table. Errors are rethrown with a user-facing prefix plus the
' original message.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

Public Class PMovimiento
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Only IdMovimiento of the first row is used. Rows in the link tables that reference it are
    ''' not touched here.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            'Transformo los dataset en su datarow correspondiente
            Dim objetoMovimiento As DSMovimiento = objeto
            Dim subObjetoMovimiento As DSMovimiento.MOVIMIENTOSRow = objetoMovimiento.MOVIMIENTOS.Rows(0)

            Dim m As Integer = EjecutarNonQuery("DELETE FROM MOVIMIENTOS WHERE IdMovimiento = " & subObjetoMovimiento.IdMovimiento)

            Return m
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar el Movimiento. " & ex.Message)
        End Try

    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        'Paso a euro(.) en lugar de coma(,) para que no se redondee
        Dim SQL As String
        Dim SQLDebe, SQLFecha, SQLHaber As String
        Dim fechamov As String
        Try
            'Transformo los dataset en su datarow correspondiente
            Dim objetoMovimiento As DSMovimiento = objeto
            Dim subObjetoMovimiento As DSMovimiento.MOVIMIENTOSRow = objetoMovimiento.MOVIMIENTOS.Rows(0)

            ' Under a culture with comma decimals, a Debe of 1234,5 prints as "1234,5" and becomes
            ' "1234.5". Left as is, the comma would split the amount into two values inside the
            ' VALUES list and shift every later column.
            SQLDebe = subObjetoMovimiento.Debe.ToString.Replace(",", ".")
            SQLHaber = subObjetoMovimiento.Haber.ToString.Replace(",", ".")
            ' Builds a year-month-day literal without zero padding, so month 3 and day 7 end in
            ' "-3-7". Any time part of Fecha is dropped.
            fechamov = subObjetoMovimiento.Fecha.Year & "-" & subObjetoMovimiento.Fecha.Month & "-" & subObjetoMovimiento.Fecha.Day
            ' Only Descripcion is escaped and quoted. The ids, the amounts, Tratamiento and
            ' Destacado are concatenated as bare text, so each must render as a valid SQL literal.
            ' IdMovimiento is omitted so the database assigns it.
            SQL = "INSERT MOVIMIENTOS (IdCuenta,IdMoneda,Descripcion,Fecha,Debe,Haber,NroPieza,IdEspecialidad,Tratamiento, Destacado) VALUES (" _
            & subObjetoMovimiento.IdCuenta & "," _
            & subObjetoMovimiento.IdMoneda & ",'" _
            & MySqlHelper.EscapeString(subObjetoMovimiento.Descripcion) & "','" _
            & fechamov & "'," _
            & SQLDebe & "," _
            & SQLHaber & "," _
            & subObjetoMovimiento.NroPieza & "," _
            & subObjetoMovimiento.IdEspecialidad & "," _
            & subObjetoMovimiento.Tratamiento & "," _
            & subObjetoMovimiento.Destacado & ")"
            Return EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Movimiento. " & ex.Message)
        End Try
    End Function
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Dim SQL As String
        Dim SQLDebe, fechamov, SQLHaber As String
        Dim subObjetoMovimiento As DSMovimiento.MOVIMIENTOSRow
        Try
            Dim objetoMovimiento As DSMovimiento = objeto
            subObjetoMovimiento = objetoMovimiento.MOVIMIENTOS.Rows(0)
            ' Uses the same date and decimal formatting as Guardar, so an edited row is stored in
            ' the same shape as a new one.
            fechamov = subObjetoMovimiento.Fecha.Year & "-" & subObjetoMovimiento.Fecha.Month & "-" & subObjetoMovimiento.Fecha.Day
            SQLDebe = subObjetoMovimiento.Debe.ToString.Replace(",", ".")
            SQLHaber = subObjetoMovimiento.Haber.ToString.Replace(",", ".")
            ' Overwrites every column except the key in the row matched by IdMovimiento.
            SQL = "UPDATE MOVIMIENTOS" & " SET IdCuenta=" & subObjetoMovimiento.IdCuenta & ",IdMoneda=" & subObjetoMovimiento.IdMoneda & ",Descripcion='" & MySqlHelper.EscapeString(subObjetoMovimiento.Descripcion) & "',Fecha='" & fechamov & "',Debe=" & SQLDebe & ",Haber=" & SQLHaber & ",NroPieza=" & subObjetoMovimiento.NroPieza & ",IdEspecialidad=" & subObjetoMovimiento.IdEspecialidad & ",Tratamiento=" & subObjetoMovimiento.Tratamiento & ",Destacado=" & subObjetoMovimiento.Destacado & " WHERE IdMovimiento = " & subObjetoMovimiento.IdMovimiento

            Return EjecutarNonQuery(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Movimiento. " & ex.Message)
        End Try

    End Function
    Public Function CargarMovimientosXCuentaCorriente(ByVal idCuenta As Integer) As DSMovimiento
        Dim ds As New DSMovimiento
        ds.Merge(EjecutarSQL("SELECT * FROM MOVIMIENTOS where IdCuenta=" & idCuenta, ds, "MOVIMIENTOS"))
        Return ds
    End Function
    Public Function CargarHistoriaClinicaXPaciente(ByVal idPaciente As Integer) As DSMovimiento
        Dim ds As New DSMovimiento
        ' Joins each movement to its current account so it can filter by IdPaciente. It keeps only
        ' rows with Tratamiento true and orders them newest first by Fecha.
        ds.Merge(EjecutarSQL("SELECT * FROM MOVIMIENTOS M, CUENTAS_CORRIENTES C where M.IdCuenta=C.IdCuenta AND M.Tratamiento=true AND C.IdPaciente=" & idPaciente & " ORDER BY M.Fecha DESC", ds, "MOVIMIENTOS"))
        Return ds
    End Function
    Public Function CargarMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As DSMovimiento
        Dim ds As New DSMovimiento
        ds.Merge(EjecutarSQL("SELECT * FROM MOVIMIENTOS where idEspecialidad=" & idEspecialidad, ds, "MOVIMIENTOS"))
        Return ds
    End Function
    Public Function cargarUltimoMovimiento() As DSMovimiento
        Dim ds As New DSMovimiento
        ' The subquery picks the highest IdMovimiento. On an empty table MAX yields NULL, the
        ' comparison matches nothing, and the returned DataSet has no rows.
        ds.Merge(EjecutarSQL("SELECT * FROM MOVIMIENTOS WHERE idMovimiento = (SELECT MAX(IdMovimiento)FROM MOVIMIENTOS) ", ds, "MOVIMIENTOS"))
        Return ds
    End Function
    Public Function BuscarMovimientoXCajaMovimiento(ByVal idCajaMovimiento As Integer) As DSMovimiento
        Dim ds As New DSMovimiento
        ' Goes through the MOVIMIENTO_CAJA_CUENTA link table to reach the movements tied to the
        ' given cash movement id.
        ds.Merge(EjecutarSQL("SELECT * FROM MOVIMIENTOS CM, MOVIMIENTO_CAJA_CUENTA MCC where MCC.IdMovimiento=CM.IdMovimiento AND IdCajaMovimiento=" & idCajaMovimiento, ds, "MOVIMIENTOS"))
        Return ds
    End Function
End Class
