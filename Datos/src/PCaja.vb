Imports System.Data.SqlDbType
Imports System.Exception
Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient
''' <summary>
''' Proporciona acceso a datos de la Caja
''' </summary>
''' <remarks></remarks>
Public Class PCaja
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    ''' <summary>
    ''' DAa de baja la caja que se pasa por medio del DataSet
    ''' </summary>
    ''' <param name="objeto">Es el DataSet que contiene la caja</param>
    ''' <returns>Retorna el número de filas afectadas</returns>
    ''' <remarks></remarks>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim filasAfectadas As Integer
            Dim dsCajas As DSCaja = objeto
            Dim drCaja As DSCaja.CAJASRow

            ' Only the first row of CAJAS is used. An empty table makes Rows(0) throw, and the
            ' error is rewrapped below.
            drCaja = dsCajas.CAJAS.Rows(0)

            ' Returns 0 when no box has that IdCaja.
            filasAfectadas = EjecutarNonQuery("DELETE FROM CAJAS WHERE IdCaja = " & drCaja.IdCaja)

            Return filasAfectadas
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la caja. " & ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Guarda la caja que se pasa como parámetro en un DataSet
    ''' </summary>
    ''' <param name="objeto">Es el DataSet que contiene la caja</param>
    ''' <returns>Retorna el Identity asignado a la caja</returns>
    ''' <remarks></remarks>
    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCajas As DSCaja = objeto
            Dim drCaja As DSCaja.CAJASRow

            drCaja = dsCajas.CAJAS.Rows(0)

            ' IdCaja is left out so the database assigns it. The id obtained after the insert is
            ' what this method returns.
            Dim sql As String = "INSERT CAJAS (Mes,Anio,Estado,IdOdontologo) VALUES (" & _
                                drCaja.Mes & "," & _
                                drCaja.Anio & ",'" & _
                                EscaparTexto(drCaja.Estado) & "'," & _
                                drCaja.IdOdontologo & ")"

            Return EjecutarLastInsertedId(sql)

        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar la caja. " & ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Modifica una caja que se pasa como parámetro en un DataSet
    ''' </summary>
    ''' <param name="objeto">Es el DataSet que contiene la caja a modificar</param>
    ''' <returns>Retorna el número de filas afectadas</returns>
    ''' <remarks></remarks>
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim filasAfectadas As Integer
            Dim sql As String
            Dim dsCajas As DSCaja = objeto
            Dim drcaja As DSCaja.CAJASRow

            drcaja = dsCajas.CAJAS.Rows(0)

            ' Every column is overwritten from the row, keyed by IdCaja, so the row must carry all
            ' current values, not just the changed ones.
            sql = "UPDATE CAJAS SET " & _
                    "Mes=" & drcaja.Mes & "," & _
                    "Anio=" & drcaja.Anio & "," & _
                    "Estado='" & EscaparTexto(drcaja.Estado) & "'," & _
                    "IdOdontologo=" & drcaja.IdOdontologo & _
                    " WHERE IdCaja = " & drcaja.IdCaja

            filasAfectadas = EjecutarNonQuery(sql)

            Return filasAfectadas
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar la caja. " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Carga una caja en particular según el mes y año que se pasan como parámetro
    ''' </summary>
    ''' <param name="mes">Es el mes de la caja</param>
    ''' <param name="año">Es el año de la caja</param>
    ''' <returns>Un DataSet con los datos de la caja</returns>
    ''' <remarks></remarks>
    Public Function CargarCajaXMesAnio(ByVal mes As Integer, ByVal Anio As Integer, ByVal idOdontologo As Integer) As DSCaja
        Dim ds As New DSCaja
        ' Month, year and dentist are all filtered. Estado is not, so open and closed boxes both
        ' match.
        ds.Merge(EjecutarSQL("SELECT * FROM CAJAS where " & _
                             "Mes=" & mes & " AND " & _
                             "Anio=" & Anio & " AND " & _
                             "IdOdontologo=" & idOdontologo, ds, "CAJAS"))
        Return ds
    End Function

    ''' <summary>
    ''' Carga una caja en particular según el idOdontologo que se pasan como parámetro
    ''' </summary>
    ''' <returns>Un DataSet con los datos de la caja</returns>
    ''' <remarks></remarks>
    Public Function CargarCajaXOdontologo(ByVal idOdontologo As Integer) As DSCaja
        Dim ds As New DSCaja
        ds.Merge(EjecutarSQL("SELECT * FROM CAJAS where " & _
                             "IdOdontologo=" & idOdontologo, ds, "CAJAS"))
        Return ds
    End Function

    ''' <summary>
    ''' Cambia el estado de una caja
    ''' </summary>
    ''' <param name="idCaja">Es la id de la caja</param>
    ''' <param name="estado">Es el estado de la caja</param>
    ''' <returns>True o False según el cambio fue exitoso</returns>
    ''' <remarks></remarks>
    Public Function CambiarEstadoCaja(ByVal idCaja As Integer, ByVal estado As String) As Boolean
        Dim sql As String

        sql = "UPDATE CAJAS SET " & _
              "Estado='" & EscaparTexto(estado) & "'" & _
              " WHERE IdCaja = " & idCaja


        ' The affected-row count converts to Boolean: 0 gives False, any other count gives True.
        Return EjecutarNonQuery(sql)
    End Function

    ''' <summary>
    ''' Este método carga la última caja abierta por un odontologo en particular
    ''' </summary>
    ''' <param name="idOdontologo">Id Odontologo</param>
    ''' <param name="estado">Estado de la caja</param>
    ''' <returns>Retorna las caja en el caso de ser encontrada</returns>
    ''' <remarks></remarks>
    Public Function CargarUltimaCajaAbierta(ByVal idOdontologo As Integer, ByVal estado As String) As DSCaja
        Dim ds As New DSCaja
        ' The box with the highest IdCaja for that state and dentist counts as the latest. If none
        ' match, the subquery yields NULL and the table stays empty.
        ds.Merge(EjecutarSQL("SELECT * FROM CAJAS where " & _
                             "IdCaja=(SELECT MAX(IdCaja) from CAJAS " & _
                             "WHERE Estado='" & EscaparTexto(estado) & "' AND IdOdontologo=" & idOdontologo & ")", ds, "CAJAS"))


        Return ds
    End Function

    ''' <summary>
    ''' Carga una caja en particular según la idCaja
    ''' </summary>
    ''' <param name="idCaja">Es la idCaja</param>
    ''' <returns>Un DataSet con los datos de la caja</returns>
    ''' <remarks></remarks>
    Public Function CargarCajaXId(ByVal idCaja As Integer) As DSCaja
        Dim ds As New DSCaja
        ds.Merge(EjecutarSQL("SELECT * FROM CAJAS where " & _
                             "idCaja=" & idCaja, ds, "CAJAS"))

        Return ds
    End Function

    ''' <summary>
    ''' Carga el informe de una caja en particular
    ''' </summary>
    ''' <param name="idCaja">Es la id de la caja</param>
    ''' <returns>Un DataSet con los datos de una caja en particular</returns>
    ''' <remarks></remarks>
    Public Function CargarInformeCaja(ByVal idCaja As Integer, ByVal Dia As Integer) As DSInformeCaja
        Dim ds As New DSInformeCaja

        'Cargo la caja
        ds.Merge(EjecutarSQL("SELECT * FROM CAJAS where " & _
                             "idCaja=" & idCaja, ds, "CAJAS"))

        'Cargo las monedas
        ds.Merge(EjecutarSQL("SELECT * FROM MONEDAS ", ds, "MONEDAS"))

        'Cargo las especialidades
        ds.Merge(EjecutarSQL("SELECT * FROM ESPECIALIDADES ", ds, "ESPECIALIDADES"))

        'Cargo los movimientos de esta caja.
        If Dia = 0 Then
            ' Dia = 0 means the whole box, which already covers a single month.
            ds.Merge(EjecutarSQL("SELECT * FROM CAJA_MOVIMIENTOS WHERE  IdCaja=" & idCaja, ds, "CAJA_MOVIMIENTOS"))
        Else
            ' Day(Fecha) compares only the day of the month. For example, Dia 15 matches every
            ' movement dated on the 15th within this box.
            ds.Merge(EjecutarSQL("SELECT * FROM CAJA_MOVIMIENTOS WHERE  IdCaja=" & idCaja & " AND Day(Fecha)= " & Dia, ds, "CAJA_MOVIMIENTOS"))
        End If

        Return ds

    End Function

    ''' <summary>
    ''' Carga el informe de todas las cajas de un mes y año
    ''' </summary>
    ''' <returns>Un DataSet con los datos de las cajas</returns>
    ''' <remarks></remarks>
    Public Function CargarInformeTodasCajas(ByVal mes As Integer, ByVal anio As Integer, ByVal dia As Integer) As DSInformeCaja
        ' Only the IdCaja column of CAJAS is loaded here, covering every dentist's box for that
        ' month and year.
        Dim ds As New DSInformeCaja
        Dim dr As DSInformeCaja.CAJASRow
        Dim drm As DSInformeCaja.CAJA_MOVIMIENTOSRow
        Dim cont As Integer

        'Cargo la caja
        ds.Merge(EjecutarSQL("SELECT IdCaja FROM CAJAS " & _
                             "Where " & _
                             "Mes = " & mes & _
                             " AND " & _
                             "Anio = " & anio, ds, "CAJAS"))

        'Cargo las monedas
        ds.Merge(EjecutarSQL("SELECT * FROM MONEDAS ", ds, "MONEDAS"))

        'Cargo las especialidades
        ds.Merge(EjecutarSQL("SELECT * FROM ESPECIALIDADES ", ds, "ESPECIALIDADES"))

        'Cargo los movimientos de todas las cajas .
        If dia = 0 Then
            ' Movements of all boxes of that month and year, from every dentist, in date order.
            ds.Merge(EjecutarSQL("SELECT M.* FROM CAJA_MOVIMIENTOS M , CAJAS C " & _
                                 "where M.IdCaja in( SELECT IdCaja FROM CAJAS " & _
                                 "Where " & _
                                 "Mes = " & mes & " AND " & _
                                 "Anio = " & anio & ")" & _
                                 " AND C.IdCaja=M.IdCaja " & _
                                 "ORDER BY M.fecha", ds, "CAJA_MOVIMIENTOS"))
        Else
            ' Same as above, limited to one day of the month by Day(Fecha).
            ds.Merge(EjecutarSQL("SELECT M.* FROM CAJA_MOVIMIENTOS M , CAJAS C " & _
                                 "where M.IdCaja in( SELECT IdCaja FROM CAJAS " & _
                                 "Where " & _
                                 "Mes = " & mes & " AND " & _
                                 "Anio = " & anio & ")" & _
                                 " AND C.IdCaja=M.IdCaja AND Day(Fecha)= " & _
                                 dia & " ORDER BY M.fecha", ds, "CAJA_MOVIMIENTOS"))
        End If


        ' Cuando termine, reorganizo los rows para que queden en el orden correspondiente con
        ' referencia d eun odontologo, mes y lote
        cont = 1
        ' Renumbers the loaded boxes 1..n in table order, for example boxes 7, 12 and 20 become 1,
        ' 2 and 3. Only the DataSet changes; nothing is written back here.
        For Each dr In ds.CAJAS.Rows
            dr.IdCaja = cont
            cont = cont + 1
        Next

        'Este loop pone a todos los movimientos de todas las idCaja a 1(por si tenian una idCaja distinta)
        'para que el informe rdlc tome una sola caja
        For Each drm In ds.CAJA_MOVIMIENTOS.Rows
            ' Every movement is set to IdCaja 1 so the report shows a single combined box. After
            ' this, movements no longer point to their original box in this DataSet.
            drm.IdCaja = 1
        Next

        Return ds

    End Function

    ''' <summary>
    ''' Backslashes are doubled and single quotes doubled before the value goes inside quotes in
    ''' SQL. Nothing passes through and concatenates as an empty string.
    ''' </summary>
    Private Shared Function EscaparTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

End Class
