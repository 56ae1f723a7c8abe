Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient

''' <summary>
''' Persists work records in the TRABAJOS table on top of Persistente. The write methods read the
''' first TRABAJOS row of a DSTrabajo. They assemble SQL text from escaped strings, unpadded
''' year-month-day dates and a dot-decimal cost, and they wrap any failure in a Spanish message. The
''' read methods return new DSTrabajo datasets filled by EjecutarSQL, covering all rows, one
''' patient's rows, or the work linked to a cash movement.
''' </summary>
Public Class PTrabajo : Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Deletes only the row whose IdTrabajo matches the first row; any other rows in the dataset
    ''' are ignored.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsTrabajo As DSTrabajo = objeto
            Dim Trabajorow As DSTrabajo.TRABAJOSRow
            Trabajorow = dsTrabajo.TRABAJOS.Rows(0)

            Return EjecutarNonQuery("DELETE FROM TRABAJOS WHERE IdTrabajo = " & Trabajorow.IdTrabajo)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Trabajo. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsTrabajo As DSTrabajo = objeto
            Dim Trabajorow As DSTrabajo.TRABAJOSRow
            Trabajorow = dsTrabajo.TRABAJOS.Rows(0)

            Dim fecha As Date = Trabajorow.Fecha
            Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            ' The fecha variable is reused for the promised delivery date, so fechaCadena has to
            ' be built before this reassignment.
            fecha = Trabajorow.EntregaPrometida
            Dim fechaCadena2 As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            ' CStr follows the current culture, so under a comma-decimal culture a cost of 12.5
            ' becomes "12,5". Replace turns it back into "12.5", which the unquoted SQL number
            ' needs.
            Dim costoCadena As String = CStr(Trabajorow.Costo).Replace(",", ".")
            Dim sql As String = "INSERT TRABAJOS (IdLaboratorio,IdPaciente,Descripcion,Costo,IdMoneda,Fecha,EntregaPrometida,Estado,Pago, IdOdontologo) VALUES (" & _
            Trabajorow.IdLaboratorio & "," & _
            Trabajorow.IdPaciente & ",'" & _
            MySqlHelper.EscapeString(Trabajorow.Descripcion) & "'," & _
            costoCadena & "," & _
            Trabajorow.IdMoneda & ",'" & _
            fechaCadena & "','" & _
            fechaCadena2 & "','" & _
            MySqlHelper.EscapeString(Trabajorow.Estado) & "'," & _
            Trabajorow.Pago & "," & _
            Trabajorow.IdOdontologo & ")"

            ' Returns the id of the inserted row from EjecutarLastInsertedId rather than a row
            ' count.
            Return EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Trabajo. " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Overwrites all ten data columns, including IdPaciente and IdOdontologo, for the row matching
    ''' IdTrabajo. Date and cost text are built exactly as in Guardar, so both statements store the
    ''' same formats.
    ''' </summary>
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsTrabajo As DSTrabajo = objeto
            Dim Trabajorow As DSTrabajo.TRABAJOSRow
            Trabajorow = dsTrabajo.TRABAJOS.Rows(0)

            'DEBe COINCIDIR CON EL NOMBRE DEL WHERE 
            Dim fecha As Date = Trabajorow.Fecha
            Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            fecha = Trabajorow.EntregaPrometida
            Dim fechaCadena2 As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            Dim costoCadena As String = CStr(Trabajorow.Costo).Replace(",", ".")

            Dim sql As String = "UPDATE TRABAJOS SET IdLaboratorio=" & Trabajorow.IdLaboratorio & "," & _
            "IdPaciente=" & Trabajorow.IdPaciente & "," & _
            "Descripcion='" & MySqlHelper.EscapeString(Trabajorow.Descripcion) & "'," & _
            "Costo=" & costoCadena & "," & _
            "IdMoneda=" & Trabajorow.IdMoneda & "," & _
            "Fecha='" & fechaCadena & "'," & _
            "EntregaPrometida='" & fechaCadena2 & "', " & _
            "Estado='" & MySqlHelper.EscapeString(Trabajorow.Estado) & "', " & _
            "Pago=" & Trabajorow.Pago & ", " & _
            "IdOdontologo=" & Trabajorow.IdOdontologo & " " & _
            "WHERE IdTrabajo = " & Trabajorow.IdTrabajo

            Return EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Trabajo. " & ex.Message)
        End Try

    End Function

    Public Function CargarTrabajos() As DSTrabajo
        Dim Dataset As New DSTrabajo
        Dataset.Merge(EjecutarSQL("SELECT * FROM TRABAJOS ORDER BY IdTrabajo", Dataset, "TrabajoS"))
        Return Dataset
    End Function
    Public Function BuscarTrabajoXCajaMovimiento(ByVal idCajaMovimiento As Integer) As DSTrabajo
        Dim Dataset As New DSTrabajo
        ' Joins TRABAJOS with MOVIMIENTO_CAJA_TRABAJO to find the work tied to one cash movement.
        ' SELECT * also returns the link table's columns alongside the TRABAJOS fields.
        Dataset.Merge(EjecutarSQL("SELECT * FROM TRABAJOS CM, MOVIMIENTO_CAJA_TRABAJO MCT where MCT.IdTrabajo=CM.IdTrabajo AND IdCajaMovimiento=" & idCajaMovimiento, Dataset, "TRABAJOS"))
        Return Dataset
    End Function
    Public Function CargarTrabajoXPaciente(ByVal idPaciente As Integer) As DSTrabajo
        Dim Dataset As New DSTrabajo
        ' Returns every work record of the patient without ordering, unlike CargarTrabajos, which
        ' sorts by IdTrabajo.
        Dataset.Merge(EjecutarSQL("SELECT * FROM TRABAJOS WHERE IdPaciente=" & idPaciente, Dataset, "TRABAJOS"))
        Return Dataset
    End Function
End Class
