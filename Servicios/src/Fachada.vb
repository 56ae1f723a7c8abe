' Gives the rest of the program one shared object through which every request about Cita,
' Paciente, Odontologo, Caja, CuentaCorriente, Laboratorio, Foto, Usuario and the other areas is
' passed to one manager object per area. No public member does work of its own: each passes its
' arguments unchanged to the matching manager field and returns whatever that manager returns, so
' the meaning of every Boolean, ArrayList, DataSet or lookup result is set by the manager. Callers
' reach the object only through the shared instancia property, which builds it on first use.
' Building it runs every field initializer, so all managers are created together and then shared
' by every caller. Several members are overloads that differ only in parameter types, and the
' compiler's choice among them decides which manager handles the call.
Imports System.Drawing
Imports Dominio

''' <summary>
''' Catches no exceptions and checks no arguments anywhere, so Nothing values, out-of-range numbers
''' and anything a manager throws reach the caller exactly as the manager produces them.
''' </summary>
Public Class Fachada
    ''' <summary>
    ''' Holds the single Fachada that instancia hands out. It stays Nothing until the first read of
    ''' that property and is assigned nowhere else in the class.
    ''' </summary>
    Private Shared MiInstancia As Fachada
    ''' <summary>
    ''' These initializers run as part of the private constructor, in declaration order. No manager
    ''' exists until instancia is first read, and from then on each field keeps the same manager
    ''' object, so any state a manager holds is seen by every caller of the facade.
    ''' </summary>
    Private miAdministradorDeCitas As New AdmCita
    Private miAdministradorDeOdontologos As New AdmOdontologo
    Private miAdministradorDeHorarios As New AdmHorario
    Private miAdministradorDeUsuarios As New AdmUsuario
    ''' <summary>
    ''' None of the members below reads this field. CargarClinicas goes through
    ''' miAdministradorDeClinicas, which is a separate AdmClinica object.
    ''' </summary>
    Private miAdministradorDeClinica As New AdmClinica
    Private miAdministradorDePacientes As New AdmPaciente
    Private miAdministradorDeContactos As New AdmContacto
    Private miAdministradorDeConvenios As New AdmConvenio
    Private miAdministradorDeNotas As New AdmNota
    ''' <summary>
    ''' Serves patient accounts. The overloads that take CuentaCorrienteLaboratorio go to
    ''' miAdmCuentaCorrienteLAboratorio instead, even where the method names are the same.
    ''' </summary>
    Private miAdministradorDeCuentasCorrientes As New AdmCuentaCorriente
    ''' <summary>
    ''' Only query methods are routed here. Adding, changing and deleting a Movimiento go through
    ''' the account manager above.
    ''' </summary>
    Private miAdministradorDeMovimientos As New AdmMovimiento
    ''' <summary>
    ''' Laboratory account manager. Overloads whose argument is typed CuentaCorrienteLaboratorio or
    ''' MovimientoLaboratorio land here.
    ''' </summary>
    Private miAdmCuentaCorrienteLAboratorio As New AdmCuentaCorrienteLaboratorio
    Private miAdmMovimientoLaboratorio As New AdmMovimientoLaboratorio
    Private miAdministradorDeDientes As New AdmDiente
    Private miAdministradorDeCuotas As New AdmCuota
    Private miAdministradorDeEspecialidades As New AdmEspecialidad
    Private miAdministradorDeControles As New AdmControl
    Private miAdministradorDeCaja As New AdmCaja
    ''' <summary>
    ''' Answers the movement queries by Caja, date or Especialidad. Changes to movements inside a
    ''' Caja go through miAdministradorDeCaja.
    ''' </summary>
    Private miAdministradorDeCajaMovimiento As New AdmCajaMovimiento

    Private miAdministradorDeRecordatorios As New AdmRecordatorio
    ''' <summary>
    ''' This is the AdmClinica object that CargarClinicas actually uses. It is a second instance,
    ''' apart from miAdministradorDeClinica above.
    ''' </summary>
    Private miAdministradorDeClinicas As New AdmClinica
    Private miAdministradorDeTipoUsuario As New AdmTipoUsuario
    Private miAdministradorDeTrabajos As New AdmTrabajo
    Private miAdministradorDeLaboratorios As New AdmLaboratorio
    Private miAdministradorDeFotos As New AdmFoto
    ''' <summary>
    ''' Besides update records, this manager also answers the ClientePelravel lookups and
    ''' CargarFechaActual.
    ''' </summary>
    Private miAdministradorDeActualizaciones As New AdmActualizacion

    Private miAdministradorDeMonedas As New AdmMoneda
    Private miAdministradorDePlanes As New AdmPlan


#Region "Instancia de la fachada"

    ''' <summary>
    ''' Private, so code outside the class cannot build a second Fachada. The only construction
    ''' happens inside instancia.
    ''' </summary>
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Builds the instance lazily on the first read and returns the same object on every later
    ''' read. No member resets MiInstancia, so the managers it owns live as long as the process.
    ''' </summary>
    Public Shared ReadOnly Property instancia() As Fachada
        Get
            ' Only the first read finds Nothing here. Every later read skips straight to the
            ' Return.
            If MiInstancia Is Nothing Then
                MiInstancia = New Fachada
            End If
            Return MiInstancia
        End Get
    End Property

#End Region

#Region "Administrador de Ultima Actualizacion"
    ''' <summary>
    ''' Returns the manager's untyped ArrayList as is, so callers must cast each element to the type
    ''' they expect.
    ''' </summary>
    Public Function CargarActualizacion() As ArrayList
        Return miAdministradorDeActualizaciones.CargarActualizacion()
    End Function
    ''' <summary>
    ''' Overload resolution uses the argument count: passing IdPC selects this version, and a call
    ''' with no arguments selects the one below. Each calls the manager method with the same shape.
    ''' </summary>
    Public Function CargarUltimaActualizacion(ByVal IdPC As String) As Actualizacion
        Return miAdministradorDeActualizaciones.CargarUltimaActualizacion(IdPC)
    End Function
    Public Function CargarUltimaActualizacion() As Actualizacion
        Return miAdministradorDeActualizaciones.CargarUltimaActualizacion()
    End Function
    ''' <summary>
    ''' The Boolean comes straight from AdmActualizacion; the facade neither checks unven for
    ''' Nothing nor turns exceptions into False.
    ''' </summary>
    Public Function agregarActualizacion(ByVal unven As Actualizacion) As Boolean
        Return miAdministradorDeActualizaciones.agregarActualizacion(unven)
    End Function

    ''' <summary>
    ''' Same forwarding as agregarActualizacion, with the same parameter name, but to the manager's
    ''' modify method.
    ''' </summary>
    Public Function modificarActualizacion(ByVal unven As Actualizacion) As Boolean
        Return miAdministradorDeActualizaciones.modificarActualizacion(unven)
    End Function

    ''' <summary>
    ''' Forwards the whole Actualizacion object rather than an id, so whatever key the manager needs
    ''' must already be set on it.
    ''' </summary>
    Public Function eliminarActualizacion(ByVal unven As Actualizacion) As Boolean
        Return miAdministradorDeActualizaciones.eliminarActualizacion(unven)
    End Function
    ''' <summary>
    ''' Passes the Programa, the ClientePelravel and IdPC to the manager in the same order it
    ''' receives them. The result is an ArrayList whose contents the manager decides.
    ''' </summary>
    Public Function UltimasActualizacionWEB(ByVal p As Programa, ByVal c As ClientePelravel, ByVal IdPC As String) As ArrayList
        Return miAdministradorDeActualizaciones.UltimasActualizacionWEB(p, c, IdPC)
    End Function
    ''' <summary>
    ''' Looks up a ClientePelravel by nro through the updates manager.
    ''' </summary>
    Public Function CargarClientesPelravel(ByVal nro As String) As ClientePelravel
        Return miAdministradorDeActualizaciones.CargarClientesPelravel(nro)
    End Function
    ''' <summary>
    ''' Looks up a ClientePelravel by mail through the updates manager.
    ''' </summary>
    Public Function BuscarClienteXMail(ByVal mail As String) As ClientePelravel
        Return miAdministradorDeActualizaciones.BuscarClienteXMail(mail)
    End Function

    ''' <summary>
    ''' The date comes from the updates manager, not from the local clock; this class never reads
    ''' DateTime.Now itself.
    ''' </summary>
    Public Function CargarFechaActual() As Date
        Return miAdministradorDeActualizaciones.CargarFechaActual()
    End Function
#End Region

#Region "Administrador de Caja"
    ''' <summary>
    ''' Every Caja operation in this region goes to the one AdmCaja instance, including operations
    ''' on a single CajaMovimiento inside a Caja.
    ''' </summary>
    Public Function GuardarCaja(ByVal unaCaja As Caja) As Boolean
        Return miAdministradorDeCaja.GuardarCaja(unaCaja)
    End Function

    ''' <summary>
    ''' Takes no Odontologo and no verification flag, unlike the modify and delete calls below.
    ''' </summary>
    Public Function AgregarMovimientoACaja(ByVal unaCaja As Caja, ByVal unaCajaMovimiento As CajaMovimiento) As Boolean
        Return miAdministradorDeCaja.AgregarMovimientoACaja(unaCaja, unaCajaMovimiento)
    End Function

    ''' <summary>
    ''' Both unOdontologo and verificacion pass through untouched. What verificacion switches on or
    ''' off is decided in AdmCaja.
    ''' </summary>
    Public Function EliminarMovimientoACaja(ByVal unaCaja As Caja, ByVal unaCajaMovimiento As CajaMovimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        Return miAdministradorDeCaja.EliminarMovimientoACaja(unaCaja, unaCajaMovimiento, unOdontologo, verificacion)
    End Function

    ''' <summary>
    ''' Has the same four-argument shape as EliminarMovimientoACaja, so swapping the two calls by
    ''' mistake still compiles.
    ''' </summary>
    Public Function ModificarMovimientoACaja(ByVal unaCaja As Caja, ByVal unaCajaMovimiento As CajaMovimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        Return miAdministradorDeCaja.ModificarMovimientoACaja(unaCaja, unaCajaMovimiento, unOdontologo, verificacion)
    End Function

    ''' <summary>
    ''' Checks neither mes nor año for range, so values such as 0 or 13 reach the manager exactly as
    ''' given.
    ''' </summary>
    Public Function CargarCajaXMesAño(ByVal mes As Integer, ByVal año As Integer, ByVal unOdontologo As Odontologo) As Caja
        Return miAdministradorDeCaja.CargarCajaXMesAño(mes, año, unOdontologo)
    End Function

    ''' <summary>
    ''' Returns every Caja the manager finds for the Odontologo, as an untyped ArrayList.
    ''' </summary>
    Public Function CargarCajaXOdontologo(ByVal unOdontologo As Odontologo) As ArrayList
        Return miAdministradorDeCaja.CargarCajaXOdontologo(unOdontologo)
    End Function

    ''' <summary>
    ''' The total is whatever Decimal AdmCaja computes for the given Moneda; the facade does no
    ''' conversion between currencies.
    ''' </summary>
    Public Function GetTotalCaja(ByVal unaCaja As Caja, ByVal unaMoneda As Moneda) As Decimal
        Return miAdministradorDeCaja.GetTotalCaja(unaCaja, unaMoneda)
    End Function

    ''' <summary>
    ''' Narrows GetTotalCaja by Especialidad and Dia. Both are forwarded unchecked, and the
    ''' misspelled parameter name is local only and has no effect on the call.
    ''' </summary>
    Public Function GetTotalCajaXEspecialidad(ByVal unaCaja As Caja, ByVal unaMoneda As Moneda, ByVal unaEspeciaidad As Especialidad, ByVal Dia As Integer) As Decimal
        Return miAdministradorDeCaja.GetTotalCajaXEspecialidad(unaCaja, unaMoneda, unaEspeciaidad, Dia)
    End Function

    ''' <summary>
    ''' estado is a free-form String, so only values that AdmCaja recognises have any effect; the
    ''' facade accepts any text.
    ''' </summary>
    Public Function CambiarEstadoCaja(ByVal unaCaja As Caja, ByVal estado As String) As Boolean
        Return miAdministradorDeCaja.CambiarEstadoCaja(unaCaja, estado)
    End Function

    ''' <summary>
    ''' Looks the movement up inside the given Caja by its id. What comes back when the id is absent
    ''' is up to the manager.
    ''' </summary>
    Public Function CargarCajaMovimientoXIdEnCaja(ByVal unaCaja As Caja, ByVal idCajaMovimiento As Integer) As CajaMovimiento
        Return miAdministradorDeCaja.CargarCajaMovimientoXIdEnCaja(unaCaja, idCajaMovimiento)
    End Function

    ''' <summary>
    ''' Builds a report DataSet for one Caja and one Dia; the facade passes both through unchanged.
    ''' </summary>
    Public Function CargarInformeCaja(ByVal unaCaja As Caja, ByVal Dia As Integer) As DataSet
        Return miAdministradorDeCaja.CargarInformeCaja(unaCaja, Dia)
    End Function

    ''' <summary>
    ''' The mes and anio here are separate from the month the Caja itself may carry, and all four
    ''' arguments go to the manager in order.
    ''' </summary>
    Public Function CargarInformeTodasCajas(ByVal unaCaja As Caja, ByVal mes As Integer, ByVal anio As Integer, ByVal Dia As Integer) As DataSet
        Return miAdministradorDeCaja.CargarInformeTodasCajas(unaCaja, mes, anio, Dia)
    End Function

#End Region

#Region "Administrador de CajaMovimiento"

    ''' <summary>
    ''' Read-only movement queries live in AdmCajaMovimiento, a different object from the AdmCaja
    ''' that adds, modifies and deletes movements.
    ''' </summary>
    Public Function CargarCajaMovimientosXCaja(ByVal unaCaja As Caja) As ArrayList
        Return miAdministradorDeCajaMovimiento.CargarCajaMovimientosXCaja(unaCaja)
    End Function
    ''' <summary>
    ''' The order is mes and then anio. Both are Integer, so a swapped call compiles and simply asks
    ''' for a different month.
    ''' </summary>
    Public Function CargarCajaMovimientosXFecha(ByVal mes As Integer, ByVal anio As Integer) As ArrayList
        Return miAdministradorDeCajaMovimiento.CargarCajaMovimientosXFecha(mes, anio)
    End Function
    ''' <summary>
    ''' Filters by a plain id, not an Especialidad object, unlike GetTotalCajaXEspecialidad.
    ''' </summary>
    Public Function CargarCajaMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList
        Return miAdministradorDeCajaMovimiento.CargarCajaMovimientosXEspecialidad(idEspecialidad)
    End Function
#End Region

#Region "Adminsitrador de Citas"
    ''' <summary>
    ''' Cita operations all go to AdmCita, and the Boolean results are the manager's.
    ''' </summary>
    Public Function GuardarCita(ByVal unaCita As Cita) As Boolean
        Return miAdministradorDeCitas.GuardarCita(unaCita)
    End Function

    Public Function ModificarCita(ByVal unaCita As Cita) As Boolean
        Return miAdministradorDeCitas.ModificarCita(unaCita)
    End Function

    Public Function EliminarCita(ByVal unaCita As Cita) As Boolean
        Return miAdministradorDeCitas.EliminarCita(unaCita)
    End Function

    ''' <summary>
    ''' Works from an id and a String rather than a Cita object, so the caller does not need to load
    ''' the Cita first. asistencia is not validated here.
    ''' </summary>
    Public Function MarcarAsistencia(ByVal id_Cita As Integer, ByVal asistencia As String) As Boolean
        Return miAdministradorDeCitas.MarcarAsistencia(id_Cita, asistencia)
    End Function

    Public Function CargarCitaXId(ByVal id As Integer) As Cita
        Return miAdministradorDeCitas.CargarCitaXId(id)
    End Function

    ''' <summary>
    ''' fecha is a Date, which also carries a time of day; whether that part affects the result is
    ''' decided by the manager.
    ''' </summary>
    Public Function CargarCitasXOdontologoXFecha(ByVal unOdontologo As Odontologo, ByVal fecha As Date) As ArrayList
        Return miAdministradorDeCitas.CargarCitasXOdontologoXFecha(unOdontologo, fecha)
    End Function

    Public Function CargarCitasXOdontologo(ByVal unOdontologo As Odontologo) As ArrayList
        Return miAdministradorDeCitas.CargarCitasXOdontologo(unOdontologo)
    End Function

    ''' <summary>
    ''' Filters by patient id, while the two calls above take an Odontologo object.
    ''' </summary>
    Public Function CargarCitasXPaciente(ByVal idPaciente As Integer) As ArrayList
        Return miAdministradorDeCitas.CargarCitasXPaciente(idPaciente)
    End Function

    ''' <summary>
    ''' todaLaAgenda is a Boolean switch handed to the manager, and the result is a DataSet rather
    ''' than an ArrayList.
    ''' </summary>
    Public Function CargarCitasParaAgenda(ByVal unOdontologo As Odontologo, ByVal todaLaAgenda As Boolean) As DataSet
        Return miAdministradorDeCitas.CargarCitasParaAgenda(unOdontologo, todaLaAgenda)
    End Function

    ''' <summary>
    ''' Whether fechaDesde and fechaHasta are inclusive bounds is decided in the manager. The facade
    ''' does not check that fechaDesde comes before fechaHasta.
    ''' </summary>
    Public Function CargarCitasXOdontologoXFechaParaExportar(ByVal unOdontologo As Odontologo, ByVal fechaDesde As DateTime, ByVal fechaHasta As DateTime) As ArrayList
        Return miAdministradorDeCitas.CargarCitasXOdontologoXFechaParaExportar(unOdontologo, fechaDesde, fechaHasta)
    End Function

    ''' <summary>
    ''' Takes a list of citas already loaded by the caller and returns another ArrayList built by
    ''' the manager from it.
    ''' </summary>
    Public Function CargarCitasPacientesPorListaDeCitas(ByVal listaCitas As ArrayList) As ArrayList
        Return miAdministradorDeCitas.CargarCitasPacientesPorListaDeCitas(listaCitas)
    End Function

#End Region

#Region "Administrador de Clinicas"
    ''' <summary>
    ''' Routed through miAdministradorDeClinicas, not the similarly named miAdministradorDeClinica
    ''' field.
    ''' </summary>
    Public Function CargarClinicas() As ArrayList
        Return miAdministradorDeClinicas.CargarClinicas()
    End Function
#End Region

#Region "Administrador de Cuota"

    ''' <summary>
    ''' Cuota operations all delegate to AdmCuota.
    ''' </summary>
    Public Function GuardarCuota(ByVal unaCuota As Cuota) As Boolean
        Return miAdministradorDeCuotas.GuardarCuota(unaCuota)

    End Function

    Public Function ModificarCuota(ByVal unaCuota As Cuota) As Boolean
        Return miAdministradorDeCuotas.ModificarCuota(unaCuota)

    End Function

    Public Function EliminarCuota(ByVal unaCuota As Cuota) As Boolean
        Return miAdministradorDeCuotas.EliminarCuota(unaCuota)

    End Function

    ''' <summary>
    ''' IdPaciente and idpaciente are the same parameter, because Visual Basic identifiers ignore
    ''' case.
    ''' </summary>
    Public Function CargarCuotasXPaciente(ByVal IdPaciente As Integer) As ArrayList
        Return miAdministradorDeCuotas.CargarCuotasXPaciente(idpaciente)

    End Function

    ''' <summary>
    ''' Unlike GuardarCuota, this call also passes a fecha, which the manager receives together with
    ''' the Cuota.
    ''' </summary>
    Public Function GuardarCuotaGenerada(ByVal unaCuota As Cuota, ByVal fecha As Date) As Boolean
        Return miAdministradorDeCuotas.GuardarCuotaGenerada(unaCuota, fecha)

    End Function

    ''' <summary>
    ''' Returns the cuotas the manager selects for the given fecha. The companion call
    ''' GenerarCuotaYMovEnCuenta below acts on one Cuota at a time.
    ''' </summary>
    Public Function CargarCuotasParaGenerar(ByVal fecha As Date) As ArrayList
        Return miAdministradorDeCuotas.CargarCuotasParaGenerar(fecha)
    End Function

    ''' <summary>
    ''' A Sub with no success flag, so a caller learns of a failure only through an exception from
    ''' AdmCuota.
    ''' </summary>
    Public Sub GenerarCuotaYMovEnCuenta(ByVal unaCuota As Cuota, ByVal unPaciente As Paciente)
        miAdministradorDeCuotas.GenerarCuotaYMovEnCuenta(unaCuota, unPaciente)
    End Sub

#End Region

#Region "Administrador de Convenio"
    ''' <summary>
    ''' Convenio operations take and pass whole objects; only CargarConvenios returns data.
    ''' </summary>
    Public Function GuardarConvenio(ByVal unConvenio As Convenio) As Boolean
        Return miAdministradorDeConvenios.GuardarConvenio(unConvenio)
    End Function

    Public Function ModificarConvenio(ByVal unConvenio As Convenio) As Boolean
        Return miAdministradorDeConvenios.ModificarConvenio(unConvenio)
    End Function

    Public Function EliminarConvenio(ByVal unConvenio As Convenio) As Boolean
        Return miAdministradorDeConvenios.EliminarConvenio(unConvenio)
    End Function

    Public Function CargarConvenios() As ArrayList
        Return miAdministradorDeConvenios.CargarConvenios()
    End Function
#End Region

#Region "Administrador de Contacto"
    ''' <summary>
    ''' Contacto operations follow the same save, modify, delete and load pattern, with no id-based
    ''' lookups exposed.
    ''' </summary>
    Public Function GuardarContacto(ByVal unContacto As Contacto) As Boolean
        Return miAdministradorDeContactos.GuardarContacto(unContacto)
    End Function

    Public Function ModificarContacto(ByVal unContacto As Contacto) As Boolean
        Return miAdministradorDeContactos.ModificarContacto(unContacto)
    End Function

    Public Function EliminarContacto(ByVal unContacto As Contacto) As Boolean
        Return miAdministradorDeContactos.EliminarContacto(unContacto)
    End Function

    Public Function CargarContactos() As ArrayList
        Return miAdministradorDeContactos.CargarContactos()
    End Function
#End Region

#Region "Administrador de Control"
    ''' <summary>
    ''' Control operations go to AdmControl; the listing calls below filter by patient or by date
    ''' range.
    ''' </summary>
    Public Function GuardarControl(ByVal unControl As Control) As Boolean
        Return miAdministradorDeControles.GuardarControl(unControl)
    End Function

    Public Function ModificarControl(ByVal unControl As Control) As Boolean
        Return miAdministradorDeControles.ModificarControl(unControl)
    End Function

    Public Function EliminarControl(ByVal unControl As Control) As Boolean
        Return miAdministradorDeControles.EliminarControl(unControl)
    End Function

    ''' <summary>
    ''' Same case-insensitive use of the parameter name as in CargarCuotasXPaciente.
    ''' </summary>
    Public Function CargarControlsXPaciente(ByVal IdPaciente As Integer) As ArrayList
        Return miAdministradorDeControles.CargarControlsXPaciente(idpaciente)

    End Function

    ''' <summary>
    ''' Both dates are forwarded unchecked, and their order and inclusiveness are up to the manager.
    ''' </summary>
    Public Function CargarControlesEntreFechas(ByVal fechaDesde As Date, ByVal fechaHasta As Date) As ArrayList
        Return miAdministradorDeControles.CargarControlesEntreFechas(fechaDesde, fechaHasta)
    End Function

#End Region

#Region "Administrador de CuentaCorriente"
    ''' <summary>
    ''' Patient accounts. Members with the same names further down take CuentaCorrienteLaboratorio
    ''' and are sent to the laboratory manager instead.
    ''' </summary>
    Public Function CargarCuentaCorrienteXPaciente(ByVal unPaciente As Paciente) As CuentaCorriente
        Return miAdministradorDeCuentasCorrientes.CargarCuentaCorrienteXPaciente(unPaciente)
    End Function

    ''' <summary>
    ''' Adding needs the Odontologo but, unlike modify and delete, no verificacion flag.
    ''' </summary>
    Public Function AgregarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal unMovimiento As Movimiento, ByVal unOdontologo As Odontologo) As Boolean
        Return miAdministradorDeCuentasCorrientes.AgregarMovimientoACuentaCorriente(unaCuenta, unMovimiento, unOdontologo)
    End Function
    ''' <summary>
    ''' One of a pair of overloads. A CuentaCorriente argument selects this one, and the compiler
    ''' picks at build time from the declared types.
    ''' </summary>
    Public Function ModificarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal unMovimiento As Movimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        Return miAdministradorDeCuentasCorrientes.ModificarMovimientoACuentaCorriente(unaCuenta, unMovimiento, unOdontologo, verificacion)
    End Function

    ''' <summary>
    ''' A CuentaCorriente argument selects this overload; the CuentaCorrienteLaboratorio version
    ''' below goes to a different manager.
    ''' </summary>
    Public Function EliminarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal unMovimiento As Movimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        Return miAdministradorDeCuentasCorrientes.EliminarMovimientoACuentaCorriente(unaCuenta, unMovimiento, unOdontologo, verificacion)
    End Function

    ''' <summary>
    ''' Returns the Movimiento with that id from inside the given account, as AdmCuentaCorriente
    ''' finds it.
    ''' </summary>
    Public Function CargarMovimientoXIdEnCuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal idMovimiento As Integer) As Movimiento
        Return miAdministradorDeCuentasCorrientes.CargarMovimientoXIdEnCuentaCorriente(unaCuenta, idMovimiento)
    End Function

    ''' <summary>
    ''' Overloaded with the laboratory version below, and the declared type of unaCuenta decides
    ''' which account manager gets emptied.
    ''' </summary>
    Public Function VaciarCuenta(ByVal unaCuenta As CuentaCorriente) As Boolean
        Return miAdministradorDeCuentasCorrientes.VaciarCuenta(unaCuenta)
    End Function

    Public Function CargarInformeCuentaCorrienteXPaciente(ByVal idPaciente As Integer) As DataSet
        Return miAdministradorDeCuentasCorrientes.CargarInformeCuentaCorrienteXPaciente(idPaciente)
    End Function

    ''' <summary>
    ''' This laboratory report is served by the patient account manager.
    ''' CargarInformeCuentaCorrienteXLaboratorio below uses the laboratory account manager instead.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteXIdLaboratorios(ByVal idLaboratorio As Integer) As DataSet
        Return miAdministradorDeCuentasCorrientes.CargarInformeCuentaCorrienteXIdLaboratorios(idLaboratorio)
    End Function

#End Region

#Region "Administrador de CuentaCorrienteLaboratorio"
    ''' <summary>
    ''' Laboratory accounts. Every member here forwards to miAdmCuentaCorrienteLAboratorio.
    ''' </summary>
    Public Function CargarCuentaCorrienteXLaboratorio(ByVal unLaboratorio As Laboratorio) As CuentaCorrienteLaboratorio
        Return miAdmCuentaCorrienteLAboratorio.CargarCuentaCorrienteXLaboratorio(unLaboratorio)
    End Function

    ''' <summary>
    ''' Like the patient version, adding takes an Odontologo but no verificacion flag.
    ''' </summary>
    Public Function AgregarMovimientoACuentaCorrienteLaboratorio(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unMovimiento As MovimientoLaboratorio, ByVal unOdontologo As Odontologo) As Boolean
        Return miAdmCuentaCorrienteLAboratorio.AgregarMovimientoACuentaCorrienteLaboratorio(unaCuenta, unMovimiento, unOdontologo)
    End Function
    ''' <summary>
    ''' Shares its name with the patient overload above. Passing a CuentaCorrienteLaboratorio and a
    ''' MovimientoLaboratorio selects this one.
    ''' </summary>
    Public Function ModificarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unMovimiento As MovimientoLaboratorio, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        Return miAdmCuentaCorrienteLAboratorio.ModificarMovimientoACuentaCorriente(unaCuenta, unMovimiento, unOdontologo, verificacion)
    End Function

    ''' <summary>
    ''' Selected by the laboratory argument types; the manager method name is the same as the
    ''' patient one, but it runs on a different object.
    ''' </summary>
    Public Function EliminarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unMovimiento As MovimientoLaboratorio, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        Return miAdmCuentaCorrienteLAboratorio.EliminarMovimientoACuentaCorriente(unaCuenta, unMovimiento, unOdontologo, verificacion)
    End Function

    ''' <summary>
    ''' Returns a MovimientoLaboratorio rather than a Movimiento, which is how overload resolution
    ''' keeps the two account kinds apart.
    ''' </summary>
    Public Function CargarMovimientoXIdEnCuentaCorriente(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal idMovimiento As Integer) As MovimientoLaboratorio
        Return miAdmCuentaCorrienteLAboratorio.CargarMovimientoXIdEnCuentaCorriente(unaCuenta, idMovimiento)
    End Function

    ''' <summary>
    ''' Empties the laboratory account through its own manager, separate from the CuentaCorriente
    ''' overload.
    ''' </summary>
    Public Function VaciarCuenta(ByVal unaCuenta As CuentaCorrienteLaboratorio) As Boolean
        Return miAdmCuentaCorrienteLAboratorio.VaciarCuenta(unaCuenta)
    End Function

    ''' <summary>
    ''' Takes the laboratory id and asks AdmCuentaCorrienteLaboratorio for the report.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteXLaboratorio(ByVal idLaboratorio As Integer) As DataSet
        Return miAdmCuentaCorrienteLAboratorio.CargarInformeCuentaCorrienteXLaboratorio(idLaboratorio)
    End Function
#End Region

#Region "Administrade de Diente"

    ''' <summary>
    ''' For Diente only modify, list and MultipleInsert are exposed; there is no single create or
    ''' delete here.
    ''' </summary>
    Public Function ModificarDiente(ByVal unDiente As Diente) As Boolean
        Return miAdministradorDeDientes.ModificarDiente(unDiente)
    End Function

    ''' <summary>
    ''' Loads all Diente records the manager finds for the patient id.
    ''' </summary>
    Public Function CargarDientesXPaciente(ByVal IdPaciente As Integer) As ArrayList
        Return miAdministradorDeDientes.CargarDientesXPaciente(IdPaciente)
    End Function

    ''' <summary>
    ''' Takes only the patient id, and what rows it inserts is decided by AdmDiente. Being a Sub, it
    ''' reports no result.
    ''' </summary>
    Public Sub MultipleInsert(ByVal idPaciente As Integer)
        miAdministradorDeDientes.MultipleInsert(idPaciente)
    End Sub
