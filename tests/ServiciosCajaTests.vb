Imports Dominio
Imports Servicios

''' <summary>
''' Caja del mes y laboratorios (trabajos y cuenta corriente), por Fachada.instancia como la llaman
''' IUCaja, IUTrabajosLaboratorio, IUCuentaLaboratio e IUAgregarMovimientoLaboratorio.
''' </summary>
Public Class ServiciosCajaTests
    Public Sub New()
        ' xUnit builds a new instance of the class for every test, so Entorno.Preparar runs once
        ' before each test method.
        Entorno.Preparar()
    End Sub

#Region "Trabajos"

    ''' <summary>
    ''' Abrir el mes, ingresos y egresos en dos monedas, totales, cambio y baja de un movimiento,
    ''' cierre.
    ''' </summary>
    <Fact>
    Public Sub CajaDelMesSeAbreTotalizaPorMonedaYSeCierra()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim mes As Integer = Date.Today.Month
            Dim anio As Integer = Date.Today.Year
            ' The caja is saved and then read back by month, year and dentist, so the rest of the
            ' test works with the stored copy and its id.
            Fachada.instancia.GuardarCaja(New Caja(mes, anio, Caja.ABIERTA, unOdontologo))
            Dim unaCaja As Caja = Fachada.instancia.CargarCajaXMesAño(mes, anio, unOdontologo)
            Assert.Equal(Caja.ABIERTA, unaCaja.PEstado)

            ' These three movements are 100 in and 30 out in pesos, plus 10 in dollars, all under
            ' General. The totals below are computed from them.
            Dim consulta As New CajaMovimiento("Consulta", Date.Today, 100, CajaMovimiento.INGRESO, unaCaja, Pesos, General)
            Dim materiales As New CajaMovimiento("Materiales", Date.Today, 30, CajaMovimiento.EGRESO, unaCaja, Pesos, General)
            Fachada.instancia.AgregarMovimientoACaja(unaCaja, consulta)
            Fachada.instancia.AgregarMovimientoACaja(unaCaja, materiales)
            Fachada.instancia.AgregarMovimientoACaja(unaCaja, New CajaMovimiento("Implante", Date.Today, 10, CajaMovimiento.INGRESO, unaCaja, Dolares, General))

            ' The caja's movement list is filled from storage before any total is checked.
            unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja)
            ' The pesos total is 100 - 30 = 70. The 10 dollars are kept in their own total and do
            ' not mix into pesos.
            Assert.Equal(70D, Fachada.instancia.GetTotalCaja(unaCaja, Pesos))
            Assert.Equal(10D, Fachada.instancia.GetTotalCaja(unaCaja, Dolares))
            ' With the same movements, the per-specialty total for General in pesos is expected to
            ' be 100. That is the ingreso alone, whereas the overall pesos total above nets out
            ' the 30 egreso.
            Assert.Equal(100D, Fachada.instancia.GetTotalCajaXEspecialidad(unaCaja, Pesos, General, 0))
            ' The report is a DataSet, and the first row of its CAJAS table must carry this caja's
            ' id.
            Assert.Equal(unaCaja.PIdCaja, CInt(Fachada.instancia.CargarInformeCaja(unaCaja, 0).Tables("CAJAS").Rows(0)("IdCaja")))

            Dim cambio As New CajaMovimiento("Consulta", Date.Today, 120, CajaMovimiento.INGRESO, unaCaja, Pesos, General)
            ' Copying the id makes cambio replace consulta in storage instead of adding a fourth
            ' movement. Only the amount changes, from 100 to 120.
            cambio.PIdCajaMovimiento = consulta.PIdCajaMovimiento
            Fachada.instancia.ModificarMovimientoACaja(unaCaja, cambio, unOdontologo, True)
            ' The movement to delete is fetched by id from this caja before it is passed in.
            Fachada.instancia.EliminarMovimientoACaja(unaCaja, Fachada.instancia.CargarCajaMovimientoXIdEnCaja(unaCaja, materiales.PIdCajaMovimiento), unOdontologo, True)
            ' This check runs on the list loaded before the change. It passes only if modifying
            ' and deleting also update the caja's in-memory list, leaving 120 in and nothing out.
            Assert.Equal(120D, Fachada.instancia.GetTotalCaja(unaCaja, Pesos))
            unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja)
            ' Read again from storage, the total must still be 120, so both the change and the
            ' deletion were persisted.
            Assert.Equal(120D, Fachada.instancia.GetTotalCaja(unaCaja, Pesos))
            ' CargarCajaMovimientosXFecha takes only a month and a year, so its result is not
            ' limited to this dentist. Contains checks only that the edited movement is among
            ' them.
            Assert.Contains(consulta.PIdCajaMovimiento, Fachada.instancia.CargarCajaMovimientosXFecha(mes, anio).Cast(Of CajaMovimiento).Select(Function(m) m.PIdCajaMovimiento))

            Fachada.instancia.CambiarEstadoCaja(unaCaja, Caja.CERRADA)
            ' The closed state is read from a fresh load, not from unaCaja.
            Assert.Equal(Caja.CERRADA, Fachada.instancia.CargarCajaXMesAño(mes, anio, unOdontologo).PEstado)
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' El trabajo carga su costo a la cuenta del laboratorio; pagarlo saca el costo de la caja y
    ''' salda la cuenta; finalizarlo y borrarlo. En la cuenta se agrega además un movimiento suelto.
    ''' </summary>
    <Fact>
    Public Sub TrabajoDeLaboratorioSeCargaPagaFinalizaYBorra()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Dim unLaboratorio As Laboratorio = NuevoLaboratorio()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            Dim unaCaja As Caja = NuevaCaja(unOdontologo)
            Assert.Equal(unLaboratorio.PNombre, Fachada.instancia.CargarLaboratorioXid(unLaboratorio.PIdLaboratorio).ToString)
            ' The lab account is loaded once here, and its PMovimientos is reassigned from storage
            ' each time a balance is checked.
            Dim cuenta As CuentaCorrienteLaboratorio = Fachada.instancia.CargarCuentaCorrienteXLaboratorio(unLaboratorio)

            Dim unTrabajo As New Trabajo(unLaboratorio, unPaciente, "Corona", 200, Pesos, Date.Today, Date.Today.AddDays(7), Trabajo.PEENDIENTE, False, unOdontologo)
            Fachada.instancia.GuardarTrabajo(unTrabajo)
            cuenta.PMovimientos = Fachada.instancia.CargarMovimientosXCuentaCorrienteLaboratorio(cuenta)
            ' Saving the job posts its 200 cost to the lab account as a peso balance of -200.
            ' Exactly one account movement is linked to the job.
            Assert.Equal(-200D, cuenta.GetSaldo(Pesos))
            Assert.Single(Fachada.instancia.BuscarMovimientoXTrabajo(unTrabajo))

            ' Paying writes a 200 egreso into this dentist's caja and brings the lab account's
            ' peso balance back to 0. Single shows nothing else was added to that caja.
            Fachada.instancia.MarcarTrabajoComoPago(unTrabajo, True)
            Dim egreso As CajaMovimiento = Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja).Cast(Of CajaMovimiento).Single()
            Assert.Equal(CajaMovimiento.EGRESO, egreso.PTipoMovimiento)
            Assert.Equal(200D, egreso.PMonto)
            cuenta.PMovimientos = Fachada.instancia.CargarMovimientosXCuentaCorrienteLaboratorio(cuenta)
            Assert.Equal(0D, cuenta.GetSaldo(Pesos))
            ' A second payment of the same job is expected to be refused with this text.
            Assert.Equal("El trabajo ya fue pagado.", Mensaje(Sub() Fachada.instancia.MarcarTrabajoComoPago(unTrabajo, True)))

            Fachada.instancia.MarcarTrabajoComoFinalizado(unTrabajo)
            ' After finalizing, the job reloaded by patient is both paid and FINALIZADO.
            Dim cargado As Trabajo = Fachada.instancia.CargarTrabajosXPaciente(unPaciente).Cast(Of Trabajo).Single()
            Assert.True(cargado.PPago)
            Assert.Equal(Trabajo.FINALIZADO, cargado.PEstado)

            ' A loose movement with 15 in its last amount argument gives -15 in dollars, a balance
            ' kept apart from pesos.
            Fachada.instancia.AgregarMovimientoACuentaCorrienteLaboratorio(cuenta, New MovimientoLaboratorio(cuenta, Dolares, "Ajuste", Date.Today, 0, 15), unOdontologo)
            Assert.Equal(-15D, cuenta.GetSaldo(Dolares))
            ' The lab report is expected to list three rows for this laboratory at this point.
            Assert.Equal(3, Fachada.instancia.CargarInformeCuentaCorrienteXIdLaboratorios(unLaboratorio.PIdLaboratorio).Tables("MOVIMIENTOS_LABORATORIOS").Rows.Count)

            cargado.PLaboratorio = unLaboratorio
            cargado.POdontologo = unOdontologo
            ' Deleting the paid job is expected to undo all of it: the job, its linked account
            ' movement and the caja egress of its payment, as the three checks below require.
            Fachada.instancia.EliminarTrabajo(cargado)
            Assert.Empty(Fachada.instancia.CargarTrabajosXPaciente(unPaciente))
            Assert.Empty(Fachada.instancia.BuscarMovimientoXTrabajo(cargado))
            Assert.Empty(Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja))

            ' An unpaid job takes its charge with it.
            Dim pendiente As New Trabajo(unLaboratorio, unPaciente, "Perno", 80, Pesos, Date.Today, Date.Today.AddDays(7), Trabajo.PEENDIENTE, False, unOdontologo)
            Fachada.instancia.GuardarTrabajo(pendiente)
            Fachada.instancia.EliminarTrabajo(pendiente)
            cuenta.PMovimientos = Fachada.instancia.CargarMovimientosXCuentaCorrienteLaboratorio(cuenta)
            ' The list is reloaded first. A balance of 0 means the 80 charge went away with the
            ' job.
            Assert.Equal(0D, cuenta.GetSaldo(Pesos))
        Finally
            BorrarOdontologo(unOdontologo)
            BorrarLaboratorio(unLaboratorio)
        End Try
    End Sub

