''' <summary>
''' Manages dentists together with their linked user accounts. Save and modify validate the dentist
''' fields and require a user, then persist that user through AdmUsuario before the dentist itself.
''' Delete refuses while patients, cash-box movements or citas reference the dentist; otherwise it
''' removes the user and then the dentist. The remaining methods hand lookups and working-hour
''' queries to a Dominio.Odontologo.
''' </summary>
Public Class AdmOdontologo

    Public Function GuardarOdontologo(ByVal unOdontologo As Dominio.Odontologo) As Boolean
        If (unOdontologo Is Nothing) Then
            Throw New Exception("Seleccione un odontólogo.")
        End If
        If (unOdontologo.PNombre.Trim() = String.Empty) Then
            Throw New Exception("Ingrese el nombre de usuario.")
        End If
        If (unOdontologo.PApellido.Trim() = String.Empty) Then
            Throw New Exception("Ingrese el password.")
        End If
        If (unOdontologo.PUnUsuario Is Nothing) Then
            Throw New Exception("Seleccione el usuario.")
        End If
        ' The user is saved first, so if GuardarUsuario throws, the dentist record is never
        ' written.
        Dim adUsuarios As AdmUsuario = New AdmUsuario()
        adUsuarios.GuardarUsuario(unOdontologo.PUnUsuario)
        Return unOdontologo.Guardar()
    End Function

    Public Function ModificarOdontologo(ByVal unOdontologo As Dominio.Odontologo) As Boolean
        If (unOdontologo Is Nothing) Then
            Throw New Exception("Seleccione un odontólogo.")
        End If
        If (unOdontologo.PNombre.Trim() = String.Empty) Then
            Throw New Exception("Ingrese el nombre de usuario.")
        End If
        If (unOdontologo.PApellido.Trim() = String.Empty) Then
            Throw New Exception("Ingrese el password.")
        End If
        If (unOdontologo.PUnUsuario Is Nothing) Then
            Throw New Exception("Seleccione el usuario.")
        End If
        ' The user update runs before the dentist update, and the value returned is that of
        ' Modificar on the dentist alone.
        Dim adUsuarios As AdmUsuario = New AdmUsuario()
        adUsuarios.ModificarUsuario(unOdontologo.PUnUsuario)
        Return unOdontologo.Modificar()
    End Function

    Public Function EliminarOdontologo(ByVal unOdontologo As Dominio.Odontologo) As Boolean
        If (unOdontologo Is Nothing) Then
            Throw New Exception("Seleccione un odontólogo.")
        End If
        ' Three dependency checks run in turn and each throws the same message. Nothing is removed
        ' unless all three lists are empty.
        Dim unAdmPaciente As AdmPaciente = New AdmPaciente()
        Dim listaPacientesPorOdontologo As ArrayList = unAdmPaciente.CargarPacientesXOdontologo(unOdontologo.PIdOdontologo)
        If (listaPacientesPorOdontologo.Count > 0) Then
            Throw New Exception("No se puede eliminar, hay información relacionada a el odontólogo.")
        End If

        Dim unAdmCaja As AdmCaja = New AdmCaja()
        Dim listaMovcajaxOdont As ArrayList = unAdmCaja.CargarCajaXOdontologo(unOdontologo)
        If (listaMovcajaxOdont.Count > 0) Then
            Throw New Exception("No se puede eliminar, hay información relacionada a el odontólogo.")
        End If

        Dim unAdmCita As AdmCita = New AdmCita()
        Dim listaCitasPorOdontologo As ArrayList = unAdmCita.CargarCitasXOdontologo(unOdontologo)
        If (listaCitasPorOdontologo.Count > 0) Then
            Throw New Exception("No se puede eliminar, hay información relacionada a el odontólogo.")
        End If

        ' Runs only after all dependency checks pass, and removes the user before the dentist.
        Dim adUsuarios As AdmUsuario = New AdmUsuario()
        adUsuarios.EliminarUsuario(unOdontologo.PUnUsuario)

        Return unOdontologo.Eliminar()
    End Function

    Public Function CargarOdontologos() As ArrayList
        Dim dOdontogo As Dominio.Odontologo = New Dominio.Odontologo()
        Return dOdontogo.CargarOdontologos()
    End Function

    Public Function CargarOdontologoXId(ByVal idOdontologo As Integer) As Dominio.Odontologo
        Dim dOdontogo As Dominio.Odontologo = New Dominio.Odontologo()
        Return dOdontogo.CargarOdontologoXId(idOdontologo)
    End Function

    Public Function CargarOdontologoXUsuario(ByVal idUsuario As Integer) As Dominio.Odontologo
        Dim dOdontogo As Dominio.Odontologo = New Dominio.Odontologo()
        Return dOdontogo.CargarOdontologoXUsuario(idUsuario)
    End Function

    ''' <summary>
    ''' Delegates to the entity's HorarioDisponible for the given date and time range.
    ''' </summary>
    Public Function HorarioDisponibleXOdontologo(ByVal unOdontologo As Dominio.Odontologo, ByVal fecha As Date, ByRef horaDesde As String, ByVal horaHasta As String) As Boolean
        Return unOdontologo.HorarioDisponible(fecha, horaDesde, horaHasta)
    End Function

    ''' <summary>
    ''' Returns the entity's working end hour for that date as a string.
    ''' </summary>
    Function cargarMayorHoraHastaLaboralXOdontologo(ByVal unOdontologo As Dominio.Odontologo, ByVal fecha As Date) As String
        Return unOdontologo.cargarHoraHastaLaboral(fecha)
    End Function

    Public Function cargarMenorHoraDesdeLaboralXOdongologo(ByVal unodontologo As Dominio.Odontologo, ByVal fecha As Date) As String
        Return unodontologo.cargarHoraDesdeLaboral(fecha)
    End Function

    ''' <summary>
    ''' Builds a probe that carries only the id and returns the first list element it equals, or
    ''' Nothing when none matches. The match therefore depends on how Dominio.Odontologo defines
    ''' Equals, and each element is read as an Odontologo.
    ''' </summary>
    Public Function BuscarOdontologoEnLista(ByVal lista As ArrayList, ByVal IdOdontologo As Integer) As Dominio.Odontologo
        Dim od As New Dominio.Odontologo
        od.PIdOdontologo = IdOdontologo
        For Each odonto As Dominio.Odontologo In lista
            If od.Equals(odonto) Then
                Return odonto
            End If
        Next
        Return Nothing
    End Function

End Class
