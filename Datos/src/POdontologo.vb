' Persists dentists. The write methods take the first Odontologos row of a DSOdontologo and escape
' its text fields with Escapar. They hand the INSERT, UPDATE or DELETE to the shared Persistente
' executors and rethrow any failure with a Spanish prefix followed by the original message. The
' loaders fill a new DSOdontologo from ODONTOLOGOS, returning either all rows ordered by id or
' rows filtered by dentist id or by the linked IdUsuario.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports EntidadesDeNegocio

Public Class POdontologo
    Inherits Persistente

    ''' <summary>
    ''' Left empty, because reads go through the Cargar functions that return a dataset.
    ''' </summary>
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Only the first row's IdOdontologo is used. An empty Odontologos table makes Rows(0) throw,
    ''' which ends up in the wrapped exception.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSOdontologo As DSOdontologo = objeto
            Dim objOdontologosRow As DSOdontologo.OdontologosRow
            objOdontologosRow = objDSOdontologo.Odontologos.Rows(0)
            Return Persistente.EjecutarNonQuery("DELETE FROM ODONTOLOGOS WHERE Idodontologo = " & objOdontologosRow.IdOdontologo)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar el odontologo. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSOdontologo As DSOdontologo = objeto
            Dim objOdontologosRow As DSOdontologo.OdontologosRow
            objOdontologosRow = objDSOdontologo.Odontologos.Rows(0)
            ' Nombre, Apellido and Mail are escaped and quoted, while IdUsuario goes in bare. The
            ' key column is not supplied.
            Dim sql As String = "INSERT INTO ODONTOLOGOS (Nombre,Apellido, Mail, IdUsuario)VALUES ('" & Escapar(objOdontologosRow.Nombre) & "','" & Escapar(objOdontologosRow.Apellido) & "','" & Escapar(objOdontologosRow.Mail) & "'," & objOdontologosRow.IdUsuario & ")"
            Return Persistente.EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el odontologo. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSOdontologo As DSOdontologo = objeto
            Dim objOdontologosRow As DSOdontologo.OdontologosRow
            objOdontologosRow = objDSOdontologo.Odontologos.Rows(0)
            ' Every column is rewritten from the row, including the IdUsuario link, and the WHERE
            ' uses the same row's IdOdontologo.
            Dim sql As String = "UPDATE ODONTOLOGOS SET Nombre='" & Escapar(objOdontologosRow.Nombre) & "', Apellido='" & Escapar(objOdontologosRow.Apellido) & "', Mail='" & Escapar(objOdontologosRow.Mail) & "', IdUsuario=" & objOdontologosRow.IdUsuario & " WHERE IdOdontologo = " & objOdontologosRow.IdOdontologo
            Return Persistente.EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el odontologo. " & ex.Message)
        End Try
    End Function

    Public Function CargarOdontologos() As DSOdontologo
        Dim dsOdontologo As New DSOdontologo
        ' EjecutarSQL is handed the empty dataset and a table name, and its result is merged back
        ' so the caller receives a typed DSOdontologo.
        dsOdontologo.Merge(Persistente.EjecutarSQL("SELECT * FROM ODONTOLOGOS ORDER BY IdOdontologo", dsOdontologo, "ODONTOLOGOS"))
        Return dsOdontologo
    End Function
    Public Function CargarOdontologoXId(ByVal idOdontologo As Integer) As DSOdontologo
        Dim dsOdontologo As New DSOdontologo
        dsOdontologo.Merge(Persistente.EjecutarSQL("SELECT * FROM ODONTOLOGOS where idOdontologo=" & idOdontologo, dsOdontologo, "ODONTOLOGOS"))
        Return dsOdontologo
    End Function

    ''' <summary>
    ''' Looks up the dentist linked to a user. An unlinked user gives an empty dataset, and several
    ''' linked dentists give several rows.
    ''' </summary>
    Public Function CargarOdontologoXUsuario(ByVal idUsuario As Integer) As DSOdontologo
        Dim dsOdontologo As New DSOdontologo
        dsOdontologo.Merge(Persistente.EjecutarSQL("SELECT * FROM ODONTOLOGOS where IdUsuario=" & idUsuario, dsOdontologo, "ODONTOLOGOS"))
        Return dsOdontologo
    End Function

    ''' <summary>
    ''' Doubles backslashes and single quotes, so it's becomes it''s. Nothing is returned as is.
    ''' </summary>
    Private Shared Function Escapar(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

End Class
