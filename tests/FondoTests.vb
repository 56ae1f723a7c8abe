Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The work MDIPrinicipal starts on its own threads when it loads, behind the licence gate (the
''' main window built with a loaded user, as IULogin.login builds it).
''' </summary>
Public Class FondoTests
    Implements IDisposable

    Public Sub New()
        Entorno.Preparar()
    End Sub

    ''' <summary>
    ''' Closes the windows this test opened (the main window closes its children and the tray icon).
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Mias()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' An instalment due today becomes a debit in the patient's account when the main window loads;
    ''' a reminder whose SMS failed today shows the tray balloon, and a click on it opens the SMS
    ''' report with that reminder.
    ''' </summary>
    <Fact>
    Public Sub AlCargarGeneraLaCuotaDelDiaYElGloboAbreElInformeSMS()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Dim unaCuota As Cuota = Nothing
        Dim unRecordatorio As Recordatorio = Nothing
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo)
            unaCuota = New Cuota(unPaciente, "Ortodoncia", 1200, True, 3, Date.Today.Day, Date.Today.AddMonths(-1), 0)
            Fachada.instancia.GuardarCuota(unaCuota)
            Dim unaCita As New CitaPaciente(Date.Today, "10:00", "10:30", Date.Today, "08:00", unPaciente, unOdontologo, "Control", 2)
            Fachada.instancia.GuardarCita(unaCita)
            unRecordatorio = New Recordatorio("Recuerde su cita", Date.Today, "08:00", False, unaCita, "Número inválido")
            Fachada.instancia.GuardarRecordatorio(unRecordatorio)

            Dim m As New MDIPrinicipal(NuevoUsuario(TipoUsuario.GESTOR, "clave1"), Nothing)
            Dim antes As List(Of Form) = Mias()
            m.Show()
            m.ProcesoCuotas.Join()
            m.ProcesoErroresSMS.Join()
            Application.DoEvents()

            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            Dim debito As Movimiento = Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta).Cast(Of Movimiento).Single()
            Assert.Equal("Ortodoncia", debito.PDescripcion)
            Assert.Equal(1200D, debito.PDebe)
            Assert.Equal(Date.Today, debito.PFecha)
            Assert.Equal(1, Fachada.instancia.CargarCuotasXPaciente(unPaciente.PIdPaciente).Cast(Of Cuota).Single().PMovimientosGenerados)

            ' Under Mono the balloon is a form; it must belong to the window's thread, which draws it
            ' and takes its click.
            Dim globo As Form = Mias().Except(antes).Single(Function(f) f.GetType.Name = "BalloonWindow")
            Assert.True(globo.Visible)
            Assert.Matches("^Han ocurrido \d+ errores al enviar recordatorios SMS", globo.Text)
            globo.GetType.GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(globo, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})

            ' The SMS report: today's reminders with their appointment and error.
            Dim informe As IUInformes = CType(Assert.Single(m.MdiChildren, Function(f) TypeOf f Is IUInformes AndAlso f.Visible), IUInformes)
            Assert.IsType(Of EntidadesDeNegocio.CRMensajeDeTexto)(Reporte(informe))
            Dim fila As DataRow = DatosDelInforme(informe).Tables("RECORDATORIOS").Rows.Cast(Of DataRow).Single(Function(r) CInt(r("IdRecordatorio")) = unRecordatorio.PIdRecordatorio)
            Assert.Equal({unPaciente.PNombre, unPaciente.PApellido, unPaciente.PCelular, "Número inválido", unOdontologo.PApellido, "10:00"},
                         {fila("NombrePaciente"), fila("ApellidoPaciente"), fila("Celular"), fila("MensajeError"), fila("ApellidoOdontologo"), fila("HoraCita")})
        Finally
            If unRecordatorio IsNot Nothing Then Intentar(Sub() unRecordatorio.Eliminar())
            If unaCuota IsNot Nothing Then Intentar(Sub() UpdateTests.Ejecutar("myodonto", "DELETE FROM CUOTAS_GENERADAS WHERE IdCuota=@c", ("@c", unaCuota.PIdCuota)))
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' A database error in that work is shown in a message, and the program goes on.
    ''' </summary>
    <Fact>
    Public Sub UnErrorDeLaBaseSeMuestraYElProgramaSigue()
        Dim m As New MDIPrinicipal(NuevoUsuario(TipoUsuario.GESTOR, "clave1"), Nothing)
        Dim mensajes As New List(Of String)
        UpdateTests.Ejecutar("myodonto", "RENAME TABLE CUOTAS TO CUOTAS_APARTE, RECORDATORIOS TO RECORDATORIOS_APARTE")
        Try
            ConModales(Sub()
                           m.Show()
                           m.ProcesoCuotas.Join()
                           m.ProcesoErroresSMS.Join()
                           Dim hasta As Date = Now.AddSeconds(10)
                           While mensajes.Count < 2 AndAlso Now < hasta
                               Application.DoEvents()
                               Threading.Thread.Sleep(20)
                           End While
                       End Sub, Sub(f)
                                    mensajes.Add(TextoDelMensaje(f))
                                    f.Close()
                                End Sub)
        Finally
            UpdateTests.Ejecutar("myodonto", "RENAME TABLE CUOTAS_APARTE TO CUOTAS, RECORDATORIOS_APARTE TO RECORDATORIOS")
        End Try
        Assert.Equal(2, mensajes.Count)
        Assert.True(m.Visible)
    End Sub
End Class
