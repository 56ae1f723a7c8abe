' Stores the schedule rows of each odontologo in the HORARIOS table through the typed DSHorario
' dataset, whose table is named Horarios. Guardar, Modificar and Eliminar act only on row 0 of
' that table. CargarHorariosXOdontologo reads back all rows for one odontologo in a fixed order.
' Errors are rethrown with a Spanish message prefix followed by the original text.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data.MySqlClient

Public Class PHorario
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Try
            Dim dsHor As DSHorario = objeto
            Dim Horario As DSHorario.HorariosRow = dsHor.Horarios.Rows(0)

            Filas = EjecutarNonQuery("DELETE FROM HORARIOS WHERE IdHorario = " & Horario.IdHorario)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar el Horario. " & ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsHo As DSHorario = objeto
            Dim Ho As DSHorario.HorariosRow = dsHo.Horarios.Rows(0)


            ' Dia, HoraDesde, HoraHasta and IdOdontologo are written as escaped, quoted strings,
            ' while Orden is concatenated bare, as a number literal.
            SQL = "INSERT INTO HORARIOS (Dia,HoraDesde,HoraHasta, Orden,IdOdontologo) VALUES ('" _
                              & MySqlHelper.EscapeString(Ho.Dia) & "','" _
                              & MySqlHelper.EscapeString(Ho.HoraDesde) & "','" _
                              & MySqlHelper.EscapeString(Ho.HoraHasta) & "'," _
                              & Ho.Orden & ",'" _
                              & MySqlHelper.EscapeString(Ho.IdOdontologo) & "')"

            Filas = EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Horario. " + ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsHo As DSHorario = objeto
            Dim Ho As DSHorario.HorariosRow = dsHo.Horarios.Rows(0)

            ' Every column except IdHorario is overwritten from the row, so the row must carry all
            ' current values, not just the changed ones.
            SQL = "UPDATE HORARIOS SET Dia='" + MySqlHelper.EscapeString(Ho.Dia) + _
            "',HoraDesde='" + MySqlHelper.EscapeString(Ho.HoraDesde) + _
            "',HoraHasta='" + MySqlHelper.EscapeString(Ho.HoraHasta) + _
            "',Orden=" & Ho.Orden & _
            ",IdOdontologo='" + MySqlHelper.EscapeString(Ho.IdOdontologo) + _
             "' WHERE IdHorario = " & Ho.IdHorario

            Filas = EjecutarNonQuery(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Horario. " + ex.Message)
        End Try
        Return Filas

    End Function

    Public Function CargarHorariosXOdontologo(ByVal idOdontologo As Integer) As DSHorario
        Dim unDSHorario As New DSHorario
        ' Sorting by Orden first and HoraDesde second keeps slots with the same Orden in start
        ' order. For example, Orden 1 at 14:00 and Orden 1 at 09:00 come back with 09:00 first,
        ' provided HoraDesde compares in time order.
        unDSHorario.Merge(EjecutarSQL("SELECT * FROM HORARIOS where Idodontologo=" & idOdontologo & " ORDER BY Orden,HoraDesde", unDSHorario, "HORARIOS"))
        Return unDSHorario
    End Function


End Class
