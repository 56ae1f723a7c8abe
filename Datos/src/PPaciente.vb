' Persists patients and their clinical data. Guardar and Modificar turn the first Pacientes row of
' a DSPaciente into one long INSERT or UPDATE that covers identity, contact, clinical text fields,
' parents' contacts and the IdConvenio and IdOdontologo links. Eliminar deletes by IdPaciente.
' Every text field passes through Escapar before being quoted, and the birth date is written as
' year-month-day. The loaders build a new DSPaciente by merging what Persistente.EjecutarSQL
' returns for PACIENTES, filtered by IdConvenio, IdOdontologo, IdPaciente, the name pair or Ci, or
' limited to the highest id.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports EntidadesDeNegocio

Public Class PPaciente
    Inherits Persistente

    ''' <summary>
    ''' Left empty, because patient reads go through the Cargar functions that return a DSPaciente.
    ''' </summary>
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)
    End Sub

    ''' <summary>
    ''' Deletes only the patient on the first row. An empty Pacientes table or a dataset of another
    ''' type fails here and is rethrown with the Spanish prefix.
    ''' </summary>
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSPaciente As DSPaciente = objeto
            Dim objPacientesRow As DSPaciente.PacientesRow
            objPacientesRow = objDSPaciente.Pacientes.Rows(0)
            Return Persistente.EjecutarNonQuery("DELETE FROM PACIENTES WHERE IdPaciente = " & objPacientesRow.IdPaciente)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no se ha podido eliminar el paciente. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSPaciente As DSPaciente = objeto
            Dim objPacientesRow As DSPaciente.PacientesRow
            objPacientesRow = objDSPaciente.Pacientes.Rows(0)

            ' Keeps only year, month and day, unpadded, so day 7 of month 9 gives year-9-7.
            ' Modificar formats it the same way.
            Dim fechaNac As Date = objPacientesRow.FechaNac
            Dim fechaNacimiento As String = fechaNac.Year & "-" & fechaNac.Month & "-" & fechaNac.Day


            ' On insert Foto is always the literal 'Sin foto', whatever the row holds, and only
            ' Modificar writes the row's Foto. IdConvenio, EnviarSMS and IdOdontologo go in
            ' unquoted. IdPaciente is not supplied.
            Dim sql As String = "INSERT INTO PACIENTES (Nombre,Apellido, Ci, Direccion, Telefono, Celular,Mail, FechaNac,AlteracionesSistemicas, TomaMedicamentos, AlteracionesMusculares, AlteracionesArticulares, ExamenExtrabucal, EstadoGingivoPeriodonta, EstadoOclusion, Protesis, IdConvenio,EnviarSMS,Pin,FichaRX,IdOdontologo,Foto,NomPadre,NomMadre,ContactoPadre,ContactoMadre, InfoAdicional) VALUES ('" & Escapar(objPacientesRow.Nombre) & "','" & Escapar(objPacientesRow.Apellido) & "','" & Escapar(objPacientesRow.Ci) & "','" & Escapar(objPacientesRow.Direccion) & "','" & Escapar(objPacientesRow.Telefono) & "','" & Escapar(objPacientesRow.Celular) & "','" & Escapar(objPacientesRow.Mail) & "','" & fechaNacimiento & "','" & Escapar(objPacientesRow.AlteracionesSistemicas) & "','" & Escapar(objPacientesRow.TomaMedicamentos) & "','" & Escapar(objPacientesRow.AlteracionesMusculares) & "','" & Escapar(objPacientesRow.AlteracionesArticulares) & "','" & Escapar(objPacientesRow.ExamenExtrabucal) & "','" & Escapar(objPacientesRow.EstadoGingivoPeriodonta) & "','" & Escapar(objPacientesRow.EstadoOclusion) & "','" & Escapar(objPacientesRow.Protesis) & "'," & objPacientesRow.IdConvenio & "," & objPacientesRow.EnviarSMS & ",'" & Escapar(objPacientesRow.Pin) & "','" & Escapar(objPacientesRow.FichaRX) & "'," & objPacientesRow.IdOdontologo & ",'Sin foto', '" & Escapar(objPacientesRow.NomPadre) & "','" & Escapar(objPacientesRow.NomMadre) & "','" & Escapar(objPacientesRow.ContactoPadre) & "','" & Escapar(objPacientesRow.ContactoMadre) & "','" & Escapar(objPacientesRow.InfoAdicional) & "')"
            Return Persistente.EjecutarLastInsertedId(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido guardar el paciente. " & ex.Message)
        End Try
    End Function

    Public Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim objDSPaciente As DSPaciente = objeto
            Dim objPacientesRow As DSPaciente.PacientesRow
            objPacientesRow = objDSPaciente.Pacientes.Rows(0)

            Dim fechaNac As Date = objPacientesRow.FechaNac
            Dim fechaNacimiento As String = fechaNac.Year & "-" & fechaNac.Month & "-" & fechaNac.Day

            ' Unlike Guardar, this writes the row's Foto, so a caller must carry the current value
            ' forward or the stored one is replaced. All other columns are likewise overwritten
            ' from the row.
            Dim sql As String = "UPDATE PACIENTES SET Nombre='" & Escapar(objPacientesRow.Nombre) & "', Apellido='" & Escapar(objPacientesRow.Apellido) & "', Ci='" & Escapar(objPacientesRow.Ci) & "', Direccion='" & Escapar(objPacientesRow.Direccion) & "', Celular='" & Escapar(objPacientesRow.Celular) & "', Telefono='" & Escapar(objPacientesRow.Telefono) & "', Mail='" & Escapar(objPacientesRow.Mail) & "', FechaNac='" & fechaNacimiento & "', AlteracionesSistemicas='" & Escapar(objPacientesRow.AlteracionesSistemicas) & "', TomaMedicamentos='" & Escapar(objPacientesRow.TomaMedicamentos) & "', AlteracionesMusculares='" & Escapar(objPacientesRow.AlteracionesMusculares) & "', AlteracionesArticulares='" & Escapar(objPacientesRow.AlteracionesArticulares) & "', ExamenExtrabucal='" & Escapar(objPacientesRow.ExamenExtrabucal) & "', EstadoGingivoPeriodonta='" & Escapar(objPacientesRow.EstadoGingivoPeriodonta) & "', EstadoOclusion='" & Escapar(objPacientesRow.EstadoOclusion) & "', Protesis='" & Escapar(objPacientesRow.Protesis) & "', IdConvenio=" & objPacientesRow.IdConvenio & ",EnviarSMS=" & objPacientesRow.EnviarSMS & ",Pin='" & Escapar(objPacientesRow.Pin) & "',FichaRX='" & Escapar(objPacientesRow.FichaRX) & "', IdOdontologo=" & objPacientesRow.IdOdontologo & ",Foto='" & Escapar(objPacientesRow.Foto) & "',NomPadre='" & Escapar(objPacientesRow.NomPadre) & "',NomMadre='" & Escapar(objPacientesRow.NomMadre) & "',ContactoPadre='" & Escapar(objPacientesRow.ContactoPadre) & "',ContactoMadre='" & Escapar(objPacientesRow.ContactoMadre) & "',InfoAdicional='" & Escapar(objPacientesRow.InfoAdicional) & "' WHERE IdPaciente = " & objPacientesRow.IdPaciente
            Return Persistente.EjecutarNonQuery(sql)
        Catch ex As Exception
            Throw New Exception(" Disculpe, no he podido modificar el paciente. " & ex.Message)
        End Try
    End Function

    Public Function CargarPacientes() As DSPaciente
        Dim dsPaciente As New DSPaciente
        ' Ordered by Nombre then Apellido, the same order the filtered lists below use.
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES ORDER BY Nombre , Apellido", dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function
    Public Function CargarPacientesXConvenio(ByVal idConvenio As Integer) As DSPaciente
        Dim dsPaciente As New DSPaciente
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES WHERE IdConvenio=" & idConvenio & " ORDER BY Nombre , Apellido", dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function
    Public Function CargarPacientesXOdontologo(ByVal idOdontologo As Integer) As DSPaciente
        Dim dsPaciente As New DSPaciente
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES WHERE IdOdontologo=" & idOdontologo & " ORDER BY Nombre , Apellido", dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function
    Public Function cargarUltimpoPaciente() As DSPaciente
        Dim dsPaciente As New DSPaciente
        ' Picks the row with the highest IdPaciente. On an empty table MAX gives NULL, so an empty
        ' dataset is returned.
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES WHERE idPaciente = (SELECT MAX(IdPaciente) FROM PACIENTES) ", dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function

    Public Function CargarPacienteXId(ByVal idPaciente As Integer) As DSPaciente
        Dim dsPaciente As New DSPaciente
        ' A missing id gives an empty dataset rather than an error, so callers check the row
        ' count.
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES WHERE idPaciente =" & idPaciente, dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function
    Public Function CargarPacienteXNombreYApellido(ByVal nombre As String, ByVal apellido As String) As DSPaciente
        Dim dsPaciente As New DSPaciente
        ' Both sides are uppercased, so ana and ANA both match Ana. The inputs are uppercased
        ' before escaping, and a Nothing nombre or apellido throws straight to the caller because
        ' this method has no Try.
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES WHERE UPPER(Nombre) ='" & Escapar(nombre.ToUpper) & "' AND UPPER(Apellido)= '" & Escapar(apellido.ToUpper) & "'", dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function
    Public Function CargarPacienteXCedula(ByVal ci As String) As DSPaciente
        Dim dsPaciente As New DSPaciente
        ' Exact match on the escaped Ci, so duplicates in the table come back as several rows.
        dsPaciente.Merge(Persistente.EjecutarSQL("SELECT * FROM PACIENTES WHERE Ci ='" & Escapar(ci) & "'", dsPaciente, "PACIENTES"))
        Return dsPaciente
    End Function

    ''' <summary>
    ''' Doubles backslashes and single quotes before quoting, so it's becomes it''s and a\b becomes
    ''' a\\b. Nothing is returned unchanged.
    ''' </summary>
    Private Shared Function Escapar(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

End Class
