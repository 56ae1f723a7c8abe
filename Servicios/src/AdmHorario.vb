''' <summary>
''' Validates and stores a dentist's weekly working-hour ranges, and works out which appointment
''' start times are open on a given date. Saving and modifying first check the entity's fields, then
''' compare the range against the dentist's other stored ranges for the same day, and only then let
''' the Dominio.Horario persist itself. The slot search asks Fachada.instancia once for the
''' dentist's latest working hour and for that day's citas. It then walks forward in 15-minute
''' steps, testing each candidate slot against working hours through Fachada and against the loaded
''' citas in memory.
''' </summary>
Public Class AdmHorario

    ''' <summary>
    ''' Field checks run before any CDate call, so a string that is not a time gets its own message
    ''' instead of failing inside the overlap loop. Returns True once Guardar completes without
    ''' throwing.
    ''' </summary>
    Public Function GuardarHorario(ByVal unHorario As Dominio.Horario) As Boolean
        If (unHorario Is Nothing) Then
            Throw New Exception("Seleccione un horario.")
        End If
        If (unHorario.PUnOdontologo Is Nothing) Then
            Throw New Exception("Seleccione un odontólogo.")
        End If
        If (unHorario.PDia.Trim() = String.Empty) Then
            Throw New Exception("Seleccione el día.")
        End If
        If (Not IsDate(unHorario.PHoraDesde)) Then
            Throw New Exception("La hora desde es incorrecta.")
        End If
        If (Not IsDate(unHorario.PHoraHasta)) Then
            Throw New Exception("La hora hasta es incorrecta.")
        End If
        If (CDate(unHorario.PHoraDesde) > CDate(unHorario.PHoraHasta)) Then
            Throw New Exception("La hora desde no puede ser superior a la hora hasta.")
        End If
        If (CDate(unHorario.PHoraDesde) = CDate(unHorario.PHoraHasta)) Then
            Throw New Exception("La hora desde no puede ser igual a la hora hasta.")
        End If

        Dim horarioApoyo As Dominio.Horario
        ' Bounds are inclusive, so ranges that touch count as a clash. A new 12:00–15:00 against a
        ' stored 09:00–12:00 fails the first test because 12:00 lies within 09:00..12:00. The
        ' three tests cover a new start inside a stored range, a new end inside one, and a new
        ' range enclosing one.
        For Each horarioApoyo In Fachada.instancia.CargarHorariosXOdontologo(unHorario.PUnOdontologo.PIdOdontologo)
            If (unHorario.PDia = horarioApoyo.PDia) Then
                If (CDate(unHorario.PHoraDesde) >= CDate(horarioApoyo.PHoraDesde) And CDate(unHorario.PHoraDesde) <= CDate(horarioApoyo.PHoraHasta)) Then
                    Throw New Exception("Rango de horario incorrecto.")
                End If
                If (CDate(unHorario.PHoraHasta) >= CDate(horarioApoyo.PHoraDesde) And CDate(unHorario.PHoraHasta) <= CDate(horarioApoyo.PHoraHasta)) Then
                    Throw New Exception("Rango a ingresar incorrecto.")
                End If
                If (CDate(unHorario.PHoraDesde) <= CDate(horarioApoyo.PHoraDesde) And CDate(unHorario.PHoraHasta) >= CDate(horarioApoyo.PHoraHasta)) Then
                    Throw New Exception("Rango de horario incorrecto.")
                End If
            End If
        Next
        unHorario.Guardar()
        Return True
    End Function


    ''' <summary>
    ''' Runs the same checks as GuardarHorario, but returns whatever Modificar returns.
    ''' </summary>
    Public Function ModificarHorario(ByVal unHorario As Dominio.Horario) As Boolean
        If (unHorario Is Nothing) Then
            Throw New Exception("Seleccione un horario.")
        End If
        If (unHorario.PUnOdontologo Is Nothing) Then
            Throw New Exception("Seleccione un odontólogo.")
        End If
        If (unHorario.PDia.Trim() = String.Empty) Then
            Throw New Exception("Seleccione el día.")
        End If
        If (Not IsDate(unHorario.PHoraDesde)) Then
            Throw New Exception("La hora desde es incorrecta.")
        End If
        If (Not IsDate(unHorario.PHoraHasta)) Then
            Throw New Exception("La hora hasta es incorrecta.")
        End If
        If (CDate(unHorario.PHoraDesde) > CDate(unHorario.PHoraHasta)) Then
            Throw New Exception("La hora desde no puede ser superior a la hora hasta.")
        End If
        If (CDate(unHorario.PHoraDesde) = CDate(unHorario.PHoraHasta)) Then
            Throw New Exception("La hora desde no puede ser igual a la hora hasta.")
        End If

        Dim horarioApoyo As Dominio.Horario
        For Each horarioApoyo In Fachada.instancia.CargarHorariosXOdontologo(unHorario.PUnOdontologo.PIdOdontologo)
            ' Skips the stored copy of this same horario; without this, every edit would collide
            ' with its own previous range and throw.
            If (unHorario.PIdHorario <> horarioApoyo.PIdHorario) Then
                If (unHorario.PDia = horarioApoyo.PDia) Then
                    If (CDate(unHorario.PHoraDesde) >= CDate(horarioApoyo.PHoraDesde) And CDate(unHorario.PHoraDesde) <= CDate(horarioApoyo.PHoraHasta)) Then
                        Throw New Exception("Rango de horario incorrecto.")
                    End If
                    If (CDate(unHorario.PHoraHasta) >= CDate(horarioApoyo.PHoraDesde) And CDate(unHorario.PHoraHasta) <= CDate(horarioApoyo.PHoraHasta)) Then
                        Throw New Exception("Rango a ingresar incorrecto.")
                    End If
                    If (CDate(unHorario.PHoraDesde) <= CDate(horarioApoyo.PHoraDesde) And CDate(unHorario.PHoraHasta) >= CDate(horarioApoyo.PHoraHasta)) Then
                        Throw New Exception("Rango de horario incorrecto.")
                    End If
                End If
            End If
        Next


        Return unHorario.Modificar()
    End Function

    Public Function EliminarHorario(ByVal unHorario As Dominio.Horario) As Boolean
        If (unHorario Is Nothing) Then
            Throw New Exception("Seleccione un horario.")
        End If
        Return unHorario.Eliminar()
    End Function


    ''' <summary>
    ''' Returns candidate start times as "HH:mm" strings, each tested for a slot of intervalo
    ''' minutes. Example: horaDesde 09:00, latest end 10:00 and intervalo 30 test 09:00–09:30,
    ''' 09:15–09:45, 09:30–10:00 and 09:45–10:15; whether the last one passes depends on the
    ''' working-hours check.
    ''' </summary>
    Public Function CargarHorariosDisponibles(ByVal unOdontologo As Dominio.Odontologo, ByVal fecha As Date, ByVal horaDesde As String, ByVal intervalo As Integer) As ArrayList
        Dim listaHorariosDisponibles As New ArrayList

        If (Not IsDate(horaDesde)) Then
            Throw New Exception("Hora desde incorrecta.")
        End If
        If (unOdontologo Is Nothing) Then
            Throw New Exception("Seleccione un Odontologo.")
        End If

        ' An empty latest end hour gives an empty list rather than an error. An end equal to
        ' horaDesde also gives an empty list, because the loop never runs.
        Dim horaHasta As String = Fachada.instancia.cargarMayorHoraHastaLaboralXOdontologo(unOdontologo, fecha)
        If (horaHasta = "") Then
            Return listaHorariosDisponibles
        End If

        If (CDate(horaDesde) > CDate(horaHasta)) Then
            Throw New Exception("El odontólogo esta disponible hasta las" + horaHasta + ".")
        End If

        ' Loaded once per search and reused for every candidate, so each slot is checked against
        ' the same set of citas.
        Dim listaCitas As ArrayList = Fachada.instancia.CargarCitasXOdontologoXFecha(unOdontologo, fecha)

        Dim horaDesdeApoyo As String

        While CDate(horaDesde) < CDate(horaHasta)

            ' Candidate end time. The slot lasts intervalo minutes but the start advances by a
            ' fixed 15, so consecutive candidates overlap whenever intervalo exceeds 15.
            horaDesdeApoyo = CDate(horaDesde).AddMinutes(intervalo).ToString("HH:mm")
            If (HorarioEstaDisponibleBusquedas(unOdontologo, fecha, horaDesde, horaDesdeApoyo, listaCitas)) Then
                listaHorariosDisponibles.Add(CDate(horaDesde).ToString("HH:mm"))
            End If
            horaDesde = CDate(horaDesde).AddMinutes(15).ToString("HH:mm")

        End While

        Return listaHorariosDisponibles
    End Function

    ''' <summary>
    ''' A slot counts as available only when Fachada reports it within working hours and no loaded
    ''' cita overlaps it. The working-hours call runs first and returns early on failure.
    ''' </summary>
    Function HorarioEstaDisponibleBusquedas(ByVal unOdontologo As Dominio.Odontologo, ByVal fecha As Date, ByVal horaDesde As String, ByVal horaHasta As String, ByVal listaCitas As ArrayList) As Boolean
        If (Not Fachada.instancia.HorarioDisponibleXOdontologo(unOdontologo, fecha, horaDesde, horaHasta)) Then
            Return False
        End If
        If (Not HorarioEstaLibre(horaDesde, horaHasta, listaCitas)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The result here rests on the Fachada working-hours check alone.
    ''' </summary>
    Function HorarioEstaDisponibleNuevaCita(ByVal unOdontologo As Dominio.Odontologo, ByVal fecha As Date, ByVal horaDesde As String, ByVal horaHasta As String, ByVal listaCitas As ArrayList) As Boolean
        If (Not Fachada.instancia.HorarioDisponibleXOdontologo(unOdontologo, fecha, horaDesde, horaHasta)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Uses half-open bounds, so back-to-back citas are allowed. A slot 10:00–10:30 against a cita
    ''' 09:30–10:00 passes all three tests: 10:00 is not before 10:00, 10:30 is not at or before
    ''' 10:00, and 10:00 is not at or before 09:30, so the slot is free. And binds tighter than Or,
    ''' which groups the third clause on its own.
    ''' </summary>
    Private Function HorarioEstaLibre(ByRef horaDesde As String, ByVal horaHasta As String, ByVal listaCitas As ArrayList) As Boolean
        For Each citaApoyo As Dominio.Cita In listaCitas
            If ((CDate(horaDesde) >= CDate(citaApoyo.PHoraDesde) And CDate(horaDesde) < CDate(citaApoyo.PHoraHasta)) Or _
                (CDate(horaHasta) > CDate(citaApoyo.PHoraDesde) And CDate(horaHasta) <= CDate(citaApoyo.PHoraHasta)) Or _
                 CDate(horaDesde) <= CDate(citaApoyo.PHoraDesde) And CDate(horaHasta) >= CDate(citaApoyo.PHoraHasta)) Then

                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' As in HorarioEstaDisponibleNuevaCita, the result rests on the Fachada working-hours check
    ''' alone.
    ''' </summary>
    Function HorarioEstaDisponibleModificarCita(ByVal unOdontologo As Dominio.Odontologo, ByVal fecha As Date, ByVal horaDesde As String, ByVal horaHasta As String, ByVal listaCitas As ArrayList, ByVal unaCita As Dominio.Cita) As Boolean
        If (Not Fachada.instancia.HorarioDisponibleXOdontologo(unOdontologo, fecha, horaDesde, horaHasta)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Same half-open overlap test, except that the cita whose PIdCita matches pUnaCita is skipped,
    ''' so a cita being moved does not clash with its own stored time.
    ''' </summary>
    Private Function HorarioEstaLibre(ByRef horaDesde As String, ByVal horaHasta As String, ByVal listaCitas As ArrayList, ByVal pUnaCita As Dominio.Cita) As Boolean
        For Each citaApoyo As Dominio.Cita In listaCitas
            If (citaApoyo.PIdCita <> pUnaCita.PIdCita) Then
                If ((CDate(horaDesde) >= CDate(citaApoyo.PHoraDesde) And CDate(horaDesde) < CDate(citaApoyo.PHoraHasta)) Or _
                    (CDate(horaHasta) > CDate(citaApoyo.PHoraDesde) And CDate(horaHasta) <= CDate(citaApoyo.PHoraHasta)) Or _
                     CDate(horaDesde) <= CDate(citaApoyo.PHoraDesde) And CDate(horaHasta) >= CDate(citaApoyo.PHoraHasta)) Then

                    Return False
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Normalizes a time to "HH:mm" and rounds its minutes down to the quarter hour. "9:07" becomes
    ''' "09:07" and then "09:00", while "14:52" becomes "14:45". Minutes already at 00, 15, 30 or 45
    ''' match no branch and pass through unchanged.
    ''' </summary>
    Function AjustarYRedondiarHorarios(ByVal hora As String) As String
        hora = hora.Trim()
        Dim minutos As Integer
        Dim horaArmada As String
        ' Padding applies only to strings shorter than five characters that fall before 10:00.
        ' Minutes are then read from positions 3 and 4, which assumes the "HH:mm" layout.
        If (hora.Length = 5) Then
            horaArmada = hora
        Else
            If (CDate(hora) < CDate("10:00")) Then
                horaArmada = "0" + hora
            Else
                horaArmada = hora
            End If
        End If
        minutos = CInt(horaArmada.Substring(3, 2))
        If (minutos > 0 And minutos < 15) Then
            horaArmada = horaArmada.Substring(0, 3) + "00"
        Else
            If (minutos > 15 And minutos < 30) Then
                horaArmada = horaArmada.Substring(0, 3) + "15"
            Else
                If (minutos > 30 And minutos < 45) Then
                    horaArmada = horaArmada.Substring(0, 3) + "30"
                Else
                    If (minutos > 45 And minutos < 60) Then
                        horaArmada = horaArmada.Substring(0, 3) + "45"
                    End If
                End If
            End If
        End If
        Return horaArmada
    End Function

    ''' <summary>
    ''' Creates a blank Dominio.Horario only to reach its query method.
    ''' </summary>
    Function CargarHorariosXOdontologo(ByVal idOdontologo As Integer) As ArrayList
        Dim dhorario As Dominio.Horario = New Dominio.Horario()
        Return dhorario.CargarHorariosXOdontologo(idOdontologo)
    End Function

    ''' <summary>
    ''' Returns the seven day constants of Dominio.Horario in Monday-to-Sunday order, building a new
    ''' list on each call.
    ''' </summary>
    Function cargarDias() As ArrayList
        Dim dias As New ArrayList
        dias.Add(Dominio.Horario.LUNES)
        dias.Add(Dominio.Horario.MARTES)
        dias.Add(Dominio.Horario.MIERCOLES)
        dias.Add(Dominio.Horario.JUEVES)
        dias.Add(Dominio.Horario.VIERNES)
        dias.Add(Dominio.Horario.SABADO)
        dias.Add(Dominio.Horario.DOMINGO)
        Return dias
    End Function
End Class
