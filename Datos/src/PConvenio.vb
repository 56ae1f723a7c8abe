' Keeps agreement records, each with Nombre and Contacto, in the CONVENIOS table in step with the
' Convenios table of a typed DSConvenio, through the inherited Persistente helpers. The write
' methods use only row 0. They escape and quote both text columns and append IdConvenio as a
' number. CargarConvenios loads every agreement into a new DSConvenio.
Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient

Public Class PConvenio
    Inherits Persistente

#Region "Métodos de instancia"
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim convenios As DSConvenio = CType(objeto, DSConvenio)
            ' The typed table is named Convenios, while the database table is CONVENIOS. If the
            ' typed table is empty, Rows(0) throws and the catch wraps the error.
            Dim convenioRow As DSConvenio.ConveniosRow = CType(convenios.Convenios.Rows(0), DSConvenio.ConveniosRow)
            Return Persistente.EjecutarNonQuery("DELETE FROM CONVENIOS WHERE IdConvenio = " & convenioRow.IdConvenio)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Convenio. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim convenios As DSConvenio = CType(objeto, DSConvenio)
            Dim convenioRow As DSConvenio.ConveniosRow = CType(convenios.Convenios.Rows(0), DSConvenio.ConveniosRow)

            ' IdConvenio is left to the database. The new id reaches the caller only through the
            ' value returned by EjecutarLastInsertedId.
            Dim strSQL As String = "INSERT CONVENIOS (Nombre,Contacto) VALUES ('" & _
                                                    MySqlHelper.EscapeString(convenioRow.Nombre) & "','" & _
                                                    MySqlHelper.EscapeString(convenioRow.Contacto) & "')"

            Return Persistente.EjecutarLastInsertedId(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Convenio. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim convenios As DSConvenio = CType(objeto, DSConvenio)
            Dim convenioRow As DSConvenio.ConveniosRow = CType(convenios.Convenios.Rows(0), DSConvenio.ConveniosRow)

            ' Both Nombre and Contacto are always rewritten, matched on IdConvenio. A row with no
            ' match updates nothing, with no error.
            Dim strSQL As String = "UPDATE CONVENIOS SET " & _
                                 "Nombre='" & MySqlHelper.EscapeString(convenioRow.Nombre) & "'," & _
                                 "Contacto='" & MySqlHelper.EscapeString(convenioRow.Contacto) & "'" & _
                                 " WHERE IdConvenio = " & convenioRow.IdConvenio

            Return Persistente.EjecutarNonQuery(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Convenio. " & ex.Message)
        End Try
    End Function


#End Region

#Region "Métodos Públicos"

    Public Function CargarConvenios() As EntidadesDeNegocio.DSConvenio
        Dim Convenio As New EntidadesDeNegocio.DSConvenio
        ' There is no ORDER BY, so rows arrive in whatever order the database returns them, unlike
        ' the clinic and contact lists, which are sorted by name.
        Convenio.Merge(Persistente.EjecutarSQL("SELECT * FROM CONVENIOS ", Convenio, "CONVENIOS"))
        Return Convenio
    End Function

#End Region

End Class