#End Region

#Region "Administrador de Espacialidad"
    ''' <summary>
    ''' Especialidad operations follow the usual save, modify, delete and load pattern.
    ''' </summary>
    Public Function GuardarEspecialidad(ByVal unEspecialidad As Especialidad) As Boolean
        Return miAdministradorDeEspecialidades.GuardarEspecialidad(unEspecialidad)
    End Function

    Public Function ModificarEspecialidad(ByVal unEspecialidad As Especialidad) As Boolean
        Return miAdministradorDeEspecialidades.ModificarEspecialidad(unEspecialidad)
    End Function

    Public Function EliminarEspecialidad(ByVal unEspecialidad As Especialidad) As Boolean
        Return miAdministradorDeEspecialidades.EliminarEspecialidad(unEspecialidad)
    End Function

    Public Function CargarEspecialidades() As ArrayList
        Return miAdministradorDeEspecialidades.CargarEspecialidades()
    End Function
#End Region

#Region "Adminsitrador de Foto"
    ''' <summary>
    ''' Foto persistence goes to AdmFoto, as do the encode and decode calls below.
    ''' </summary>
    Public Function GuardarFoto(ByVal unaFoto As Foto) As Boolean
        Return miAdministradorDeFotos.GuardarFoto(unaFoto)

    End Function

    Public Function ModificarFoto(ByVal unaFoto As Foto) As Boolean
        Return miAdministradorDeFotos.ModificarFoto(unaFoto)

    End Function

    Public Function EliminarFoto(ByVal unaFoto As Foto) As Boolean
        Return miAdministradorDeFotos.EliminarFoto(unaFoto)

    End Function

    Public Function CargarFotos() As ArrayList
        Return miAdministradorDeFotos.CargarFotos()

    End Function
    ''' <summary>
    ''' Filters by patient id, while CargarFotos above loads without a filter.
    ''' </summary>
    Public Function CargarFotoXIdPaciente(ByVal IdPaciente As Integer) As ArrayList
        Return miAdministradorDeFotos.CargarFotoXIdPaciente(IdPaciente)
    End Function


    ''' <summary>
    ''' Calls the manager's Condificar with a Bitmap and returns a String. This photo pair is the
    ''' only place Bitmap, and so System.Drawing, is used.
    ''' </summary>
    Public Function CondificarFoto(ByVal foto As Bitmap) As String
        Return miAdministradorDeFotos.Condificar(foto)

    End Function

    ''' <summary>
    ''' The counterpart call: takes a String and returns a Bitmap via the manager's Decodificar.
    ''' </summary>
    Public Function DecodificarFoto(ByVal foto As String) As Bitmap
        Return miAdministradorDeFotos.Decodificar(foto)

    End Function

