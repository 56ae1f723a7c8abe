Imports Dominio
Imports Servicios

''' <summary>
''' Ficha del paciente: alta, controles, cuenta corriente con sus saldos por moneda y cuotas, por
''' Fachada.instancia como los llaman IUABMPacientes, IUGestionPaciente y MDIPrinicipal.
''' </summary>
Public Class ServiciosPacientesTests
    Public Sub New()
        ' As in the other service test classes, xUnit constructs this class per test, so
        ' Entorno.Preparar runs before each one.
        Entorno.Preparar()
    End Sub

#Region "Trabajos"

    ''' <summary>
    ''' El alta deja al paciente con su cuenta corriente vacía y sus dientes.
    ''' </summary>
    <Fact>
    Public Sub PacienteSeGuardaConCuentaYDientesSeModificaYSeElimina()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            ' Saving a patient is expected to create its account with a positive id and no
            ' movements, and to give the patient a non-empty set of teeth.
            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            Assert.True(cuenta.PIdCuenta > 0)
            Assert.Empty(Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta))
            Assert.NotEmpty(Fachada.instancia.CargarDientesXPaciente(unPaciente.PIdPaciente))

            ' Only the phone is changed. The reload must match on ToString and keep convenio 1.
            unPaciente.PTelefono = "2900 0000"
            Fachada.instancia.ModificarPaciente(unPaciente)
            Dim cargado As Paciente = Fachada.instancia.CargarPacienteXId(unPaciente.PIdPaciente)
            Assert.Equal(unPaciente.ToString, cargado.ToString)
            Assert.Equal("2900 0000", cargado.PTelefono)
            Assert.Equal(1, cargado.PUnConvenio.PIdConvenio)

            ' EliminarPaciente reports success with True, after which a load by id yields Nothing.
            Assert.True(Fachada.instancia.EliminarPaciente(unPaciente))
            Assert.Null(Fachada.instancia.CargarPacienteXId(unPaciente.PIdPaciente))
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' El intervalo de control de la ficha, y la lista de controles que vencen entre dos fechas:
    ''' dar la cita corre el próximo control PCada meses (IUABMCita).
    ''' </summary>
    <Fact>
    Public Sub ControlDelPacienteVenceEntreFechasYSeCorreAlDarLaCita()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            ' The next control falls 10 days out, inside the window from today to 30 days ahead
            ' that is queried below.
            Dim proximo As Date = Date.Today.AddDays(10)
            Fachada.instancia.GuardarControl(New Dominio.Control(unPaciente, 6, proximo))

            Dim unControl As Dominio.Control = Fachada.instancia.CargarControlsXPaciente(unPaciente.PIdPaciente).Cast(Of Dominio.Control).Single()
            Assert.Equal(6, unControl.PCada)
            Assert.Equal(proximo, unControl.PFechaProximo)

            Dim vencen As IEnumerable(Of Dominio.Control) = Fachada.instancia.CargarControlesEntreFechas(Date.Today, Date.Today.AddDays(30)).Cast(Of Dominio.Control)
            ' Other patients' controls can fall in the same window, so the list is filtered to
            ' this patient before Single.
            unControl = vencen.Single(Function(c) c.PUnPaciente.PIdPaciente = unPaciente.PIdPaciente)

            ' Giving the appointment moves the date PCada months on: from today + 10 days to six
            ' months after that, well past the 30-day window.
            unControl.PFechaProximo = unControl.PFechaProximo.AddMonths(unControl.PCada)
            Assert.True(Fachada.instancia.ModificarControl(unControl))
            Assert.DoesNotContain(unPaciente.PIdPaciente, Fachada.instancia.CargarControlesEntreFechas(Date.Today, Date.Today.AddDays(30)).Cast(Of Dominio.Control).Select(Function(c) c.PUnPaciente.PIdPaciente))
            ' The stored date must be exactly the old one plus six months.
            Assert.Equal(proximo.AddMonths(6), Fachada.instancia.CargarControlsXPaciente(unPaciente.PIdPaciente).Cast(Of Dominio.Control).Single().PFechaProximo)

            ' EliminarControl also returns True, and afterwards the patient has no controls.
            Assert.True(Fachada.instancia.EliminarControl(unControl))
            Assert.Empty(Fachada.instancia.CargarControlsXPaciente(unPaciente.PIdPaciente))
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' Débitos en pesos y dólares y un pago: el pago entra a la caja abierta del odontólogo como
    ''' ingreso, y cambiarlo o borrarlo desde la cuenta cambia o borra ese ingreso.
    ''' </summary>
    <Fact>
    Public Sub MovimientosDeLaCuentaDanSaldoPorMonedaYElPagoPasaPorLaCaja()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            ' A caja must be open before the payment below, or the credit is refused.
            Dim unaCaja As Caja = NuevaCaja(unOdontologo)
            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            ' There are two debits, 100 pesos and 50 dollars (the latter on piece 36 with both
            ' flags set), followed by a 30 peso credit.
            Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, New Movimiento(cuenta, Pesos, "Consulta", Date.Today, 100, 0, 0, General, True, False), unOdontologo)
            Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, New Movimiento(cuenta, Dolares, "Implante", Date.Today, 50, 0, 36, General, True, True), unOdontologo)
            Dim pago As New Movimiento(cuenta, Pesos, "Pago", Date.Today, 0, 30, 0, General, False, False)
            Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, pago, unOdontologo)

            ' The account is reloaded and its movement list filled before the balances are read.
            cuenta = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            cuenta.PMovimientos = Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta)
            ' In pesos the balance is 100 - 30 = 70. In dollars it is 50, with no payment against
            ' it.
            Assert.Equal(70D, cuenta.GetSaldo(Pesos))
            Assert.Equal(50D, cuenta.GetSaldo(Dolares))
            Dim implante As Movimiento = cuenta.PMovimientos.Cast(Of Movimiento).Single(Function(m) m.PDescripcion = "Implante")
            Assert.Equal(36, implante.PNroPieza)
            Assert.True(implante.PDestacado)
            ' The clinical history holds the two debits, built with the first flag set, but not
            ' the payment. The descriptions are sorted so the check does not depend on load order.
            Assert.Equal({"Consulta", "Implante"}, Fachada.instancia.CargarHistoriaClinicaXPaciente(unPaciente.PIdPaciente).Cast(Of Movimiento).Select(Function(m) m.PDescripcion).OrderBy(Function(d) d).ToArray)

            ' Only the payment reached the caja. It is a 30 ingreso whose concept is the patient's
            ' text followed by " - Pago".
            Dim ingreso As CajaMovimiento = Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja).Cast(Of CajaMovimiento).Single()
            Assert.Equal(CajaMovimiento.INGRESO, ingreso.PTipoMovimiento)
            Assert.Equal(30D, ingreso.PMonto)
            Assert.Equal(unPaciente.ToString & " - Pago", ingreso.PConcepto)
            ' The patient report lists all three account movements.
            Assert.Equal(3, Fachada.instancia.CargarInformeCuentaCorrienteXPaciente(unPaciente.PIdPaciente).Tables("MOVIMIENTOS").Rows.Count)

            ' The edit starts from the stored payment and keeps its id and date. It raises the
            ' credit from 30 to 40.
            Dim seleccionado As Movimiento = Fachada.instancia.CargarMovimientoXIdEnCuentaCorriente(cuenta, pago.PIdMovimiento)
            Dim cambio As New Movimiento(cuenta, Pesos, "Pago", seleccionado.PFecha, 0, 40, 0, General, False, False)
            cambio.PIdMovimiento = seleccionado.PIdMovimiento
            Fachada.instancia.ModificarMovimientoACuentaCorriente(cuenta, cambio, unOdontologo, True)
            Assert.Equal(40D, Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja).Cast(Of CajaMovimiento).Single().PMonto)
            ' cuenta.PMovimientos was not reloaded, so 100 - 40 = 60 shows the modification also
            ' updated the in-memory list.
            Assert.Equal(60D, cuenta.GetSaldo(Pesos))

            ' Deleting the payment from the account removes its ingreso from the caja and restores
            ' the 100 peso balance. The two debits remain stored.
            Fachada.instancia.EliminarMovimientoACuentaCorriente(cuenta, cambio, unOdontologo, True)
            Assert.Empty(Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja))
            Assert.Equal(100D, cuenta.GetSaldo(Pesos))
            Assert.Equal(2, Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta).Count)
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' Lo que hace MDIPrinicipal al iniciar: cada cuota vencida del mes pasa a ser un débito del
    ''' día de la cuota en la cuenta del paciente, una sola vez por mes.
    ''' </summary>
    <Fact>
    Public Sub CuotaDelMesSeVuelveMovimientoEnLaCuenta()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            ' The cuota starts two months back with no generated movements, and 13 is passed here.
            ' The debit below is dated on day 13 of the current month.
            Dim unaCuota As New Cuota(unPaciente, "Ortodoncia", 1500, True, 3, 13, Date.Today.AddMonths(-2), 0)
            Fachada.instancia.GuardarCuota(unaCuota)

            ' Only this test's cuota is processed, since other pending cuotas may be returned for
            ' the same moment.
            For Each pendiente As Cuota In Fachada.instancia.CargarCuotasParaGenerar(Now).Cast(Of Cuota).Where(Function(c) c.PIdCuota = unaCuota.PIdCuota)
                Fachada.instancia.GenerarCuotaYMovEnCuenta(pendiente, pendiente.PPaciente)
                ' The caller counts the generated movement and saves the cuota, and the final two
                ' checks depend on that saved count of 1.
                pendiente.PMovimientosGenerados += 1
                Fachada.instancia.ModificarCuota(pendiente)
            Next

            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            Dim debito As Movimiento = Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta).Cast(Of Movimiento).Single()
            Assert.Equal("Ortodoncia", debito.PDescripcion)
            Assert.Equal(1500D, debito.PDebe)
            ' Whatever today's day is, the debit falls on the 13th of the current month and year.
            Assert.Equal(New Date(Date.Today.Year, Date.Today.Month, 13), debito.PFecha)
            Assert.Equal(1, Fachada.instancia.CargarCuotasXPaciente(unPaciente.PIdPaciente).Cast(Of Cuota).Single().PMovimientosGenerados)
            Assert.DoesNotContain(unaCuota.PIdCuota, Fachada.instancia.CargarCuotasParaGenerar(Now).Cast(Of Cuota).Select(Function(c) c.PIdCuota))
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

#End Region

#Region "Reglas"

    ''' <summary>
    ''' Un pago necesita una caja abierta, y con la caja cerrada el pago ya no se cambia ni se borra.
    ''' </summary>
    <Fact>
    Public Sub PagoSinCajaAbiertaOConCajaCerradaSeRechaza()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            ' This is a 30 credit in pesos, and such a credit needs an open caja for the dentist.
            Dim pago As New Movimiento(cuenta, Pesos, "Pago", Date.Today, 0, 30, 0, General, False, False)
            Assert.Equal("Debe abrir una caja para realizar un crédito.", Mensaje(Sub() Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, pago, unOdontologo)))
            Assert.Equal("Ingrese una descripcion.", Mensaje(Sub() Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, New Movimiento(cuenta, Pesos, "", Date.Today, 10, 0, 0, General, False, False), unOdontologo)))
            ' Neither refused call may leave a movement behind.
            Assert.Empty(Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta))

            Dim unaCaja As Caja = NuevaCaja(unOdontologo)
            ' Once a caja is open, the same payment is accepted.
            Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, pago, unOdontologo)
            Fachada.instancia.CambiarEstadoCaja(unaCaja, Caja.CERRADA)
            ' The payment is changed to 45 in memory only to attempt the edit. With the caja
            ' closed, both the edit and the delete are refused.
            pago.PHaber = 45
            Assert.Equal("No se puede modificar el movimiento,la caja se encuentra cerrada.", Mensaje(Sub() Fachada.instancia.ModificarMovimientoACuentaCorriente(cuenta, pago, unOdontologo, True)))
            Assert.Equal("No se puede eliminar el movimiento,la caja se encuentra cerrada.", Mensaje(Sub() Fachada.instancia.EliminarMovimientoACuentaCorriente(cuenta, pago, unOdontologo, True)))
            ' The stored credit is still 30 after both refusals.
            Assert.Equal(30D, Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta).Cast(Of Movimiento).Single().PHaber)
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' El saldo de cada moneda es débitos menos créditos de esa moneda, y el filtro por fechas
    ''' toma los días extremos enteros.
    ''' </summary>
    <Fact>
    Public Sub SaldoEsPorMonedaYElFiltroTomaLosDiasEnteros()
        ' The account is built in memory only, without the facade, so its own calculations are
        ' checked in isolation.
        Dim cuenta As New CuentaCorriente
        cuenta.PMovimientos.Add(New Movimiento(cuenta, Pesos, "Consulta", New Date(2026, 3, 1), 100, 0, 0, General, False, False))
        cuenta.PMovimientos.Add(New Movimiento(cuenta, Pesos, "Pago", New Date(2026, 3, 5), 0, 160, 0, General, False, False))
        cuenta.PMovimientos.Add(New Movimiento(cuenta, Dolares, "Implante", New Date(2026, 3, 9), 80, 0, 0, General, False, False))

        ' In pesos the balance is 100 debit - 160 credit = -60. In dollars it is an 80 debit with
        ' no credit.
        Assert.Equal(-60D, cuenta.GetSaldo(Pesos))
        Assert.Equal(80D, cuenta.GetSaldo(Dolares))
        ' The range runs from 18:00 on the 5th to 08:00 on the 9th. The movements dated at
        ' midnight on both end days are still included and the one on the 1st is not, so the ends
        ' are taken as whole days.
        Assert.Equal({"Pago", "Implante"}, cuenta.CargarMovimientosPorFechas(New Date(2026, 3, 5, 18, 0, 0), New Date(2026, 3, 9, 8, 0, 0)).Cast(Of Movimiento).Select(Function(m) m.PDescripcion).ToArray)
    End Sub

#End Region

End Class
