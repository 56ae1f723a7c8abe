Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient

''' <summary>
''' Stores and queries appointment reminders in the RECORDATORIOS table on top of the Persistente
''' base. The write methods take a DSRecordatorio and use only its first RECORDATORIOS row. They
''' build SQL text with string fields passed through MySqlHelper.EscapeString, and they rethrow any
''' failure as a new exception whose message puts a Spanish apology before the original one. The
''' read methods filter by a calendar day rendered as year-month-day text and merge the query result
''' into a new typed dataset.
''' </summary>
Public Class PRecordatorio : Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Deletes by the IdRecordatorio of the first row only. An empty table makes Rows(0) throw,
    ''' which surfaces as the wrapped exception.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsRecordatorio As DSRecordatorio = objeto
            Dim Recordatoriorow As DSRecordatorio.RECORDATORIOSRow
            Recordatoriorow = dsRecordatorio.RECORDATORIOS.Rows(0)

            Return EjecutarNonQuery("DELETE FROM RECORDATORIOS WHERE IdRecordatorio = " & Recordatoriorow.IdRecordatorio)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Recordatorio. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsRecordatorio As DSRecordatorio = objeto
            Dim Recordatoriorow As DSRecordatorio.RECORDATORIOSRow
            Recordatoriorow = dsRecordatorio.RECORDATORIOS.Rows(0)

            Dim fecha As Date = Recordatoriorow.Fecha
            ' Builds the date without zero padding and drops the time part, so month 3, day 5 ends
            ' in "-3-5"; MySQL's relaxed date syntax still reads that as a valid date.
            Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            ' Enviado and IdCita are concatenated without quotes, so their text form must already
            ' be a literal MySQL accepts; only Mensaje, Hora and MensajeError are escaped and
            ' quoted.
            Dim sql As String = "INSERT RECORDATORIOS (Mensaje,Fecha,Hora,Enviado,IdCita, MensajeError)VALUES ('" & _
            MySqlHelper.EscapeString(Recordatoriorow.Mensaje) & "','" & _
            fechaCadena & "','" & _
            MySqlHelper.EscapeString(Recordatoriorow.Hora) & "'," & _
            Recordatoriorow.Enviado & "," & _
            Recordatoriorow.IdCita & ",'" & _
            MySqlHelper.EscapeString(Recordatoriorow.MensajeError) & "')"

            ' Returns the id of the inserted row as given by EjecutarLastInsertedId, not a count
            ' of affected rows.
            Return EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Recordatorio. " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Rewrites every column of the reminder identified by the first row's IdRecordatorio,
    ''' including IdCita, using the same date formatting as Guardar.
    ''' </summary>
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsRecordatorio As DSRecordatorio = objeto
            Dim Recordatoriorow As DSRecordatorio.RECORDATORIOSRow
            Recordatoriorow = dsRecordatorio.RECORDATORIOS.Rows(0)

            'DEBe COINCIDIR CON EL NOMBRE DEL WHERE 
            Dim fecha As Date = Recordatoriorow.Fecha
            Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
            Dim sql As String = "UPDATE RECORDATORIOS SET Mensaje='" & MySqlHelper.EscapeString(Recordatoriorow.Mensaje) & "'," & _
            "Fecha='" & fechaCadena & "'," & _
            "Hora='" & MySqlHelper.EscapeString(Recordatoriorow.Hora) & "', " & _
            "Enviado=" & Recordatoriorow.Enviado & "," & _
            "IdCita=" & Recordatoriorow.IdCita & ", " & _
            "MensajeError='" & MySqlHelper.EscapeString(Recordatoriorow.MensajeError) & "' " & _
            "WHERE IdRecordatorio = " & Recordatoriorow.IdRecordatorio

            Return EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Recordatorio. " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Returns that day's reminders still marked as not sent; the time of day in fecha is ignored
    ''' because only year, month and day reach the query.
    ''' </summary>
    Public Function CargarRecordatoriosSMSXFecha(ByVal fecha As Date) As DSRecordatorio
        Dim Dataset As New DSRecordatorio

        Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
        Dataset.Merge(EjecutarSQL("SELECT * FROM RECORDATORIOS WHERE Fecha='" & fechaCadena & "' AND Enviado = False", Dataset, "RECORDATORIOS"))

        Return Dataset

    End Function
    ''' <summary>
    ''' Narrows the unsent set to rows with a non-empty MensajeError. Rows whose MensajeError is
    ''' NULL also fail the &lt;&gt; test in SQL and are left out.
    ''' </summary>
    Public Function CargarRecordatoriosErrorSMSXFecha(ByVal fecha As Date) As DSRecordatorio
        Dim Dataset As New DSRecordatorio
        Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
        Dataset.Merge(EjecutarSQL("SELECT * FROM RECORDATORIOS WHERE Fecha='" & fechaCadena & "' AND Enviado = False AND MensajeError <> '' ", Dataset, "RECORDATORIOS"))

        Return Dataset

    End Function
    ''' <summary>
    ''' Joins each reminder to its appointment, the appointment's ODONTOLOGOS row and its patients
    ''' through CITA_PACIENTES, so an appointment with two patients yields two rows for one
    ''' reminder. Only the reminder's own Fecha is filtered, sent and unsent alike, and the aliases
    ''' give result columns names such as NombrePaciente and FechaCita.
    ''' </summary>
    Public Function CargarInformeMensajeDeTexto(ByVal fecha As Date) As DSInformeMensajeDeTexto
        Dim Dataset As New DSInformeMensajeDeTexto
        Dim fechaCadena As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
        Dataset.Merge(EjecutarSQL("SELECT R.IdRecordatorio,P.Nombre as 'NombrePaciente',P.Apellido as 'ApellidoPaciente',P.Celular,R.Enviado as 'envio',R.MensajeError,O.Nombre as 'NombreOdontologo',O.Apellido as 'ApellidoOdontologo',C.HoraDesde as 'HoraCita',C.Fecha as 'FechaCita' FROM CITAS C, CITA_PACIENTES CP, PACIENTES P, RECORDATORIOS R, ODONTOLOGOS O where O.IdOdontologo=C.IdOdontologo AND R.IdCita=C.IdCita AND P.IdPaciente=CP.IdPaciente AND C.IdCita = CP.IdCita AND R.Fecha='" & fechaCadena & "' ORDER BY R.IdRecordatorio", Dataset, "RECORDATORIOS"))

        Return Dataset

    End Function
End Class