#End Region

#Region "Administrador de Horario"
    ''' <summary>
    ''' Horario operations go to AdmHorario, and the Boolean results are the manager's.
    ''' </summary>
    Public Function GuardarHorario(ByVal unHorario As Horario) As Boolean
        Return miAdministradorDeHorarios.GuardarHorario(unHorario)
    End Function

    Public Function ModificarHorario(ByVal unHorario As Horario) As Boolean
        Return miAdministradorDeHorarios.ModificarHorario(unHorario)
    End Function

    Public Function EliminarHorario(ByVal unHorario As Horario) As Boolean
        Return miAdministradorDeHorarios.EliminarHorario(unHorario)
    End Function

    ''' <summary>
    ''' horaDesde is a String, so its format must be one AdmHorario can read. intervalo is forwarded
    ''' unchecked, including zero or negative values.
    ''' </summary>
    Public Function CargarHorariosDisponibles(ByVal unOdontologo As Odontologo, ByVal fecha As Date, ByVal horaDesde As String, ByVal intervalo As Integer) As ArrayList
        Return miAdministradorDeHorarios.CargarHorariosDisponibles(unOdontologo, fecha, horaDesde, intervalo)
    End Function
    ''' <summary>
    ''' Takes and returns a time as a String; the adjustment rule is entirely the manager's.
    ''' </summary>
    Public Function AjustarYRedondiarHorarios(ByVal hora As String) As String
        Return miAdministradorDeHorarios.AjustarYRedondiarHorarios(hora)
    End Function

    ''' <summary>
    ''' Uses a plain id here, while CargarHorariosDisponibles takes the Odontologo object.
    ''' </summary>
    Public Function CargarHorariosXOdontologo(ByVal idOdontologo As Integer) As ArrayList
        Return miAdministradorDeHorarios.CargarHorariosXOdontologo(idOdontologo)
    End Function


    ''' <summary>
    ''' Takes no arguments, so the list of days comes wholly from the manager.
    ''' </summary>
    Public Function cargarDias() As ArrayList
        Return miAdministradorDeHorarios.cargarDias()
    End Function

