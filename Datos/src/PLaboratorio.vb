' Handles the LABORATORIOS table through the typed DSLaboratorio dataset, with one-row insert,
' update and delete, plus three queries that each fill a fresh dataset. Writes take only row 0 of
' the LABORATORIOS table and escape every text column before concatenating it into SQL, while ids
' are appended as bare numbers. Any failure in a write is rethrown as an Exception carrying a
' Spanish message followed by the original one.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data.MySqlClient

Public Class PLaboratorio
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Try
            Dim dsLab As DSLaboratorio = objeto
            Dim Laboratorio As DSLaboratorio.LABORATORIOSRow = dsLab.LABORATORIOS.Rows(0)

            Filas = EjecutarNonQuery("DELETE FROM LABORATORIOS WHERE IdLaboratorio = " & Laboratorio.IdLaboratorio)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Laboratorio. " & ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsL As DSLaboratorio = objeto
            Dim L As DSLaboratorio.LABORATORIOSRow = dsL.LABORATORIOS.Rows(0)


            ' All six text columns are escaped and quoted. IdLaboratorio is not in the column
            ' list, and the value from EjecutarLastInsertedId is what Filas returns.
            SQL = "INSERT LABORATORIOS (Nombre,Telefono,Contacto,Direccion,Mail,Observaciones) VALUES ('" _
                              & MySqlHelper.EscapeString(L.Nombre) & "','" _
                              & MySqlHelper.EscapeString(L.Telefono) & "','" _
                              & MySqlHelper.EscapeString(L.Contacto) & "','" _
                              & MySqlHelper.EscapeString(L.Direccion) & "','" _
                              & MySqlHelper.EscapeString(L.Mail) & "','" _
                              & MySqlHelper.EscapeString(L.Observaciones) & "')"

            Filas = EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Laboratorio. " + ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsL As DSLaboratorio = objeto
            Dim L As DSLaboratorio.LABORATORIOSRow = dsL.LABORATORIOS.Rows(0)

            ' The update rewrites all six columns from row 0, keyed by IdLaboratorio, so blank
            ' fields in the row overwrite the stored values.
            SQL = "UPDATE LABORATORIOS SET Nombre='" + MySqlHelper.EscapeString(L.Nombre) + _
            "',Telefono='" + MySqlHelper.EscapeString(L.Telefono) + _
            "',Contacto='" + MySqlHelper.EscapeString(L.Contacto) + _
            "',Direccion='" + MySqlHelper.EscapeString(L.Direccion) + _
            "',Mail='" + MySqlHelper.EscapeString(L.Mail) + _
            "',Observaciones='" + MySqlHelper.EscapeString(L.Observaciones) + _
            "' WHERE IdLaboratorio = " & L.IdLaboratorio

            Filas = EjecutarNonQuery(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Laboratorio. " + ex.Message)
        End Try
        Return Filas

    End Function

    Public Function CargarLaboratorios() As DSLaboratorio
        Dim unDSLaboratorio As New DSLaboratorio
        ' Ordering by Nombre returns the laboratories sorted by name.
        unDSLaboratorio.Merge(EjecutarSQL("SELECT * FROM LABORATORIOS ORDER BY Nombre", unDSLaboratorio, "LABORATORIOS"))
        Return unDSLaboratorio
    End Function

    Public Function BuscarLaboratorioEnTrabajo(ByVal id As Integer) As DSLaboratorio
        Dim unDSLaboratorio As New DSLaboratorio
        ' The join yields one copy of the laboratory for each TRABAJOS row that references id, so
        ' an empty result means no trabajo references that laboratory.
        unDSLaboratorio.Merge(EjecutarSQL("SELECT L.* FROM LABORATORIOS L, TRABAJOS T WHERE T.IdLaboratorio= L.IdLaboratorio AND T.IdLaboratorio=" & id, unDSLaboratorio, "LABORATORIOS"))
        Return unDSLaboratorio
    End Function


    Public Function CargarLaboratorioXid(ByVal id As Integer) As DSLaboratorio
        Dim unDSLaboratorio As New DSLaboratorio
        ' Filters by IdLaboratorio; an id with no match leaves the returned dataset's table empty
        ' rather than raising an error.
        unDSLaboratorio.Merge(EjecutarSQL("SELECT * FROM LABORATORIOS WHERE IdLaboratorio=" & id, unDSLaboratorio, "LABORATORIOS"))
        Return unDSLaboratorio
    End Function

End Class
