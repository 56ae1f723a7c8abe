''' <summary>
''' Stores and reads patient follow-ups in the CONTROLES table: a patient id, an interval in Cada,
''' and the next date in FechaProximo. Guardar and Modificar take row 0 of a typed DSControl. They
''' write FechaProximo as year-month-day with no zero padding (month 3, day 5 becomes "-3-5") and
''' drop the time of day, while IdPaciente and Cada go in unquoted. CargarControlesXPaciente filters
''' by patient. CargarControlesentreFechas formats both bounds the same way and uses BETWEEN, so
''' controls dated on either end date are included, and the results are sorted by date. Both load
''' methods pass "Controles" as the dataset table name.
''' </summary>
Public Class PControl
    Inherits Persistente

#Region "Métodos de instancia"
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim control As EntidadesDeNegocio.DSControl = CType(objeto, EntidadesDeNegocio.DSControl)
            Dim controlRow As EntidadesDeNegocio.DSControl.CONTROLESRow = CType(control.CONTROLES.Rows(0), EntidadesDeNegocio.DSControl.CONTROLESRow)
            Return Persistente.EjecutarNonQuery("DELETE FROM CONTROLES WHERE IdControl = " & controlRow.IdControl)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la Control. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim control As EntidadesDeNegocio.DSControl = CType(objeto, EntidadesDeNegocio.DSControl)
            Dim controlRow As EntidadesDeNegocio.DSControl.CONTROLESRow = CType(control.CONTROLES.Rows(0), EntidadesDeNegocio.DSControl.CONTROLESRow)
            Dim Fecha As DateTime = controlRow.FechaProximo
            Dim fechaStr As String = Fecha.Year & "-" & Fecha.Month & "-" & Fecha.Day

            Dim strSQL As String = "INSERT CONTROLES (IdPaciente,Cada, FechaProximo ) VALUES (" & _
                                                    controlRow.IdPaciente & "," & _
                                                    controlRow.Cada & ", '" & _
                                                    fechaStr & "') "

            Return Persistente.EjecutarLastInsertedId(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el Control. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim control As EntidadesDeNegocio.DSControl = CType(objeto, EntidadesDeNegocio.DSControl)
            Dim controlRow As EntidadesDeNegocio.DSControl.CONTROLESRow = CType(control.CONTROLES.Rows(0), EntidadesDeNegocio.DSControl.CONTROLESRow)
            Dim Fecha As DateTime = controlRow.FechaProximo
            Dim fechaStr As String = Fecha.Year & "-" & Fecha.Month & "-" & Fecha.Day

            Dim strSQL As String = "UPDATE CONTROLES SET " & _
                                 "IdPaciente=" & controlRow.IdPaciente & ", " & _
                                 "Cada=" & controlRow.Cada & ", " & _
                                 "FechaProximo='" & fechaStr & "'" & _
                                 " WHERE IdControl = " & controlRow.IdControl

            Return Persistente.EjecutarNonQuery(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el Control. " & ex.Message)
        End Try
    End Function
#End Region

#Region "Métodos Públicos"

    Public Function CargarControlesXPaciente(ByVal IdPaciente As Integer) As EntidadesDeNegocio.DSControl
        Dim Controles As New EntidadesDeNegocio.DSControl
        Controles.Merge(Persistente.EjecutarSQL("SELECT * FROM CONTROLES WHERE IdPaciente =  " & IdPaciente, Controles, "Controles"))
        Return Controles
    End Function

    Public Function CargarControlesentreFechas(ByVal fechaDesde As DateTime, ByVal fechaHasta As DateTime) As EntidadesDeNegocio.DSControl
        Dim fechaDesdeStr As String = fechaDesde.Year & "-" & fechaDesde.Month & "-" & fechaDesde.Day
        Dim fechaHastaStr As String = fechaHasta.Year & "-" & fechaHasta.Month & "-" & fechaHasta.Day

        Dim Controles As New EntidadesDeNegocio.DSControl

        Controles.Merge(Persistente.EjecutarSQL("SELECT * FROM CONTROLES WHERE FechaProximo BETWEEN '" & fechaDesdeStr & "' AND '" & fechaHastaStr & "' ORDER BY FechaProximo", Controles, "Controles"))

        Return Controles
    End Function

#End Region

End Class