#End Region

#Region "Administrador de Laboratorio"

    ''' <summary>
    ''' Laboratorio operations go to AdmLaboratorio. Laboratory accounts use their own manager,
    ''' further up.
    ''' </summary>
    Public Function GuardarLaboratorio(ByVal unLaboratorio As Laboratorio) As Boolean
        Return miAdministradorDeLaboratorios.GuardarLaboratorio(unLaboratorio)
    End Function

    Public Function ModificarLaboratorio(ByVal unLaboratorio As Laboratorio) As Boolean
        Return miAdministradorDeLaboratorios.ModificarLaboratorio(unLaboratorio)
    End Function

    Public Function EliminarLaboratorio(ByVal unLaboratorio As Laboratorio) As Boolean
        Return miAdministradorDeLaboratorios.EliminarLaboratorio(unLaboratorio)
    End Function

    Public Function CargarLaboratorios() As ArrayList
        Return miAdministradorDeLaboratorios.CargarLaboratorios()
    End Function

    ''' <summary>
    ''' Single lookup by id. What comes back for an unknown id is up to the manager.
    ''' </summary>
    Public Function CargarLaboratorioXid(ByVal idLaboratorio As Integer) As Laboratorio
        Return miAdministradorDeLaboratorios.CargarLaboratorioXid(idLaboratorio)
    End Function

#End Region

#Region "Administrador de Nota"
    ''' <summary>
    ''' Nota operations follow the same save, modify, delete and load pattern.
    ''' </summary>
    Public Function GuardarNota(ByVal unaNota As Nota) As Boolean
        Return miAdministradorDeNotas.GuardarNota(unaNota)
    End Function

    Public Function ModificarNota(ByVal unaNota As Nota) As Boolean
        Return miAdministradorDeNotas.ModificarNota(unaNota)
    End Function

    Public Function EliminarNota(ByVal unaNota As Nota) As Boolean
        Return miAdministradorDeNotas.EliminarNota(unaNota)
    End Function

    Public Function CargarNotas() As ArrayList
        Return miAdministradorDeNotas.CargarNotas()
    End Function
    ''' <summary>
    ''' Returns the notes tied to a user id, as an ArrayList.
    ''' </summary>
    Public Function CargarNotaXIdUsuario(ByVal idUsuario As Integer) As ArrayList
        Return miAdministradorDeNotas.CargarNotaXIdUsuario(idUsuario)
    End Function

#End Region

#Region "Administrador de Moneda"
    ''' <summary>
    ''' Moneda operations. The Moneda objects returned here are the kind GetTotalCaja expects.
    ''' </summary>
    Public Function GuardarMoneda(ByVal unMoneda As Moneda) As Boolean
        Return miAdministradorDeMonedas.GuardarMoneda(unMoneda)
    End Function

    Public Function ModificarMoneda(ByVal unMoneda As Moneda) As Boolean
        Return miAdministradorDeMonedas.ModificarMoneda(unMoneda)
    End Function

    Public Function EliminarMoneda(ByVal unMoneda As Moneda) As Boolean
        Return miAdministradorDeMonedas.EliminarMoneda(unMoneda)
    End Function

    Public Function CargarMonedas() As ArrayList
        Return miAdministradorDeMonedas.CargarMonedas()
    End Function
