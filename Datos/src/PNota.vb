' Persists notes that belong to users. Guardar, Modificar and Eliminar read the first row of a
' DSNota's NOTAS table and build INSERT, UPDATE or DELETE text, with Escapar applied to Texto.
' They run it through the shared Persistente executors and rethrow failures with a Spanish prefix.
' CargarNotas and CargarNotaXIdUsuario fill a new DSNota by merging in what
' Persistente.EjecutarSQL returns for NOTAS.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports EntidadesDeNegocio

Public Class PNota
    Inherits Persistente

    ''' <summary>
    ''' Does nothing, because reads use the Cargar functions that return a DSNota.
    ''' </summary>
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Removes only the note whose IdNota is on the first row, and any further rows are ignored. An
    ''' empty NOTAS table makes Rows(0) throw, which ends in the wrapped exception.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSNota As DSNota = objeto
            Dim objNotasRow As DSNota.NOTASRow
            objNotasRow = objDSNota.NOTAS.Rows(0)
            Return Persistente.EjecutarNonQuery("DELETE FROM NOTAS WHERE IdNota = " & objNotasRow.IdNota)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Nota. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSNota As DSNota = objeto
            Dim objNotasRow As DSNota.NOTASRow
            objNotasRow = objDSNota.NOTAS.Rows(0)
            ' CoordenadaX, CoordenadaY and IdUsuario go in unquoted, as their string conversion
            ' writes them. IdNota is not supplied, so the database assigns it.
            Dim sql As String = "INSERT NOTAS (CoordenadaX,CoordenadaY,Texto, IdUsuario ) VALUES (" & objNotasRow.CoordenadaX & "," & objNotasRow.CoordenadaY & ",'" & Escapar(objNotasRow.Texto) & "'," & objNotasRow.IdUsuario & ")"
            Return Persistente.EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Nota. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSNota As DSNota = objeto
            Dim objNotasRow As DSNota.NOTASRow
            objNotasRow = objDSNota.NOTAS.Rows(0)
            ' IdUsuario is rewritten as well, so an update can hand a note to another user.
            Dim sql As String = "UPDATE NOTAS SET CoordenadaX=" & objNotasRow.CoordenadaX & ",CoordenadaY=" & objNotasRow.CoordenadaY & ",Texto='" & Escapar(objNotasRow.Texto) & "', IdUsuario=" & objNotasRow.IdUsuario & " WHERE IdNota = " & objNotasRow.IdNota
            Return Persistente.EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Nota. " & ex.Message)
        End Try
    End Function

    Public Function CargarNotas() As DSNota
        Dim dsNota As New DSNota
        ' Sorting by IdUsuario keeps each user's notes next to each other.
        dsNota.Merge(Persistente.EjecutarSQL("SELECT * FROM NOTAS ORDER BY IdUsuario", dsNota, "NOTAS"))
        Return dsNota
    End Function
    Public Function CargarNotaXIdUsuario(ByVal IdUsuario As Integer) As DSNota
        Dim dsNota As New DSNota
        dsNota.Merge(Persistente.EjecutarSQL("SELECT * FROM NOTAS  WHERE IdUsuario = " & IdUsuario, dsNota, "NOTAS"))
        Return dsNota
    End Function

    ''' <summary>
    ''' Doubles backslashes and single quotes before the value is quoted, so it's becomes it''s.
    ''' Nothing passes through unchanged.
    ''' </summary>
    Private Shared Function Escapar(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function
End Class
