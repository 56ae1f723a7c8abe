' Maps the ESPECIALIDADES table to the typed DSEspecialidad dataset by building SQL text and
' handing it to the inherited EjecutarNonQuery, EjecutarLastInsertedId and EjecutarSQL helpers.
' Each write method reads only the first row of the dataset's ESPECIALIDADES table, so callers
' must put the target row at index 0. Any failure is rethrown as a plain Exception whose message
' starts with a Spanish prefix and ends with the original message.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data.MySqlClient

Public Class PEspecialidad
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Try
            ' The DataSet parameter is converted implicitly to DSEspecialidad. A different DataSet
            ' type throws here, and an empty table throws on Rows(0); both end in the rethrow
            ' below.
            Dim dsEsp As DSEspecialidad = objeto
            Dim Especialidad As DSEspecialidad.ESPECIALIDADESRow = dsEsp.ESPECIALIDADES.Rows(0)

            Filas = EjecutarNonQuery("DELETE FROM ESPECIALIDADES WHERE IdEspecialidad = " & Especialidad.IdEspecialidad)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Especialidad. " & ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsEp As DSEspecialidad = objeto
            Dim Ep As DSEspecialidad.ESPECIALIDADESRow = dsEp.ESPECIALIDADES.Rows(0)


            ' Nombre goes through MySqlHelper.EscapeString so quotes inside it stay inside the
            ' literal. Filas then holds the value EjecutarLastInsertedId returns rather than a row
            ' count.
            SQL = "INSERT ESPECIALIDADES (Nombre) VALUES ('" + MySqlHelper.EscapeString(Ep.Nombre) + "')"
            Filas = EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Especialidad. " + ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsEp As DSEspecialidad = objeto
            Dim Ep As DSEspecialidad.ESPECIALIDADESRow = dsEp.ESPECIALIDADES.Rows(0)

            SQL = "UPDATE ESPECIALIDADES SET Nombre='" + MySqlHelper.EscapeString(Ep.Nombre) + "' WHERE IdEspecialidad = " & Ep.IdEspecialidad

            Filas = EjecutarNonQuery(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Especialidad. " + ex.Message)
        End Try
        Return Filas

    End Function

    Public Function CargarEspecialidades() As DSEspecialidad
        Dim unDSEspecialidad As New DSEspecialidad
        unDSEspecialidad.Merge(EjecutarSQL("SELECT * FROM ESPECIALIDADES", unDSEspecialidad, "ESPECIALIDADES"))
        Return unDSEspecialidad
    End Function


End Class