#End Region

#Region "Administrador de Movimiento"
    ''' <summary>
    ''' Only queries on Movimiento are exposed here; changes go through the account managers.
    ''' </summary>
    Public Function CargarMovimientosXCuentaCorriente(ByVal unaCuenta As CuentaCorriente) As ArrayList
        Return miAdministradorDeMovimientos.CargarMovimientosXCuentaCorriente(unaCuenta)
    End Function
    ''' <summary>
    ''' The clinical history comes from the movement manager, keyed by patient id.
    ''' </summary>
    Public Function CargarHistoriaClinicaXPaciente(ByVal idPaciente As Integer) As ArrayList
        Return miAdministradorDeMovimientos.CargarHistoriaClinicaXPaciente(idPaciente)
    End Function

    ''' <summary>
    ''' Mirrors CargarCajaMovimientosXEspecialidad but runs on account movements rather than cash
    ''' movements.
    ''' </summary>
    Public Function CargarMovimientosXEspecialidad(ByVal idEspecialidad As Integer) As ArrayList
        Return miAdministradorDeMovimientos.CargarMovimientosXEspecialidad(idEspecialidad)
    End Function

#End Region

#Region "Administrador de Odontologo"

    ''' <summary>
    ''' System.Boolean is the same type as Boolean. The different spelling changes nothing for
    ''' callers.
    ''' </summary>
    Public Function GuardarOdontologo(ByVal unOdontologo As Odontologo) As System.Boolean
        Return miAdministradorDeOdontologos.GuardarOdontologo(unOdontologo)
    End Function

    Public Function ModificarOdontologo(ByVal unOdontologo As Odontologo) As System.Boolean
        Return miAdministradorDeOdontologos.ModificarOdontologo(unOdontologo)
    End Function

    Public Function EliminarOdontologo(ByVal unOdontologo As Odontologo) As System.Boolean
        Return miAdministradorDeOdontologos.EliminarOdontologo(unOdontologo)
    End Function

    Public Function CargarOdontologos() As ArrayList
        Return miAdministradorDeOdontologos.CargarOdontologos()
    End Function

    ''' <summary>
    ''' The manager method's name differs from this one only in case (CargarOdontologoXid), which
    ''' Visual Basic treats as the same name.
    ''' </summary>
    Public Function CargarOdontologoXId(ByVal idOdontologo As Integer) As Odontologo
        Return miAdministradorDeOdontologos.CargarOdontologoXid(idOdontologo)
    End Function
    ''' <summary>
    ''' Finds the Odontologo linked to a user id, which lets a logged-in Usuario be mapped to its
    ''' Odontologo.
    ''' </summary>
    Public Function CargarOdontologoXUsuario(ByVal idUsuario As Integer) As Odontologo
        Return miAdministradorDeOdontologos.CargarOdontologoXUsuario(idUsuario)
    End Function


    ''' <summary>
    ''' horaDesde is ByRef. If the manager's matching parameter is also ByRef, any value it writes
    ''' there comes back to the caller's variable. Fecha and fecha name the same parameter.
    ''' </summary>
    Public Function HorarioDisponibleXOdontologo(ByVal unOdontologo As Odontologo, ByVal fecha As Date, ByRef horaDesde As String, ByVal horaHasta As String) As System.Boolean
        Return miAdministradorDeOdontologos.HorarioDisponibleXOdontologo(unOdontologo, Fecha, horaDesde, horaHasta)
    End Function


    ''' <summary>
    ''' Returns a String time for the given day. The facade does not parse or check it.
    ''' </summary>
    Public Function cargarMayorHoraHastaLaboralXOdontologo(ByVal unOdontologo As Odontologo, ByVal fecha As Date) As String
        Return miAdministradorDeOdontologos.cargarMayorHoraHastaLaboralXOdontologo(unOdontologo, fecha)
    End Function

    ''' <summary>
    ''' The misspelling in the name is kept to match the manager method it calls.
    ''' </summary>
    Public Function cargarMenorHoraDesdeLaboralXOdongologo(ByVal unodontologo As Odontologo, ByVal Fecha As Date) As String
        Return miAdministradorDeOdontologos.cargarMenorHoraDesdeLaboralXOdongologo(unodontologo, Fecha)
    End Function

    ''' <summary>
    ''' The list to search is supplied by the caller, together with the id to match.
    ''' </summary>
    Public Function BuscarOdontologoEnLista(ByVal lista As ArrayList, ByVal IdOdontologo As Integer) As Odontologo
        Return miAdministradorDeOdontologos.BuscarOdontologoEnLista(lista, IdOdontologo)
    End Function

#End Region

#Region "Administrador de Paciente"
    ''' <summary>
    ''' Paciente operations go to AdmPaciente, and the Boolean results are the manager's.
    ''' </summary>
    Public Function GuardarPaciente(ByVal unPaciente As Paciente) As System.Boolean
        Return miAdministradorDePacientes.GuardarPaciente(unPaciente)
    End Function

    Public Function ModificarPaciente(ByVal unPaciente As Paciente) As System.Boolean
        Return miAdministradorDePacientes.ModificarPaciente(unPaciente)
    End Function

    Public Function EliminarPaciente(ByVal unPaciente As Paciente) As System.Boolean
        Return miAdministradorDePacientes.EliminarPaciente(unPaciente)
    End Function


    Public Function CargarPacientes() As ArrayList
        Return miAdministradorDePacientes.CargarPacientes()
    End Function

    ''' <summary>
    ''' The three list loads here filter by convenio, by odontologo or not at all, all through the
    ''' same manager.
    ''' </summary>
    Public Function CargarPacientesXConvenio(ByVal idConvenio As Integer) As ArrayList
        Return miAdministradorDePacientes.CargarPacientesXConvenio(idConvenio)
    End Function

    Public Function CargarPacientesXOdontologo(ByVal idOdontologo As Integer) As ArrayList
        Return miAdministradorDePacientes.CargarPacientesXOdontologo(idOdontologo)
    End Function

    Public Function CargarPacienteXId(ByVal idPaciente As Integer) As Paciente
        Return miAdministradorDePacientes.CargarPacienteXId(idPaciente)
    End Function
    ''' <summary>
    ''' Lookup by two strings, nombre and apellido, passed as given with no trimming or case change.
    ''' </summary>
    Public Function CargarPacienteXNombreYApellido(ByVal nombre As String, ByVal apellido As String) As Paciente
        Return miAdministradorDePacientes.CargarPacienteXNombreYApellido(nombre, apellido)
    End Function
    ''' <summary>
    ''' The cedula is a String, so its exact format, with or without separators, must match what the
    ''' manager compares against.
    ''' </summary>
    Public Function CargarPacienteXCedula(ByVal ci As String) As Paciente
        Return miAdministradorDePacientes.CargarPacienteXCedula(ci)
    End Function

    ''' <summary>
    ''' Takes the list to search from the caller, as BuscarOdontologoEnLista does for dentists.
    ''' </summary>
    Public Function BuscarPacienteEnLista(ByVal lista As ArrayList, ByVal IdPAciente As Integer) As Paciente
        Return miAdministradorDePacientes.BuscarPacienteEnLista(lista, IdPAciente)
    End Function

    ''' <summary>
    ''' Takes an idCita plus two caller-supplied lists, one of cita-patient pairs and one of
    ''' patients, and lets the manager pick the Paciente from them.
    ''' </summary>
    Public Function BuscarPaciente(ByVal idCita As Integer, ByVal ListaCitaPaciente As ArrayList, ByVal listaPacientes As ArrayList) As Paciente
        Return miAdministradorDePacientes.BuscarPaciente(idCita, ListaCitaPaciente, listaPacientes)
    End Function

