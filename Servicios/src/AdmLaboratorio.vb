''' <summary>
''' Checks, saves and deletes laboratories, and gives each new one a current account. Create and
''' modify reject Nothing or a blank name with a user-facing exception before anything is stored.
''' Deletion first asks BuscarLaboratorioEnTrabajo whether any job points at the laboratory. Each
''' read method delegates to a new, otherwise unset Dominio.Laboratorio instance.
''' </summary>
Public Class AdmLaboratorio

    ''' <summary>
    ''' Every laboratory gets its current account at creation.
    ''' </summary>
    Public Function GuardarLaboratorio(ByVal unLaboratorio As Dominio.Laboratorio) As Boolean
        If (unLaboratorio Is Nothing) Then
            Throw New Exception("Seleccione un Laboratorio.")
        End If
        If (unLaboratorio.PNombre.Trim() = String.Empty) Then
            Throw New Exception("Ingrese el nombre.")
        End If
        ' The laboratory is saved before the account is built from it.
        unLaboratorio.Guardar()

        Dim cuenta As Dominio.CuentaCorrienteLaboratorio
        cuenta = New Dominio.CuentaCorrienteLaboratorio(unLaboratorio)
        ' Built from the already saved laboratory, so it comes second. An exception here leaves
        ' the laboratory stored without its account.
        cuenta.Guardar()

        ' The results of both Guardar calls are not read. Only an exception stops the method from
        ' returning True.
        Return True
    End Function

    Public Function ModificarLaboratorio(ByVal unLaboratorio As Dominio.Laboratorio) As Boolean
        If (unLaboratorio Is Nothing) Then
            Throw New Exception("Seleccione un Laboratorio.")
        End If
        If (unLaboratorio.PNombre.Trim() = String.Empty) Then
            Throw New Exception("Ingrese el nombre.")
        End If

        ' The account is left alone here. The result of Modificar is passed straight back.
        Return unLaboratorio.Modificar()
    End Function

    ''' <summary>
    ''' Deletion is refused while at least one laboratory job references this laboratory.
    ''' </summary>
    Public Function EliminarLaboratorio(ByVal unLaboratorio As Dominio.Laboratorio) As Boolean
        If (unLaboratorio Is Nothing) Then
            Throw New Exception("Seleccione un Laboratorio.")
        End If

        ' A non-Nothing result means some job uses the laboratory.
        Dim lab As Dominio.Laboratorio = BuscarLaboratorioEnTrabajo(unLaboratorio.PIdLaboratorio)
        If Not lab Is Nothing Then
            Throw New Exception("No se puede borrar el laboratorio. Se encuentra relacionado con al menos un trabajo de laboratorio.")
        End If

        ' Reached only when no job references the laboratory.
        Return unLaboratorio.Eliminar()
    End Function

    Public Function CargarLaboratorios() As ArrayList
        Dim dlaboratorio As Dominio.Laboratorio = New Dominio.Laboratorio()
        Return dlaboratorio.CargarLaboratorios()
    End Function

    Public Function CargarLaboratorioXid(ByVal idLaboratorio As Integer) As Dominio.Laboratorio
        Dim dlaboratorio As Dominio.Laboratorio = New Dominio.Laboratorio()
        Return dlaboratorio.CargarLaboratorioXid(idLaboratorio)
    End Function

    Public Function BuscarLaboratorioEnTrabajo(ByVal idLaboratorio As Integer) As Dominio.Laboratorio
        Dim dlaboratorio As Dominio.Laboratorio = New Dominio.Laboratorio()
        Return dlaboratorio.BuscarLaboratorioEnTrabajo(idLaboratorio)
    End Function
End Class
