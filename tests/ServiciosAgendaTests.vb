Imports System.Globalization
Imports System.Threading
Imports Dominio
Imports Servicios

''' <summary>
''' Agenda: búsqueda de horarios libres, citas, asistencia y eventos, por Fachada.instancia como la
''' llaman IUAgenda, IUABMCita e IUABMEvento. Los días de los horarios se guardan en castellano y se
''' comparan con el nombre del día en la cultura en curso, así que estas pruebas corren en la de la
''' clínica.
''' </summary>
Public Class ServiciosAgendaTests
    Public Sub New()
        Entorno.Preparar()
    End Sub

    ''' <summary>
    ''' Un lunes futuro.
    ''' </summary>
    Private Function ProximoLunes() As Date
        Return Date.Today.AddDays(7 + (8 - Date.Today.DayOfWeek) Mod 7)
    End Function

    Private Sub EnLaCulturaDeLaClinica(ByVal accion As Action)
        Dim anterior As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-UY")
        Try
            accion()
        Finally
            Thread.CurrentThread.CurrentCulture = anterior
        End Try
    End Sub

    ''' <summary>
    ''' Odontólogo que atiende los lunes de 09:00 a 11:00, con sus horarios cargados como lo hace
    ''' IUAgenda.
    ''' </summary>
    Private Function OdontologoDeLosLunes() As Odontologo
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Fachada.instancia.GuardarHorario(New Horario(Horario.LUNES, "09:00", "11:00", unOdontologo))
        unOdontologo.PHorarios = Fachada.instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo)
        Return unOdontologo
    End Function

#Region "Trabajos"

    ''' <summary>
    ''' Horarios libres de 30 minutos cada cuarto de hora; una cita quita los que la pisan. Luego la
    ''' asistencia, el cambio de hora y la baja de la cita.
    ''' </summary>
    <Fact>
    Public Sub CitaOcupaSusHorariosYGuardaAsistenciaCambiosYBaja()
        EnLaCulturaDeLaClinica(
            Sub()
                Dim unOdontologo As Odontologo = OdontologoDeLosLunes()
                Try
                    Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
                    Dim fecha As Date = ProximoLunes()
                    Assert.Equal({"09:00", "09:15", "09:30", "09:45", "10:00", "10:15", "10:30"},
                                 Fachada.instancia.CargarHorariosDisponibles(unOdontologo, fecha, "09:00", 30).Cast(Of String).ToArray)

                    Dim unaCita As New CitaPaciente(fecha, "09:30", "10:00", Date.Today, "08:00", unPaciente, unOdontologo, "Control", 2)
                    Fachada.instancia.GuardarCita(unaCita)
                    Assert.Equal({"09:00", "10:00", "10:15", "10:30"},
                                 Fachada.instancia.CargarHorariosDisponibles(unOdontologo, fecha, "09:00", 30).Cast(Of String).ToArray)

                    Fachada.instancia.MarcarAsistencia(unaCita.PIdCita, Cita.FALTO)
                    Dim cargada As CitaPaciente = Fachada.instancia.CargarCitaXId(unaCita.PIdCita)
                    Assert.Equal(Cita.FALTO, cargada.Pasistencia)
                    Assert.Equal(unPaciente.PIdPaciente, cargada.PUnPaciente.PIdPaciente)

                    Dim cambio As New CitaPaciente(fecha, "10:00", "10:30", Date.Today, "08:05", unPaciente, unOdontologo, "Control", 2)
                    cambio.PIdCita = unaCita.PIdCita
                    Fachada.instancia.ModificarCita(cambio)
                    Assert.Equal("10:00", Fachada.instancia.CargarCitasXPaciente(unPaciente.PIdPaciente).Cast(Of Cita).Single().PHoraDesde)

                    Fachada.instancia.EliminarCita(cambio)
                    Assert.Empty(Fachada.instancia.CargarCitasXPaciente(unPaciente.PIdPaciente))
                    Assert.Empty(Fachada.instancia.CargarCitasXOdontologoXFecha(unOdontologo, fecha))
                Finally
                    BorrarOdontologo(unOdontologo)
                End Try
            End Sub)
    End Sub

    ''' <summary>
    ''' Un evento es una cita sin paciente.
    ''' </summary>
    <Fact>
    Public Sub EventoSeGuardaComoCitaSinPaciente()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unEvento As New Cita(ProximoLunes(), "12:00", "13:00", Date.Today, "08:00", unOdontologo, "Congreso", Cita.ASISTIO, 0)
            Fachada.instancia.GuardarCita(unEvento)

            Dim cargado As Cita = Fachada.instancia.CargarCitaXId(unEvento.PIdCita)
            Assert.IsNotType(Of CitaPaciente)(cargado)
            Assert.Equal("Congreso", cargado.PObservaciones)
            Assert.Equal(unEvento.PIdCita, Fachada.instancia.CargarCitasXOdontologo(unOdontologo).Cast(Of Cita).Single().PIdCita)
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

#End Region

#Region "Reglas"

    ''' <summary>
    ''' Las horas se llevan al cuarto de hora anterior; la búsqueda se corta en el fin de la
    ''' jornada y no da nada el día que el odontólogo no atiende.
    ''' </summary>
    <Fact>
    Public Sub HorasSeRedondeanAlCuartoYLaBusquedaRespetaLaJornada()
        Assert.Equal({"09:00", "14:45", "10:30", "08:15"},
                     {"9:07", "14:52", "10:30", "8:20"}.Select(Function(h) Fachada.instancia.AjustarYRedondiarHorarios(h)).ToArray)

        EnLaCulturaDeLaClinica(
            Sub()
                Dim unOdontologo As Odontologo = OdontologoDeLosLunes()
                Try
                    Dim lunes As Date = ProximoLunes()
                    Assert.Empty(Fachada.instancia.CargarHorariosDisponibles(unOdontologo, lunes.AddDays(1), "09:00", 30))
                    Assert.Equal("El odontólogo esta disponible hasta las11:00.", Mensaje(Sub() Fachada.instancia.CargarHorariosDisponibles(unOdontologo, lunes, "11:30", 30)))
                    Assert.Equal("Hora desde incorrecta.", Mensaje(Sub() Fachada.instancia.CargarHorariosDisponibles(unOdontologo, lunes, "9 y media", 30)))
                Finally
                    BorrarOdontologo(unOdontologo)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub CitaSinPacienteOSinOdontologoSeRechaza()
        Dim unPaciente As New Paciente
        Assert.Equal("Seleccione un paciente.", Mensaje(Sub() Fachada.instancia.GuardarCita(New CitaPaciente(ProximoLunes(), "09:00", "09:30", Date.Today, "08:00", Nothing, New Odontologo, "", 0))))
        Assert.Equal("Seleccione un odontólogo.", Mensaje(Sub() Fachada.instancia.GuardarCita(New CitaPaciente(ProximoLunes(), "09:00", "09:30", Date.Today, "08:00", unPaciente, Nothing, "", 0))))
    End Sub

#End Region

End Class