#End Region

#Region "Administrador de recordatorios"

    ''' <summary>
    ''' Recordatorio queries are keyed by a single Date. This one and the error variant below call
    ''' different manager methods.
    ''' </summary>
    Public Function CargarRecordatoriosSMSXFecha(ByVal fecha As Date) As ArrayList
        Return miAdministradorDeRecordatorios.CargarRecordatoriosSMSXFecha(fecha)
    End Function
    Public Function CargarRecordatoriosErrorSMSXFecha(ByVal fecha As Date) As ArrayList
        Return miAdministradorDeRecordatorios.CargarRecordatoriosErrorSMSXFecha(fecha)
    End Function

    ''' <summary>
    ''' Saves one Recordatorio. No modify or delete is exposed for reminders.
    ''' </summary>
    Public Function GuardarRecordatorio(ByVal unRecordatorio As Recordatorio) As Boolean
        Return miAdministradorDeRecordatorios.GuardarRecordatorio(unRecordatorio)
    End Function

    ''' <summary>
    ''' Report DataSet for text messages on the given fecha.
    ''' </summary>
    Public Function CargarInformeMensajeDeTexto(ByVal fecha As Date) As DataSet
        Return miAdministradorDeRecordatorios.CargarInformeMensajeDeTexto(fecha)
    End Function

