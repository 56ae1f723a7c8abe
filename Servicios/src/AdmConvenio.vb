' Validates agreements before passing storage to the Convenio object itself. Saving and modifying
' both require a name that is not blank. Deleting is refused while any patient is still linked to
' the agreement, which is checked through AdmPaciente.
Imports Dominio
Public Class AdmConvenio
    'Guarda un Convenio
    Public Function GuardarConvenio(ByVal unConvenio As Convenio) As Boolean

        If unConvenio Is Nothing Then
            Throw New Exception("Seleccione un convenio.")
        End If

        ' Trim treats a name made only of spaces as missing.
        If unConvenio.PNombre.Trim = String.Empty Then
            Throw New Exception("Ingrese el nombre.")
        End If

        Return unConvenio.Guardar()
    End Function

    'Modifica un Convenio
    Public Function ModificarConvenio(ByVal unConvenio As Convenio) As Boolean

        If unConvenio Is Nothing Then
            Throw New Exception("Seleccione un convenio.")
        End If

        If unConvenio.PNombre.Trim = String.Empty Then
            Throw New Exception("Ingrese el nombre.")
        End If

        Return unConvenio.Modificar()
    End Function

    'Elimina un Convenio
    Public Function EliminarConvenio(ByVal unConvenio As Convenio) As Boolean

        If unConvenio Is Nothing Then
            Throw New Exception("Seleccione un convenio.")
        End If

        ' Deletion loads every patient tied to this agreement's id. A count of one or more, for
        ' example 3, throws before Eliminar runs, so nothing is removed.
        Dim aPac As New AdmPaciente
        Dim c As ArrayList = aPac.CargarPacientesXConvenio(unConvenio.PIdConvenio)

        If c.Count > 0 Then
            Throw New Exception("No se puede eliminar, hay información relacionada a el convenio.")
        End If

        Return unConvenio.Eliminar()
    End Function

    'Carga un array de convenios
    Public Function CargarConvenios() As ArrayList
        Dim con As New Convenio
        Return con.CargarConvenios()
    End Function

End Class
