' Coordinates patient records: validates a patient before adding or editing it, blocks deletion
' while related data exists, and passes lookups through to Dominio.Paciente. Adding a patient also
' creates its current account and its tooth rows after the patient itself is saved. Editing runs
' the same checks but accepts a name or document match that Equals reports as the same patient.
' The Buscar methods search lists already in memory.
Imports Dominio

Public Class AdmPaciente

    Public Function GuardarPaciente(ByVal unPaciente As Paciente) As Boolean


        Dim PacienteExistente As Paciente
        PacienteExistente = Me.CargarPacienteXNombreYApellido(unPaciente.PNombre, unPaciente.PApellido)

        ' PNombre, PApellido and PCi must not be Nothing, because Trim is called on each.
        If unPaciente.PNombre.Trim = String.Empty Then Throw New Exception("Ingrese nombre del paciente ")
        If unPaciente.PApellido.Trim = String.Empty Then Throw New Exception("Ingrese apellido del paciente")
        If PacienteExistente IsNot Nothing Then Throw New Exception("Ya existe un paciente con el mismo nombre y apellido. ")
        If unPaciente.PUnOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
        ' A blank PCi skips the duplicate-document check, so several patients may be stored
        ' without a document.
        If unPaciente.PCi.Trim <> String.Empty Then
            PacienteExistente = Me.CargarPacienteXCedula(unPaciente.PCi)
            If PacienteExistente IsNot Nothing Then Throw New Exception("Ya existe un paciente con el mismo documento ingresado.")
        End If


        ' Saves run in order: patient, then current account, then tooth rows for PIdPaciente as it
        ' stands after Guardar; nothing here undoes earlier saves if a later step throws.
        unPaciente.Guardar()

        Dim unaCuentaCorriente As New CuentaCorriente(unPaciente)
        unaCuentaCorriente.Guardar()

        Dim unDiente As New Diente
        unDiente.MultipleInsert(unPaciente.PIdPaciente)

        Return True

    End Function

    Public Function ModificarPaciente(ByVal unPaciente As Paciente) As Boolean

        Dim PacienteExistente As Paciente
        PacienteExistente = Me.CargarPacienteXNombreYApellido(unPaciente.PNombre, unPaciente.PApellido)

        If unPaciente.PNombre.Trim = String.Empty Then Throw New Exception("Ingrese nombre del paciente ")
        If unPaciente.PApellido.Trim = String.Empty Then Throw New Exception("Ingrese apellido del paciente")
        ' Equals decides whether the match is the patient being edited; only a different patient
        ' with this name and surname is rejected.
        If PacienteExistente IsNot Nothing AndAlso Not PacienteExistente.Equals(unPaciente) Then Throw New Exception("Ya existe un paciente con el mismo nombre y apellido. ")
        If unPaciente.PUnOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
        If unPaciente.PCi.Trim <> String.Empty Then
            PacienteExistente = Me.CargarPacienteXCedula(unPaciente.PCi)
            If PacienteExistente IsNot Nothing AndAlso Not PacienteExistente.Equals(unPaciente) Then Throw New Exception("Ya existe un paciente con el mismo documento ingresado.")
        End If

        Return unPaciente.Modificar()

    End Function

    Public Function EliminarPaciente(ByVal unPaciente As Paciente) As Boolean


        ' Deletion is refused while the patient has appointments, laboratory jobs or account
        ' movements, checked in that order, so the first blocking reason found is the one
        ' reported.
        Dim unAdmCita As New AdmCita
        If unAdmCita.CargarCitasXPaciente(unPaciente.PIdPaciente).Count > 0 Then
            Throw New Exception("El paciente no se puede eliminar. Tiene citas asociadas.")
        End If

        Dim unAdmTrabajo As New AdmTrabajo
        If unAdmTrabajo.CargarTrabajosXPaciente(unPaciente).Count > 0 Then
            Throw New Exception("El paciente no se puede eliminar. Tiene trabajos de laboratorio asociados.")
        End If


        Dim unAdmCuentaCorriente As New AdmCuentaCorriente
        Dim laCuentaCorriente As CuentaCorriente
        laCuentaCorriente = unAdmCuentaCorriente.CargarCuentaCorrienteXPaciente(unPaciente)
        ' A patient without a current account passes this check; this method does not delete the
        ' account itself.
        If laCuentaCorriente IsNot Nothing Then
            Dim unAdmMovimiento As New AdmMovimiento
            If unAdmMovimiento.CargarMovimientosXCuentaCorriente(laCuentaCorriente).Count > 0 Then
                Throw New Exception("El paciente no se puede eliminar. Ya se han generado movimientos en su cuenta corriente.")
            End If
        End If


        Return unPaciente.Eliminar()

    End Function

    ''' <summary>
    ''' Each Cargar method creates an empty Paciente only to call its matching query and return that
    ''' result unchanged.
    ''' </summary>
    Public Function CargarPacientes() As ArrayList
        Dim unPaciente As New Paciente
        Return unPaciente.CargarPacientes()
    End Function

    Public Function CargarPacientesXConvenio(ByVal idConvenio As Integer) As ArrayList
        Dim unPaciente As New Paciente
        Return unPaciente.CargarPacientesXConvenio(idConvenio)
    End Function

    Public Function CargarPacientesXOdontologo(ByVal idOdontologo As Integer) As ArrayList
        Dim unPaciente As New Paciente
        Return unPaciente.CargarPacientesXOdontologo(idOdontologo)
    End Function


    Public Function CargarPacienteXId(ByVal idPaciente As Integer) As Paciente
        Dim unPaciente As New Paciente
        Return unPaciente.CargarPacienteXId(idPaciente)
    End Function

    Public Function CargarPacienteXNombreYApellido(ByVal nombre As String, ByVal apellido As String) As Paciente
        Dim unPaciente As New Paciente
        Return unPaciente.CargarPacienteXNombreYApellido(nombre, apellido)
    End Function

    Public Function CargarPacienteXCedula(ByVal ci As String) As Paciente
        Dim unPaciente As New Paciente
        Return unPaciente.CargarPacienteXCedula(ci)
    End Function

    ''' <summary>
    ''' Probes with a Paciente holding only the id and returns the first element that Equals
    ''' matches, or Nothing; a list element that is not a Paciente raises InvalidCastException in
    ''' the loop.
    ''' </summary>
    Public Function BuscarPacienteEnLista(ByVal lista As ArrayList, ByVal IdPAciente As Integer) As Paciente
        Dim Paciente As New Paciente
        Paciente.PIdPaciente = IdPAciente
        For Each paciente2 As Paciente In lista
            If paciente2.Equals(Paciente) Then Return paciente2
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Splits ced into seven decimal digits, multiplies each by its weight keeping only the units
    ''' digit, sums them and returns 10 minus the sum's units digit, with 10 mapped to 0. Example:
    ''' 1234567 gives products 2,8,4,8,0,8,8, sum 38, units 8, result 2. E6 takes any digits above
    ''' the seventh, so the split holds only below 10,000,000.
    ''' </summary>
    Private Function Check_digit(ByVal ced As Long) As Integer

        Dim E6 As Long
        Dim E5 As Long
        Dim E4 As Long
        Dim E3 As Long
        Dim E2 As Long
        Dim E1 As Long
        Dim E0 As Long
        Dim I6 As Long
        Dim I5 As Long
        Dim I4 As Long
        Dim I3 As Long
        Dim I2 As Long
        Dim I1 As Long
        Dim I0 As Long
        Dim sum As Long
        Dim E01 As Long
        Dim Check_digit1 As Long

        E6 = Int(ced / 1000000)
        E5 = Int(ced / 100000) - E6 * 10
        E4 = Int(ced / 10000) - (E6 * 100 + E5 * 10)
        E3 = Int(ced / 1000) - (E6 * 1000 + E5 * 100 + E4 * 10)
        E2 = Int(ced / 100) - (E6 * 10000 + E5 * 1000 + E4 * 100 + E3 * 10)
        E1 = Int(ced / 10) - (E6 * 100000 + E5 * 10000 + E4 * 1000 + E3 * 100 + E2 * 10)
        E0 = Int(ced / 1) - (E6 * 1000000 + E5 * 100000 + E4 * 10000 + E3 * 1000 + E2 * 100 + E1 * 10)

        I6 = (E6) * 2 Mod 10
        I5 = (E5) * 9 Mod 10
        I4 = (E4) * 8 Mod 10
        I3 = (E3) * 7 Mod 10
        I2 = (E2) * 6 Mod 10
        I1 = (E1) * 3 Mod 10
        I0 = (E0) * 4 Mod 10

        sum = I6 + I5 + I4 + I3 + I2 + I1 + I0
        E01 = sum Mod 10
        ' E01 - 10 lies in -10..-1, so Abs yields 10 - E01; a units digit of 0 gives 10, which the
        ' branch below maps to 0.
        Check_digit1 = Math.Abs(E01 - 10)

        If Check_digit1 = 10 Then
            Check_digit = 0
        Else
            Check_digit = Check_digit1
        End If


    End Function

    ''' <summary>
    ''' Two linear scans: the first CitaPaciente whose PIdCita equals idCita, then the first list
    ''' patient with that appointment's patient id; Nothing if either search fails. Example: idCita
    ''' 5 on an entry for patient 12 returns the list patient with id 12.
    ''' </summary>
    Public Function BuscarPaciente(ByVal idCita As Integer, ByVal ListaCitaPaciente As ArrayList, ByVal listaPacientes As ArrayList) As Paciente
        Dim unPaciente As Paciente = Nothing
        Dim citapaciente As CitaPaciente = Nothing
        Dim i As Integer = 0
        While i < ListaCitaPaciente.Count And citapaciente Is Nothing
            If CType(ListaCitaPaciente.Item(i), CitaPaciente).PIdCita = idCita Then
                citapaciente = CType(ListaCitaPaciente.Item(i), CitaPaciente)
            End If
            i += 1
        End While
        If citapaciente IsNot Nothing Then
            i = 0
            While i < listaPacientes.Count And unPaciente Is Nothing
                If CType(listaPacientes(i), Paciente).PIdPaciente = citapaciente.PUnPaciente.PIdPaciente Then
                    unPaciente = CType(listaPacientes(i), Paciente)
                End If
                i += 1
            End While
        End If
        Return unPaciente
    End Function

End Class
