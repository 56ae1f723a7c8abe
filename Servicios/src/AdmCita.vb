Imports Dominio
''' <summary>
''' Appointments and events. A CitaPaciente saves, changes and deletes its patient link too, through
''' its own overrides.
''' </summary>
Public Class AdmCita

    'Guarda una cita o un evento
    Public Function GuardarCita(ByVal unaCita As Cita) As Boolean
        If unaCita Is Nothing Then Throw New Exception("Seleccione una cita.")
        If unaCita.PUnOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
        If TypeOf unaCita Is CitaPaciente AndAlso CType(unaCita, CitaPaciente).PUnPaciente Is Nothing Then Throw New Exception("Seleccione un paciente.")
        Return unaCita.Guardar()
    End Function

    'Modifica una cita o un evento
    Public Function ModificarCita(ByVal unaCita As Cita) As Boolean
        If unaCita Is Nothing Then Throw New Exception("Seleccione una cita.")
        If unaCita.PUnOdontologo Is Nothing Then Throw New Exception("Seleccione un odontólogo.")
        If TypeOf unaCita Is CitaPaciente AndAlso CType(unaCita, CitaPaciente).PUnPaciente Is Nothing Then Throw New Exception("Seleccione un paciente.")
        Return unaCita.Modificar()
    End Function

    'Elimina una cita o un evento
    Public Function EliminarCita(ByVal unaCita As Cita) As Boolean
        If unaCita Is Nothing Then Throw New Exception("Seleccione una cita.")
        Return unaCita.Eliminar()
    End Function

    ''' <summary>
    ''' asistencia is one of Cita.ASISTIO, Cita.FALTO or Cita.FALTOSINAVISO.
    ''' </summary>
    Public Function MarcarAsistencia(ByVal id_Cita As Integer, ByVal asistencia As String) As Boolean
        Dim unaCita As New Cita
        Return unaCita.MarcarAsistencia(id_Cita, asistencia)
    End Function

    ''' <summary>
    ''' A CitaPaciente when the appointment has a patient, a plain Cita for an event.
    ''' </summary>
    Public Function CargarCitaXId(ByVal id As Integer) As Cita
        Dim unaCita As New Cita
        Return unaCita.CargarCitaXId(id)
    End Function

    Public Function CargarCitasXOdontologoXFecha(ByVal unOdontologo As Odontologo, ByVal fecha As Date) As ArrayList
        Dim unaCita As New Cita
        Return unaCita.CargarCitasXOdontologoXFecha(unOdontologo, fecha)
    End Function

    Public Function CargarCitasXOdontologo(ByVal unOdontologo As Odontologo) As ArrayList
        Dim unaCita As New Cita
        Return unaCita.CargarCitasXOdontologo(unOdontologo)
    End Function

    Public Function CargarCitasXPaciente(ByVal idPaciente As Integer) As ArrayList
        Dim unaCita As New Cita
        Return unaCita.CargarCitasXPaciente(idPaciente)
    End Function

    Public Function CargarCitasParaAgenda(ByVal unOdontologo As Odontologo, ByVal todaLaAgenda As Boolean) As DataSet
        Dim unaCita As New Cita
        Return unaCita.CargarCitasParaAgenda(unOdontologo, todaLaAgenda)
    End Function

    Public Function CargarCitasXOdontologoXFechaParaExportar(ByVal unOdontologo As Odontologo, ByVal fechaDesde As DateTime, ByVal fechaHasta As DateTime) As ArrayList
        Dim unaCita As New Cita
        Return unaCita.CargarCitasXOdontologoXFechaParaExportar(unOdontologo, fechaDesde, fechaHasta)
    End Function

    ''' <summary>
    ''' The patient appointments among listaCitas; the loader lives on CitaPaciente.
    ''' </summary>
    Public Function CargarCitasPacientesPorListaDeCitas(ByVal listaCitas As ArrayList) As ArrayList
        Dim unaCitaPaciente As New CitaPaciente
        Return unaCitaPaciente.CargarCitasPacientesPorListaDeCitas(listaCitas)
    End Function

End Class
