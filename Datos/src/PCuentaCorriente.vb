' Handles patient current accounts in CUENTAS_CORRIENTES and the MOVIMIENTOS rows linked to them
' by IdCuenta. The write methods take row 0 of a typed DSCuentaCorriente. An account stores only
' IdPaciente besides its own IdCuenta. VaciarCuenta removes an account's movements but keeps the
' account. The load methods read accounts by patient, and the report method gathers a patient's
' data from four tables into a single DSInformeCuentaCorriente.
Imports EntidadesDeNegocio

Public Class PCuentaCorriente
    Inherits Persistente

#Region "Métodos de instancia"
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim CuentaCorriente As DSCuentaCorriente = CType(objeto, DSCuentaCorriente)
            Dim CuentaCorrienteRow As DSCuentaCorriente.CUENTAS_CORRIENTESRow = CType(CuentaCorriente.CUENTAS_CORRIENTES.Rows(0), DSCuentaCorriente.CUENTAS_CORRIENTESRow)
            Return Persistente.EjecutarNonQuery("DELETE FROM CUENTAS_CORRIENTES WHERE IdCuenta = " & CuentaCorrienteRow.IdCuenta)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar la CuentaCorriente. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim CuentaCorriente As DSCuentaCorriente = CType(objeto, DSCuentaCorriente)
            Dim CuentaCorrienteRow As DSCuentaCorriente.CUENTAS_CORRIENTESRow = CType(CuentaCorriente.CUENTAS_CORRIENTES.Rows(0), DSCuentaCorriente.CUENTAS_CORRIENTESRow)

            ' Only IdPaciente is written. The account id comes back through
            ' EjecutarLastInsertedId.
            Dim strSQL As String = "INSERT CUENTAS_CORRIENTES (IdPaciente) VALUES (" & CuentaCorrienteRow.IdPaciente & ")"

            Return Persistente.EjecutarLastInsertedId(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el CuentaCorriente. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim CuentaCorriente As DSCuentaCorriente = CType(objeto, DSCuentaCorriente)
            Dim CuentaCorrienteRow As DSCuentaCorriente.CUENTAS_CORRIENTESRow = CType(CuentaCorriente.CUENTAS_CORRIENTES.Rows(0), DSCuentaCorriente.CUENTAS_CORRIENTESRow)
            ' IdCuenta is the key, so this can only move the account to another patient.
            Dim strSQL As String = "UPDATE CUENTAS_CORRIENTES SET " &
                                 "IdPaciente=" & CuentaCorrienteRow.IdPaciente & " WHERE IdCuenta = " & CuentaCorrienteRow.IdCuenta
            Return Persistente.EjecutarNonQuery(strSQL)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el CuentaCorriente. " & ex.Message)
        End Try
    End Function

#End Region

#Region "Métodos públicos"

    ''' <summary>
    ''' Deletes every MOVIMIENTOS row for the account and leaves the CUENTAS_CORRIENTES row in
    ''' place. It returns True whenever EjecutarNonQuery does not throw, even if no rows were
    ''' deleted. It has no Try block, so database errors reach the caller unwrapped.
    ''' </summary>
    Public Function VaciarCuenta(ByVal IdCuenta As Integer) As Boolean
        Dim sqlCitaPaciente As String = ""
        Dim dataset As New DSCita
        sqlCitaPaciente = "Delete from MOVIMIENTOS WHERE IdCuenta=" & IdCuenta & _
                ""
        Persistente.EjecutarNonQuery(sqlCitaPaciente)
        Return True
    End Function

    ''' <summary>
    ''' Nothing in this code limits a patient to one account, so the result may hold zero, one or
    ''' several CUENTAS_CORRIENTES rows.
    ''' </summary>
    Public Function CargarCuentaCorrienteXPaciente(ByVal idPaciente As Integer) As DSCuentaCorriente
        Dim dataSet As New DSCuentaCorriente
        dataSet.Merge(Persistente.EjecutarSQL("SELECT * FROM CUENTAS_CORRIENTES where idPaciente=" & idPaciente, dataSet, "CUENTAS_CORRIENTES"))
        Return dataSet
    End Function

    ''' <summary>
    ''' Each of the four queries below fills and is merged into the same dataset, in this order: the
    ''' patient row, every currency with no filter, the movements, and the patient's accounts.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteXPaciente(ByVal idPaciente As Integer) As DSInformeCuentaCorriente
        Dim dataSet As New DSInformeCuentaCorriente
        dataSet.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES where idPaciente=" & idPaciente, dataSet, "PACIENTES"))
        dataSet.Merge(Persistente.EjecutarSQL("SELECT * FROM MONEDAS ", dataSet, "MONEDAS"))
        ' The join through CUENTAS_CORRIENTES collects movements from every account the patient
        ' owns, not from a single IdCuenta.
        dataSet.Merge(Persistente.EjecutarSQL("SELECT M.* FROM MOVIMIENTOS M, CUENTAS_CORRIENTES C WHERE  C.IdCuenta = M.IdCuenta AND C.idPaciente=" & idPaciente, dataSet, "MOVIMIENTOS"))
        dataSet.Merge(Persistente.EjecutarSQL("SELECT * FROM CUENTAS_CORRIENTES where idPaciente=" & idPaciente, dataSet, "CUENTAS_CORRIENTES"))
        Return dataSet
    End Function
#End Region

End Class
