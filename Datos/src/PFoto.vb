' Reads and writes the FOTOS table through the typed DSFoto dataset, with rows tied to a patient
' by IdPaciente. The single-row methods use only row 0 of the FOTOS table, while GuardarMultiple
' turns every row into one multi-row INSERT sent in a single call. All text values, including the
' image data in Base64, are escaped and quoted before being concatenated into the SQL. Every
' failure is rethrown as an Exception whose message starts with a Spanish apology followed by the
' original text.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data.MySqlClient

Public Class PFoto
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Try
            Dim dsFot As DSFoto = objeto
            Dim Foto As DSFoto.FOTOSRow = dsFot.FOTOS.Rows(0)

            ' IdFoto is quoted and escaped like a string, unlike the unquoted numeric keys used in
            ' the other persistence classes.
            Filas = EjecutarNonQuery("DELETE FROM FOTOS WHERE IdFoto = '" & MySqlHelper.EscapeString(Foto.IdFoto) & "'")
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Foto. " & ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsF As DSFoto = objeto
            Dim F As DSFoto.FOTOSRow = dsF.FOTOS.Rows(0)
            SQL = "INSERT FOTOS (Nombre,Descripcion,Base64, IdPaciente ) VALUES ('" _
                               & MySqlHelper.EscapeString(F.Nombre) & "','" _
                               & MySqlHelper.EscapeString(F.Descripcion) & "','" _
                               & MySqlHelper.EscapeString(F.Base64) & "','" _
                               & MySqlHelper.EscapeString(F.IdPaciente) & "')"

            Filas = EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar la Foto. " + ex.Message)
        End Try
        Return Filas
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsF As DSFoto = objeto
            Dim F As DSFoto.FOTOSRow = dsF.FOTOS.Rows(0)

            ' Only Descripcion is updated; Nombre, Base64 and IdPaciente keep their stored values
            ' whatever the row holds.
            SQL = "UPDATE FOTOS SET Descripcion='" + MySqlHelper.EscapeString(F.Descripcion) + _
            "' WHERE IdFoto = '" & MySqlHelper.EscapeString(F.IdFoto) & "'"

            Filas = EjecutarNonQuery(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar la Foto. " + ex.Message)
        End Try
        Return Filas

    End Function

    Public Function GuardarMultiple(ByVal objeto As System.Data.DataSet) As Integer
        Dim Filas As Integer
        Dim SQL As String

        Try
            Dim dsF As DSFoto = objeto

            SQL = "INSERT FOTOS (Nombre,Descripcion,Base64, IdPaciente ) VALUES  "
            ' Contador counts the rows already written so that a comma follows every tuple but the
            ' last. With three rows, commas are added after rows 1 and 2 (1 < 3, 2 < 3) and not
            ' after row 3 (3 < 3 is false). With no rows, the statement ends at VALUES and is sent
            ' with no tuples.
            Dim Contador As Integer = 0
            For Each F As DSFoto.FOTOSRow In dsF.FOTOS.Rows

                SQL += "('" _
                           & MySqlHelper.EscapeString(F.Nombre) & "','" _
                           & MySqlHelper.EscapeString(F.Descripcion) & "','" _
                           & MySqlHelper.EscapeString(F.Base64) & "','" _
                           & MySqlHelper.EscapeString(F.IdPaciente) & "')"
                Contador += 1
                If (Contador < dsF.FOTOS.Rows.Count) Then
                    SQL += ","
                End If
            Next
            Filas = EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar la Foto. " + ex.Message)
        End Try
        Return Filas
    End Function


    Public Function CargarFotos() As DSFoto
        Dim unDSFoto As New DSFoto
        unDSFoto.Merge(EjecutarSQL("SELECT * FROM FOTOS ", unDSFoto, "FOTOS"))
        Return unDSFoto
    End Function

    ''' <summary>
    ''' IdPaciente is an Integer, so it is concatenated into the WHERE clause without quotes or
    ''' escaping.
    ''' </summary>
    Public Function CargarFotoXIdPaciente(ByVal IdPaciente As Integer) As DSFoto
        Dim unDSFoto As New DSFoto
        unDSFoto.Merge(EjecutarSQL("SELECT * FROM FOTOS  WHERE IdPaciente = " & IdPaciente, unDSFoto, "FOTOS"))
        Return unDSFoto
    End Function


End Class