#End Region

#Region "Administrador de TipoUsuario"

    ''' <summary>
    ''' TipoUsuario is read-only through the facade: one list call and two lookups.
    ''' </summary>
    Public Function CargarTipoUsuario() As ArrayList
        Return miAdministradorDeTipoUsuario.CargarTipoUsuario()
    End Function
    ''' <summary>
    ''' The manager method name differs only in case, which Visual Basic ignores.
    ''' </summary>
    Public Function CargarTipoUsuarioXNombre(ByVal nombre As String) As TipoUsuario
        Return miAdministradorDeTipoUsuario.CargarTipoUsuarioXnombre(nombre)
    End Function
    Public Function CargarTipoUsuarioXid(ByVal idTipoUsuario As Integer) As TipoUsuario
        Return miAdministradorDeTipoUsuario.cargarTipoUsuarioXid(idTipoUsuario)
    End Function
#End Region

#Region "Administrador de Trabajo"
    ''' <summary>
    ''' Trabajo operations go to AdmTrabajo. The mark-as calls below forward to differently named
    ''' manager methods.
    ''' </summary>
    Public Function GuardarTrabajo(ByVal unTrabajo As Trabajo) As Boolean
        Return miAdministradorDeTrabajos.GuardarTrabajo(unTrabajo)
    End Function

    ''' <summary>
    ''' validacion is passed through, and its effect is decided by the manager.
    ''' </summary>
    Public Function ModificarTrabajo(ByVal unTrabajo As Trabajo, ByVal validacion As Boolean) As Boolean
        Return miAdministradorDeTrabajos.ModificarTrabajo(unTrabajo, validacion)
    End Function

    Public Function EliminarTrabajo(ByVal unTrabajo As Trabajo) As Boolean
        Return miAdministradorDeTrabajos.EliminarTrabajo(unTrabajo)
    End Function

    Public Function CargarTrabajos() As ArrayList
        Return miAdministradorDeTrabajos.CargarTrabajos()
    End Function

    ''' <summary>
    ''' Forwards to the manager's MarcarComoPago. agregarACuenta is a flag the manager interprets.
    ''' </summary>
    Public Function MarcarTrabajoComoPago(ByVal unTrabajo As Trabajo, ByVal agregarACuenta As Boolean) As Boolean
        Return miAdministradorDeTrabajos.MarcarComoPago(unTrabajo, agregarACuenta)
    End Function

    ''' <summary>
    ''' Forwards to MarcarComoFinalizado, with only the Trabajo object.
    ''' </summary>
    Public Function MarcarTrabajoComoFinalizado(ByVal unTrabajo As Trabajo) As Boolean
        Return miAdministradorDeTrabajos.MarcarComoFinalizado(unTrabajo)
    End Function

    ''' <summary>
    ''' Takes the Paciente object, not an id, unlike most of the per-patient loads above.
    ''' </summary>
    Public Function CargarTrabajosXPaciente(ByVal unPaciente As Paciente) As ArrayList
        Return miAdministradorDeTrabajos.CargarTrabajosXPaciente(unPaciente)
    End Function
