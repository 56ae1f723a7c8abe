Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types

''' <summary>
''' Data access for ACTUALIZACIONES. Eliminar and Guardar act only on the first row of the DataSet's
''' Actualizaciones table.
''' </summary>
Public Class PActualizacion
    Inherits Persistente

    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    ''' <summary>
    ''' Método que da de baja la Actualizacion cargada en un DataSet
    ''' </summary>
    ''' <param name="objeto">Es el objeto que desea dar de baja</param>
    ''' <returns>Devuelve si se ha eliminado o no</returns>
    ''' <remarks></remarks>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsActualizaciones As DSActualizacion = objeto
            Dim dr As DSActualizacion.ActualizacionesRow
            ' Only the first row is used. An empty table makes Rows(0) throw, and the error is
            ' rewrapped below.
            dr = dsActualizaciones.Actualizaciones.Rows(0)

            ' Lo intento eliminar sin importar si lo realizo o no
            EjecutarNonQuery("DELETE FROM ACTUALIZACIONES WHERE Id_Actualizacion = " & dr.id_Actualizacion)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Actualizacion " & ex.Message)
        End Try
        ' True converted to Integer is -1, the same value Guardar returns on success.
        Return True
    End Function

    ''' <summary>
    ''' Método que guarda la Actualizacion cargada en un DataSet en la Bae de Datos
    ''' </summary>
    ''' <param name="objeto">Es el objeto que desea guardar</param>
    ''' <remarks></remarks>
    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim dsActua As DSActualizacion = objeto
            Dim drActu As DSActualizacion.ActualizacionesRow
            drActu = dsActua.Actualizaciones.Rows(0)
            Dim sql As String

            ' Id_Actualizacion is written as it comes in the row, so the caller supplies the key.
            ' nro_Actualizacion is quoted and escaped.
            sql = "INSERT INTO ACTUALIZACIONES (Id_Actualizacion, nro_Actualizacion) VALUES (" & drActu.id_Actualizacion & ", '" & EscaparTexto(drActu.nro_Actualizacion) & "')"

            EjecutarNonQuery(sql)
            'retorno guardado correctamente
            Guardar = -1
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido acceder a la base de datos " & ex.Message)

        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer

    End Function

    Function CargarActualizacion() As DataSet
        Dim Actualizaciones As DSActualizacion
        Dim almacen As System.Collections.ArrayList = New ArrayList()
        Actualizaciones = New DSActualizacion()

        Actualizaciones = EjecutarSQL("Select * from ACTUALIZACIONES order by Anio", Actualizaciones, "Actualizaciones")

        Return Actualizaciones
    End Function

    Function CargarUltimaActualizacion(ByVal IdPC As String) As DataSet
        Dim Actualizaciones As DSActualizacion
        Actualizaciones = New DSActualizacion
        ' IdPC filters both the outer query and the subquery, so the row returned has the highest
        ' id among that PC's records. With no records for the PC, MAX is NULL and the table stays
        ' empty.
        Actualizaciones = EjecutarSQL("Select * from ACTUALIZACIONES Where IdPC = '" + EscaparTexto(IdPC) + "' And id_Actualizacion = ( Select MAX(id_Actualizacion) from Actualizaciones Where IdPC = '" + EscaparTexto(IdPC) + "' )", Actualizaciones, "Actualizaciones")
        Return Actualizaciones
    End Function

    Function CargarUltimaActualizacion() As DataSet
        Dim Actualizaciones As DSActualizacion
        Actualizaciones = New DSActualizacion
        ' Same as the overload above but across all PCs. An empty table gives an empty result.
        Actualizaciones = EjecutarSQL("Select * from ACTUALIZACIONES Where id_Actualizacion = ( Select MAX(id_Actualizacion) from Actualizaciones )", Actualizaciones, "Actualizaciones")
        Return Actualizaciones
    End Function

    ''' <summary>
    ''' Backslashes are doubled and single quotes doubled. For example O'Neil\x becomes O''Neil\\x.
    ''' Nothing passes through and concatenates as an empty string.
    ''' </summary>
    Private Shared Function EscaparTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

End Class