#End Region

#Region "Reglas"

    ''' <summary>
    ''' Desde la pantalla de caja, una caja cerrada no acepta cambios.
    ''' </summary>
    <Fact>
    Public Sub CajaCerradaNoAceptaMovimientos()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unaCaja As Caja = NuevaCaja(unOdontologo)
            Dim consulta As New CajaMovimiento("Consulta", Date.Today, 100, CajaMovimiento.INGRESO, unaCaja, Pesos, General)
            Fachada.instancia.AgregarMovimientoACaja(unaCaja, consulta)
            Fachada.instancia.CambiarEstadoCaja(unaCaja, Caja.CERRADA)
            ' The caja is reloaded after closing, so the object passed below carries the CERRADA
            ' state and its movements.
            unaCaja = Fachada.instancia.CargarCajaXMesAño(unaCaja.PMes, unaCaja.PAño, unOdontologo)
            unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja)

            Assert.Equal("No se puede agregar el movimiento,la caja se encuentra cerrada.", Mensaje(Sub() Fachada.instancia.AgregarMovimientoACaja(unaCaja, New CajaMovimiento("Otra", Date.Today, 5, CajaMovimiento.INGRESO, unaCaja, Pesos, General))))
            ' consulta is passed unchanged, so the refusal comes from the caja's state and not
            ' from any new amount.
            Assert.Equal("No se puede modificar el movimiento,la caja se encuentra cerrada.", Mensaje(Sub() Fachada.instancia.ModificarMovimientoACaja(unaCaja, consulta, unOdontologo, True)))
            Assert.Equal("No se puede eliminar el movimiento,la caja se encuentra cerrada.", Mensaje(Sub() Fachada.instancia.EliminarMovimientoACaja(unaCaja, consulta, unOdontologo, True)))
            ' The original 100 is still the only stored movement after the three refused calls.
            Assert.Equal(100D, Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja).Cast(Of CajaMovimiento).Single().PMonto)
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' El ingreso que vino de un pago de paciente lleva consigo el crédito de la cuenta: cambiarlo
    ''' o borrarlo en la caja lo cambia o lo borra en la cuenta.
    ''' </summary>
    <Fact>
    Public Sub IngresoDeUnPagoCambiaYSeBorraConElCreditoDeLaCuenta()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            Dim unaCaja As Caja = NuevaCaja(unOdontologo)
            ' The payment goes in through the patient's account. Its 30 credit is what creates the
            ' ingreso in the open caja.
            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, New Movimiento(cuenta, Pesos, "Pago", Date.Today, 0, 30, 0, General, False, False), unOdontologo)
            unaCaja.PCajaMovimientos = Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja)
            ' The new caja held nothing before, so its first movement is the ingreso that the
            ' payment produced.
            Dim ingreso As CajaMovimiento = unaCaja.PCajaMovimientos(0)

            ' The concept and date are kept, and the id is copied, so only the amount changes,
            ' from 30 to 45.
            Dim cambio As New CajaMovimiento(ingreso.PConcepto, ingreso.PFecha, 45, CajaMovimiento.INGRESO, unaCaja, Pesos, General)
            cambio.PIdCajaMovimiento = ingreso.PIdCajaMovimiento
            Fachada.instancia.ModificarMovimientoACaja(unaCaja, cambio, unOdontologo, True)
            ' The edit made in the caja is expected to reach the account, whose single movement
            ' now has 45 as its credit.
            Assert.Equal(45D, Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta).Cast(Of Movimiento).Single().PHaber)

            ' Deleting the ingreso from the caja is expected to delete the account credit too,
            ' leaving both lists empty.
            Fachada.instancia.EliminarMovimientoACaja(unaCaja, cambio, unOdontologo, True)
            Assert.Empty(Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta))
            Assert.Empty(Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja))
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' Un laboratorio con trabajos no se borra, aunque tenga más de uno.
    ''' </summary>
    <Fact>
    Public Sub LaboratorioConTrabajosNoSeBorra()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Dim unLaboratorio As Laboratorio = NuevoLaboratorio()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            ' Two jobs are saved on the same lab, so the refusal must hold with more than one
            ' related job.
            For Each descripcion As String In {"Corona", "Puente"}
                Fachada.instancia.GuardarTrabajo(New Trabajo(unLaboratorio, unPaciente, descripcion, 100, Pesos, Date.Today, Date.Today.AddDays(7), Trabajo.PEENDIENTE, False, unOdontologo))
            Next
            Assert.Equal("No se puede borrar el laboratorio. Se encuentra relacionado con al menos un trabajo de laboratorio.", Mensaje(Sub() Fachada.instancia.EliminarLaboratorio(unLaboratorio)))
            Assert.NotNull(Fachada.instancia.CargarLaboratorioXid(unLaboratorio.PIdLaboratorio))
        Finally
            BorrarOdontologo(unOdontologo)
            BorrarLaboratorio(unLaboratorio)
        End Try
        ' This is checked after cleanup, when the lab is expected to have been removed.
        Assert.Null(Fachada.instancia.CargarLaboratorioXid(unLaboratorio.PIdLaboratorio))
    End Sub

#End Region

End Class
