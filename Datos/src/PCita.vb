Imports System.Data.SqlClient
Imports EntidadesDeNegocio
Imports System.Windows.Forms

''' <summary>
''' Maps appointment rows between the typed DSCita or DSAgenda datasets and the CITAS and
''' CITA_PACIENTES tables. Each statement is built as text and run through the inherited
''' EjecutarSQL, EjecutarNonQuery and EjecutarLastInsertedId helpers.
''' </summary>
Public Class PCita
    Inherits Persistente

    ''' <summary>
    ''' Doubles each backslash and each single quote so the value can sit inside a single-quoted SQL
    ''' literal, so a'b\c becomes a''b\\c. Nothing is returned as Nothing.
    ''' </summary>
    Private Shared Function EscaparTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    ''' <summary>
    ''' Deletes by the IdCita of the first CITAS row only, and any other rows are ignored. Returns
    ''' the affected count, which is 0 when no appointment has that id. An empty table fails and is
    ''' rethrown with the message prefix below.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCitas As DSCita = objeto
            Dim drCita As DSCita.CitasRow = dsCitas.Citas.Rows(0)

            Dim Filas As Integer = EjecutarNonQuery("DELETE FROM CITAS WHERE IdCita = " & drCita.IdCita)

            Return Filas


        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Cita. " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Inserts the first CITAS row without its IdCita and returns the id read back by
    ''' EjecutarLastInsertedId, so the caller learns the key of the new appointment.
    ''' </summary>
    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsCitas As DSCita = objeto
            Dim drCita As DSCita.CitasRow = dsCitas.Citas.Rows(0)

            ' Dates are written year-month-day without zero padding, so month 3, day 5 ends in
            ' -3-5. Every date filter in this class uses the same format.
            Dim strFecha As String = drCita.Fecha.Year & "-" & drCita.Fecha.Month & "-" & drCita.Fecha.Day
            Dim strFechaCreacion As String = drCita.FechaCreacion.Year & "-" & drCita.FechaCreacion.Month & "-" & drCita.FechaCreacion.Day

            ' IdOdontologo and Color go in unquoted as numbers, while every text column passes
            ' through EscaparTexto before being quoted.
            Dim strSQL As String = "INSERT CITAS (Fecha,HoraDesde,HoraHasta,IdOdontologo,FechaCreacion,HoraCreacion,Observaciones,Asistencia,Color) VALUES ('" & strFecha & "','" & EscaparTexto(drCita.HoraDesde) & "','" & EscaparTexto(drCita.HoraHasta) & "'," & drCita.IdOdontologo & ",'" & strFechaCreacion & "','" & EscaparTexto(drCita.HoraCreacion) & "','" & EscaparTexto(drCita.Observaciones) & "','" & EscaparTexto(drCita.Asistencia) & "'," & drCita.Color & ")"

            Dim id As Integer = EjecutarLastInsertedId(strSQL)

            Return id
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Cita. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try

            Dim dsCitas As DSCita = objeto
            Dim drCita As DSCita.CitasRow = dsCitas.Citas.Rows(0)

            Dim strFecha As String = drCita.Fecha.Year & "-" & drCita.Fecha.Month & "-" & drCita.Fecha.Day
            Dim strFechaCreacion As String = drCita.FechaCreacion.Year & "-" & drCita.FechaCreacion.Month & "-" & drCita.FechaCreacion.Day

            ' Asistencia is not in the SET list, so editing an appointment keeps its stored
            ' attendance. After the insert, only MarcarAsistencia changes it.
            Dim strSQL As String = "UPDATE CITAS SET Fecha='" & strFecha & "',HoraDesde='" & EscaparTexto(drCita.HoraDesde) & "',HoraHasta='" & EscaparTexto(drCita.HoraHasta) & "',IdOdontologo=" & drCita.IdOdontologo & ",FechaCreacion='" & strFechaCreacion & "',HoraCreacion='" & EscaparTexto(drCita.HoraCreacion) & "',Observaciones='" & EscaparTexto(drCita.Observaciones) & "',Color=" & drCita.Color & " WHERE IdCita = " & drCita.IdCita

            Dim filas As Integer = EjecutarNonQuery(strSQL)

            Return filas
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Cita. " & ex.Message)

        End Try
    End Function

    Public Function MarcarAsistencia(ByVal id_Cita As Integer, ByVal asistencia As String) As Boolean
        ' Returns True when at least one row was updated, and False when no appointment has that
        ' id.
        Return EjecutarNonQuery("UPDATE CITAS SET Asistencia='" & EscaparTexto(asistencia) & "' where IdCita=" & id_Cita) <> 0
    End Function

    Public Function CargarCitaXId(ByVal idCita As Integer) As DSCita
        Dim dsCitas As New DSCita
        ' Both queries fill the same typed dataset: CITAS receives the appointment and
        ' CITA_PACIENTES its patient links.
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITAS where IdCita=" & idCita, dsCitas, "CITAS"))
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITA_PACIENTES where IdCita=" & idCita, dsCitas, "CITA_PACIENTES"))
        Return dsCitas
    End Function

    Public Function CargarCitasXOdontologoXFecha(ByVal idOdontologo As Integer, ByVal fecha As Date) As DSCita
        Dim dsCitas As New DSCita
        Dim strFecha As String = fecha.Year & "-" & fecha.Month & "-" & fecha.Day
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITAS where IdOdontologo=" & idOdontologo & " AND Fecha='" & strFecha & "'", dsCitas, "CITAS"))
        Return dsCitas
    End Function

    Public Function CargarCitasXOdontologo(ByVal idOdontologo As Integer) As DSCita
        Dim dsCitas As New DSCita
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITAS where IdOdontologo=" & idOdontologo, dsCitas, "CITAS"))
        Return dsCitas
    End Function

    Public Function CargarCitas() As DSCita
        Dim dsCitas As New DSCita
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITAS ORDER BY Fecha", dsCitas, "CITAS"))
        Return dsCitas
    End Function

    Public Function CargarCitasXPaciente(ByVal idPaciente As Integer) As DSCita
        Dim dsCitas As New DSCita
        ' Joins through CITA_PACIENTES so only appointments linked to this patient come back,
        ' latest date and start time first.
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITAS C, CITA_PACIENTES CP where  C.IdCita = CP.IdCita AND CP.IdPaciente=" & idPaciente & " ORDER BY Fecha DESC,HoraDesde DESC", dsCitas, "CITAS"))
        Return dsCitas
    End Function

    ''' <summary>
    ''' Builds agenda rows for one IdOdontologo as a UNION of two kinds of appointment. Those with
    ''' no patient link get Tipo 0 and an empty Texto, and those with a patient get Tipo 1 and the
    ''' name and surname as Texto. Each row then gets its display text, full start and end
    ''' timestamps and an attendance code.
    ''' </summary>
    Public Function CargarCitasParaAgenda(ByVal idOdontologo As Integer, ByVal todaLaAgenda As Boolean) As DataSet
        Dim dsAgendaCitas As New DSAgenda

        Dim strSelect As String

        Dim strFechaDesde As String
        ' When todaLaAgenda is set, the range starts at a fixed early date. Otherwise it starts
        ' one month before now, and Fecha>= keeps every later date.
        If todaLaAgenda Then
            strFechaDesde = "2010" & "-" & "1" & "-" & "1"
        Else
            strFechaDesde = Now.AddMonths(-1).Year & "-" & Now.AddMonths(-1).Month & "-" & Now.AddMonths(-1).Day
        End If

        strSelect = "SELECT '' as Texto, Fecha as FechaDesdeBase,Fecha as FechaHastaBase,HoraDesde,HoraHasta,IdCita,Observaciones,'0' as Tipo,Asistencia,Color FROM CITAS WHERE Fecha>='" & strFechaDesde & "' AND IdOdontologo=" & idOdontologo & " AND IdCita not in(Select IdCita from CITA_PACIENTES) UNION SELECT CONCAT(P.Nombre,' ',P.Apellido) as Texto,C.Fecha as FechaDesdeBase,C.Fecha as FechaHastaBase,C.HoraDesde,C.HoraHasta,C.IdCita,C.Observaciones,'1' as Tipo,C.Asistencia,C.Color FROM CITAS C, CITA_PACIENTES CP, PACIENTES P WHERE C.Fecha>='" & strFechaDesde & "' AND CP.IdPaciente=P.IdPaciente AND C.IdCita=CP.IdCita AND C.IdOdontologo=" & idOdontologo

        dsAgendaCitas.Merge(EjecutarSQL(strSelect, dsAgendaCitas, "AGENDA"))

        Dim drAgenda As DSAgenda.AgendaRow
        For Each drAgenda In dsAgendaCitas.Agenda.Rows
            ' Rows without a patient show only their observations, while patient rows append them.
            ' Nombre Apellido with Observaciones control becomes Nombre Apellido - Obs: control,
            ' and an empty observation adds nothing.
            If drAgenda.Texto = "" Then
                drAgenda.Texto = drAgenda.Observaciones
            Else
                If drAgenda.Observaciones <> "" Then
                    drAgenda.Texto += " - Obs: " & drAgenda.Observaciones
                End If
            End If

            ' Joins the date with HoraDesde plus :00 for seconds, so HoraDesde 9:30 on month 3,
            ' day 5 gives Y-3-5 9:30:00. HoraHasta is treated the same way.
            drAgenda.FechaDesde = drAgenda.FechaDesdeBase.Year & "-" & drAgenda.FechaDesdeBase.Month & "-" & drAgenda.FechaDesdeBase.Day & " " & drAgenda.HoraDesde & ":00"
            drAgenda.FechaHasta = drAgenda.FechaHastaBase.Year & "-" & drAgenda.FechaHastaBase.Month & "-" & drAgenda.FechaHastaBase.Day & " " & drAgenda.HoraHasta & ":00"

            ' Codificamos la Asistencia para llenar el texto del menú desplegable
            ' 0 = Asistió
            ' 1 = Faltó
            ' 2 = Faltó sin aviso
            ' 3 = No definido

            If drAgenda.Tipo = 0 Then
                drAgenda.Asistencia = 3
            Else
                ' Patient rows map the attendance text to codes 0 to 2, and any other value, such
                ' as an empty string, stays as stored. Rows without a patient always get 3.
                Select Case drAgenda.Asistencia
                    Case "Asistió"
                        drAgenda.Asistencia = 0
                    Case "Faltó"
                        drAgenda.Asistencia = 1
                    Case "Faltó sin aviso"
                        drAgenda.Asistencia = 2
                End Select

            End If


        Next

        Return dsAgendaCitas
    End Function

    Public Function CargarCitasXOdontologoXFechaParaExportar(ByVal idOdontologo As Integer, ByVal fechaDesde As Date, ByVal fechaHasta As Date) As DSCita
        Dim dsCitas As New DSCita
        Dim strFechaDesde As String = fechaDesde.Year & "-" & fechaDesde.Month & "-" & fechaDesde.Day
        Dim strFechaHasta As String = fechaHasta.Year & "-" & fechaHasta.Month & "-" & fechaHasta.Day
        ' BETWEEN includes both end dates, and the IN subquery keeps only appointments that have a
        ' patient link, ordered by date and then start time.
        dsCitas.Merge(EjecutarSQL("SELECT * FROM CITAS where IdOdontologo=" & idOdontologo & " AND Fecha BETWEEN '" & strFechaDesde & "' AND '" & strFechaHasta & "' AND IdCita in(Select IdCita from CITA_PACIENTES) ORDER BY Fecha,HoraDesde", dsCitas, "CITAS"))
        Return dsCitas
    End Function


End Class
