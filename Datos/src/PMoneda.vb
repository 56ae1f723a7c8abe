' Stores currencies in the MONEDAS table. Each write method casts the incoming DataSet to
' DSMoneda, reads only the first MONEDAS row and builds one SQL statement from it. CargarMonedas
' reads the table back into a new DSMoneda. Failures are rethrown as a plain Exception that keeps
' only the original message, after a user-facing prefix.
Imports EntidadesDeNegocio
Imports System.Data
Imports MySql.Data
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient

Public Class PMoneda
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    ''' <summary>
    ''' Deletes by IdMoneda alone. A DataSet that is not a DSMoneda, or whose MONEDAS table is
    ''' empty, fails at the cast or at Rows(0), and the caller sees the wrapped exception.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            'Transformo los dataset en su datarow correspondiente
            Dim objetoMoneda As DSMoneda = objeto
            Dim subObjetoMoneda As DSMoneda.MONEDASRow = objetoMoneda.MONEDAS.Rows(0)

            Return EjecutarNonQuery("DELETE FROM MONEDAS WHERE IdMoneda = " & subObjetoMoneda.IdMoneda)

        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Moneda. " & ex.Message)
        End Try

    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Dim SQL As String

        Try
            'Transformo los dataset en su datarow correspondiente
            Dim objetoMoneda As DSMoneda = objeto
            Dim subObjetoMoneda As DSMoneda.MONEDASRow = objetoMoneda.MONEDAS.Rows(0)
            ' IdMoneda is left out so the database assigns it. Both text values are escaped before
            ' being quoted, and the caller gets whatever EjecutarLastInsertedId returns.
            SQL = "INSERT MONEDAS (Nombre,Simbolo) VALUES ('" & MySqlHelper.EscapeString(subObjetoMoneda.Nombre) & "','" & MySqlHelper.EscapeString(subObjetoMoneda.Simbolo) & "')"
            Return EjecutarLastInsertedId(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar la Moneda. " & ex.Message)
        End Try
    End Function
    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Dim SQL As String

        Try
            Dim objetoMoneda As DSMoneda = objeto
            Dim subObjetoMoneda As DSMoneda.MONEDASRow = objetoMoneda.MONEDAS.Rows(0)
            ' Overwrites both text columns of the row matched by IdMoneda, so the row passed in
            ' must carry an existing id.
            SQL = "UPDATE MONEDAS" & " SET Nombre='" & MySqlHelper.EscapeString(subObjetoMoneda.Nombre) & "' , Simbolo='" & MySqlHelper.EscapeString(subObjetoMoneda.Simbolo) & "'" & " WHERE IdMoneda = " & subObjetoMoneda.IdMoneda


            Return EjecutarNonQuery(SQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar la Moneda. " & ex.Message)

        End Try
    End Function
    Public Function CargarMonedas() As DSMoneda
        Dim ds As New DSMoneda
        ' The result of EjecutarSQL for the whole table is merged into the new DSMoneda, which is
        ' returned.
        ds.Merge(EjecutarSQL("SELECT * FROM MONEDAS ", ds, "MONEDAS"))
        Return ds
    End Function
End Class