#End Region

#Region "Administrador de Usuario"

    ''' <summary>
    ''' Usuario operations go to AdmUsuario, and the Boolean results are the manager's.
    ''' </summary>
    Public Function GuardarUsuario(ByVal unUsuario As Usuario) As Boolean
        Return miAdministradorDeUsuarios.GuardarUsuario(unUsuario)
    End Function

    Public Function ModificarUsuario(ByVal unUsuario As Usuario) As Boolean
        Return miAdministradorDeUsuarios.ModificarUsuario(unUsuario)
    End Function

    Public Function EliminarUsuario(ByVal unUsuario As Usuario) As Boolean
        Return miAdministradorDeUsuarios.EliminarUsuario(unUsuario)
    End Function

    Public Function CargarUsuarios() As ArrayList
        Return miAdministradorDeUsuarios.CargarUsuarios()
    End Function

    ''' <summary>
    ''' tipo is an Integer id, while CargarTipoUsuarioXNombre looks types up by name.
    ''' </summary>
    Public Function CargarUsuarioXTipo(ByVal tipo As Integer) As ArrayList
        Return miAdministradorDeUsuarios.CargarUsuarioXTipo(tipo)
    End Function

    Public Function CargarUsuarioXId(ByVal idUsuario As Integer) As Usuario
        Return miAdministradorDeUsuarios.cargarUsuarioXid(idUsuario)
    End Function

    ''' <summary>
    ''' Lookup by login name, separate from Login below, which also takes the password.
    ''' </summary>
    Public Function CargarUsuarioXNombreUsuario(ByVal nombreUsuario As String) As Usuario
        Return miAdministradorDeUsuarios.CargarUsuarioXNombreUsuario(nombreUsuario)
    End Function

    ''' <summary>
    ''' The password is passed as given. How a failed login is signalled in the returned Usuario is
    ''' up to the manager.
    ''' </summary>
    Public Function Login(ByVal nombreUsuario As String, ByVal password As String) As Usuario
        Return miAdministradorDeUsuarios.Login(nombreUsuario, password)
    End Function
    ''' <summary>
    ''' Same arguments as Login but a different manager method.
    ''' </summary>
    Public Function LoginConfig(ByVal nombreUsuario As String, ByVal password As String) As Usuario
        Return miAdministradorDeUsuarios.LoginConfig(nombreUsuario, password)
    End Function

#End Region

#Region "Administrador de MovimientoLaboratorio"
    ''' <summary>
    ''' Laboratory movement queries go to AdmMovimientoLaboratorio.
    ''' </summary>
    Public Function CargarMovimientosXCuentaCorrienteLaboratorio(ByVal unaCuenta As CuentaCorrienteLaboratorio) As ArrayList
        Return miAdmMovimientoLaboratorio.CargarMovimientosXCuentaCorrienteLaboratorio(unaCuenta)
    End Function

    Public Function CargarMovimientosXEspecialidadLab(ByVal idEspecialidad As Integer) As ArrayList
        Return miAdmMovimientoLaboratorio.CargarMovimientosXEspecialidadLab(idEspecialidad)
    End Function
    ''' <summary>
    ''' Returns an ArrayList, so a single Trabajo may map to several laboratory movements.
    ''' </summary>
    Public Function BuscarMovimientoXTrabajo(ByVal unTrabajo As Trabajo) As ArrayList
        Return miAdmMovimientoLaboratorio.BuscarMovimientoXTrabajo(unTrabajo)
    End Function

#End Region
#Region "Administrador de Plan"
    ''' <summary>
    ''' The plural in the name is kept to match the manager method. The lookup takes a plain id.
    ''' </summary>
    Public Function CargarPlansXId(ByVal id As Integer) As Plan
        Return miAdministradorDePlanes.CargarPlansXId(id)
    End Function
    ''' <summary>
    ''' Loads every Plan the manager returns, as an untyped ArrayList.
    ''' </summary>
    Public Function CargarPlanes() As ArrayList
        Return miAdministradorDePlanes.CargarPlanes()
    End Function

#End Region

End Class
