' Saves, deletes and loads the links between appointments and patients held in the CITA_PACIENTES
' table of a typed DSCita. Each write method builds SQL text and passes it to the inherited
' Persistente helpers. CargarCitasPacientesPorListaDeCitas reads the links for a set of
' appointment ids back into a new DSCita.
Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient

Public Class PCitaPaciente
    Inherits Persistente

#Region "Métodos de instancia"
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim cita_pac As DSCita = CType(objeto, DSCita)
            ' Only the first CITA_PACIENTES row is used. If the table is empty, Rows(0) throws,
            ' and the catch below rethrows that error with the Spanish message in front.
            Dim citaPacienteRow As DSCita.CITA_PACIENTESRow = CType(cita_pac.CITA_PACIENTES.Rows(0), DSCita.CITA_PACIENTESRow)
            Return Persistente.EjecutarNonQuery("DELETE FROM CITA_PACIENTES WHERE IdCita = " & citaPacienteRow.IdCita)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la cita. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim cita_pac As DSCita = CType(objeto, DSCita)
            Dim citaPacienteRow As DSCita.CITA_PACIENTESRow = CType(cita_pac.CITA_PACIENTES.Rows(0), DSCita.CITA_PACIENTESRow)

            ' IdCita is appended as a bare number, while IdPaciente is escaped and wrapped in
            ' single quotes as a text literal.
            Dim strSQL As String = "INSERT CITA_PACIENTES (IdCita,IdPaciente) VALUES (" &
                                                citaPacienteRow.IdCita & ",'" &
                                              MySqlHelper.EscapeString(citaPacienteRow.IdPaciente) & "')"

            Return Persistente.EjecutarLastInsertedId(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim cita_pac As DSCita = CType(objeto, DSCita)
            Dim citaPacienteRow As DSCita.CITA_PACIENTESRow = CType(cita_pac.CITA_PACIENTES.Rows(0), DSCita.CITA_PACIENTESRow)
            ' IdCita is the key here, so only IdPaciente can be changed. Moving a link to another
            ' appointment needs Eliminar and then Guardar.
            Dim strSQL As String = "UPDATE CITA_PACIENTES SET " &
                                 "IdPaciente='" & MySqlHelper.EscapeString(citaPacienteRow.IdPaciente) & "' WHERE IdCita = " & citaPacienteRow.IdCita
            Return Persistente.EjecutarNonQuery(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar. " & ex.Message)
        End Try
    End Function
#End Region

#Region "Métodos Públicos"
    Public Function CargarCitasPacientesPorListaDeCitas(ByVal ListaIdCitas As ArrayList) As DSCita
        Try
            Dim dataset As New DSCita
            ' An empty list returns an empty DSCita and sends no query.
            If ListaIdCitas.Count > 0 Then
                Dim sqlCitaPaciente As String = "SELECT * FROM CITA_PACIENTES WHERE IdCita IN ( "
                ' i is the 1-based position of the current id, so the last id closes the
                ' parenthesis instead of adding a comma. For example, ids 4, 7 and 9 produce "IN (
                ' 4,7,9)".
                Dim i As Integer = 1
                ' Each element is cast to Integer. An element that cannot be cast throws, and the
                ' catch wraps that error.
                For Each IdCita As Integer In ListaIdCitas
                    If i = ListaIdCitas.Count Then
                        sqlCitaPaciente = sqlCitaPaciente & IdCita & ")"
                    Else
                        sqlCitaPaciente = sqlCitaPaciente & IdCita & ","
                    End If
                    i = i + 1
                Next
                dataset.Merge(Persistente.EjecutarSQL(sqlCitaPaciente, dataset, "CITA_PACIENTES"))
            End If
            Return dataset
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido cargar. " & ex.Message)
        End Try
    End Function

#End Region

End Class
