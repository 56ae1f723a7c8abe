' Keeps contact records in the CONTACTOS table in step with the CONTACTOS table of a typed
' DSContacto, using the Persistente base helpers. Eliminar, Guardar and Modificar act only on row
' 0 of that table. Every text column is passed through MySqlHelper.EscapeString and wrapped in
' single quotes, while IdContacto is appended as a bare number. CargarContactos fills a new
' DSContacto with every contact, sorted by name. A failure in any write method is rethrown as a
' new Exception whose message is a Spanish prefix followed by the original message.
Imports MySql.Data.MySqlClient

Public Class PContacto
    Inherits Persistente


#Region "Métodos de instancia"
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim contacto As EntidadesDeNegocio.DSContacto = CType(objeto, EntidadesDeNegocio.DSContacto)
            ' Any rows after the first are ignored. If the table is empty, Rows(0) throws before
            ' any SQL is sent.
            Dim contactoRow As EntidadesDeNegocio.DSContacto.CONTACTOSRow = CType(contacto.CONTACTOS.Rows(0), EntidadesDeNegocio.DSContacto.CONTACTOSRow)
            Return Persistente.EjecutarNonQuery("DELETE FROM CONTACTOS WHERE IdContacto = " & contactoRow.IdContacto)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Contacto. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim contacto As EntidadesDeNegocio.DSContacto = CType(objeto, EntidadesDeNegocio.DSContacto)
            Dim contactoRow As EntidadesDeNegocio.DSContacto.CONTACTOSRow = CType(contacto.CONTACTOS.Rows(0), EntidadesDeNegocio.DSContacto.CONTACTOSRow)

            ' IdContacto is not in the column list. The id of the new row comes back to the caller
            ' as the value returned by EjecutarLastInsertedId.
            Dim strSQL As String = "INSERT CONTACTOS (Nombre,Telefono,Categoria,Direccion,Fax,Mail,PaginaWeb) VALUES ('" & _
                                                    MySqlHelper.EscapeString(contactoRow.Nombre) & "','" & _
                                                    MySqlHelper.EscapeString(contactoRow.Telefono) & "','" & _
                                                    MySqlHelper.EscapeString(contactoRow.Categoria) & "','" & _
                                                    MySqlHelper.EscapeString(contactoRow.Direccion) & "','" & _
                                                    MySqlHelper.EscapeString(contactoRow.Fax) & "','" & _
                                                    MySqlHelper.EscapeString(contactoRow.Mail) & "','" & _
                                                    MySqlHelper.EscapeString(contactoRow.PaginaWeb) & "')"

            Return Persistente.EjecutarLastInsertedId(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Contacto. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim contacto As EntidadesDeNegocio.DSContacto = CType(objeto, EntidadesDeNegocio.DSContacto)
            Dim contactoRow As EntidadesDeNegocio.DSContacto.CONTACTOSRow = CType(contacto.CONTACTOS.Rows(0), EntidadesDeNegocio.DSContacto.CONTACTOSRow)

            ' All seven text columns are rewritten from the row, so the caller must pass a
            ' complete row. An empty field overwrites the stored value with an empty string.
            Dim strSQL As String = "UPDATE CONTACTOS SET " & _
                                 "Nombre='" & MySqlHelper.EscapeString(contactoRow.Nombre) & "'," & _
                                 "Telefono='" & MySqlHelper.EscapeString(contactoRow.Telefono) & "'," & _
                                 "Categoria='" & MySqlHelper.EscapeString(contactoRow.Categoria) & "'," & _
                                 "Direccion='" & MySqlHelper.EscapeString(contactoRow.Direccion) & "'," & _
                                 "Fax='" & MySqlHelper.EscapeString(contactoRow.Fax) & "'," & _
                                 "Mail='" & MySqlHelper.EscapeString(contactoRow.Mail) & "'," & _
                                 "PaginaWeb='" & MySqlHelper.EscapeString(contactoRow.PaginaWeb) & "'" & _
                                 " WHERE IdContacto = " & contactoRow.IdContacto

            Return Persistente.EjecutarNonQuery(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Contacto. " & ex.Message)
        End Try
    End Function
#End Region

#Region "Métodos Públicos"

    Public Function CargarContactos() As EntidadesDeNegocio.DSContacto
        Dim Contacto As New EntidadesDeNegocio.DSContacto
        ' The SELECT fills the same DSContacto that is then merged and returned, so callers get a
        ' new, unshared dataset on each call.
        Contacto.Merge(Persistente.EjecutarSQL("SELECT * FROM CONTACTOS ORDER BY Nombre", Contacto, "CONTACTOS"))
        Return Contacto
    End Function

#End Region

End Class
