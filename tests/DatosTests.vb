Imports Datos
Imports EntidadesDeNegocio

''' <summary>
''' Las clases P* de Datos contra la base real (MariaDB). Cada prueba crea sus propias filas y las
''' borra al final: otras pruebas usan la misma base a la vez.
''' </summary>
Public Class DatosTests
    ''' <summary>
    ''' Entorno.Preparar copies Config.ini and ConfigGlob.ini into the startup folder and then sets
    ''' a flag, so every later constructor returns from it at once.
    ''' </summary>
    Public Sub New()
        Entorno.Preparar()
    End Sub

#Region "Entidades"

    <Fact>
    Public Sub ConvenioSeGuardaCargaModificaYElimina()
        ' Every test builds a typed dataset row, saves it, checks it against a fresh load and
        ' deletes it. The Guid in the name keeps this row apart from rows written by other tests
        ' that use the same database at the same time.
        Dim unPConvenio As New PConvenio
        Dim ds As New DSConvenio
        Dim fila As DSConvenio.ConveniosRow = ds.Convenios.NewConveniosRow
        fila.Nombre = "Convenio de prueba " & Guid.NewGuid.ToString("N")
        ' The apostrophe in the contact checks that quoted text is stored and read back unchanged.
        fila.Contacto = "O'Neill"
        ds.Convenios.Rows.Add(fila)

        ' The value Guardar returns is written into the row's id. Modificar and Eliminar then get
        ' the same dataset, so they act on this id.
        fila.IdConvenio = unPConvenio.Guardar(ds)
        ' The row is deleted in Finally even when an assertion fails, and that Eliminar must also
        ' report exactly one affected row.
        Try
            Assert.True(fila.IdConvenio > 0)
            Dim guardado As DSConvenio.ConveniosRow = BuscarConvenio(fila.IdConvenio)
            Assert.Equal(fila.Nombre, guardado.Nombre)
            Assert.Equal("O'Neill", guardado.Contacto)

            fila.Contacto = "Otro contacto"
            ' Modificar must report exactly one affected row, and a fresh load must show the new
            ' contact.
            Assert.Equal(1, unPConvenio.Modificar(ds))
            Assert.Equal("Otro contacto", BuscarConvenio(fila.IdConvenio).Contacto)
        Finally
            Assert.Equal(1, unPConvenio.Eliminar(ds))
        End Try
        ' After the delete, BuscarConvenio's SingleOrDefault gives Nothing, which proves the row
        ' is gone.
        Assert.Null(BuscarConvenio(fila.IdConvenio))
    End Sub

    <Fact>
    Public Sub HorariosDeUnOdontologoVienenPorOrdenYHora()
        Dim idOdontologo As Integer = NuevoOdontologo()
        Dim unPHorario As New PHorario
        ' Each saved horario keeps its own dataset here, so Finally can delete every row that was
        ' saved, even when a later step fails.
        Dim guardados As New List(Of DSHorario)
        Try
            ' Martes antes que lunes en la tabla; dentro del lunes, la tarde antes que la mañana.
            For Each h As String() In {New String() {"martes", "09:00", "12:00", "2"},
                                       New String() {"lunes", "14:00", "18:00", "1"},
                                       New String() {"lunes", "08:00", "12:00", "1"}}
                ' A new dataset for each horario means each Guardar call sees exactly one row.
                Dim ds As New DSHorario
                Dim fila As DSHorario.HorariosRow = ds.Horarios.NewHorariosRow
                fila.Dia = h(0)
                fila.HoraDesde = h(1)
                fila.HoraHasta = h(2)
                ' Orden ranks the days: lunes has 1 and martes has 2, even though martes is
                ' inserted first.
                fila.Orden = CInt(h(3))
                fila.IdOdontologo = idOdontologo
                ds.Horarios.Rows.Add(fila)
                fila.IdHorario = unPHorario.Guardar(ds)
                guardados.Add(ds)
            Next

            Dim cargados As DSHorario = unPHorario.CargarHorariosXOdontologo(idOdontologo)
            ' The load must sort by Orden and then by HoraDesde. Orden 1 gives lunes 08:00 and
            ' then lunes 14:00, and Orden 2 gives martes 09:00. Insertion order was martes, lunes
            ' 14:00, lunes 08:00. The zero-padded hours make text order match time order.
            Assert.Equal({"lunes 08:00", "lunes 14:00", "martes 09:00"},
                         cargados.Horarios.Select(Function(f) f.Dia & " " & f.HoraDesde).ToArray)

            ' guardados(0) is the martes dataset, because it came first in the array.
            Dim martes As DSHorario.HorariosRow = guardados(0).Horarios(0)
            martes.HoraHasta = "13:00"
            Assert.Equal(1, unPHorario.Modificar(guardados(0)))
            Assert.Equal("13:00", unPHorario.CargarHorariosXOdontologo(idOdontologo).Horarios.Single(Function(f) f.Dia = "martes").HoraHasta)
        Finally
            For Each ds As DSHorario In guardados
                unPHorario.Eliminar(ds)
            Next
            ' The dentist is deleted only after its horarios.
            EliminarOdontologo(idOdontologo)
        End Try
        ' Once Finally has run, no horario remains for that dentist id.
        Assert.Equal(0, unPHorario.CargarHorariosXOdontologo(idOdontologo).Horarios.Count)
    End Sub

    <Fact>
    Public Sub VaciarCuentaDelPacienteBorraSusMovimientosYDejaLaCuenta()
        Dim unPCuenta As New PCuentaCorriente
        Dim unPMovimiento As New PMovimiento
        Dim idPaciente As Integer = NuevoPaciente()
        Dim ds As New DSCuentaCorriente
        Dim cuenta As DSCuentaCorriente.CUENTAS_CORRIENTESRow = ds.CUENTAS_CORRIENTES.NewCUENTAS_CORRIENTESRow
        cuenta.IdPaciente = idPaciente
        ds.CUENTAS_CORRIENTES.Rows.Add(cuenta)
        ' The account is saved first, because both movements need its id.
        cuenta.IdCuenta = unPCuenta.Guardar(ds)
        Try
            ' There are two movements on this account: one with Debe 100 and one with Haber 40.5.
            NuevoMovimiento(cuenta.IdCuenta, 100D, 0D)
            NuevoMovimiento(cuenta.IdCuenta, 0D, 40.5D)
            Assert.Equal(2, unPMovimiento.CargarMovimientosXCuentaCorriente(cuenta.IdCuenta).MOVIMIENTOS.Count)

            Assert.True(unPCuenta.VaciarCuenta(cuenta.IdCuenta))

            Assert.Equal(0, unPMovimiento.CargarMovimientosXCuentaCorriente(cuenta.IdCuenta).MOVIMIENTOS.Count)
            ' The account itself must survive. The patient's only account is still this same id.
            Assert.Equal({cuenta.IdCuenta}, unPCuenta.CargarCuentaCorrienteXPaciente(idPaciente).CUENTAS_CORRIENTES.Select(Function(f) f.IdCuenta).ToArray)
        Finally
            ' Cleanup runs in reverse order of creation: the account goes first, then the patient.
            unPCuenta.Eliminar(ds)
            EliminarPaciente(idPaciente)
        End Try
    End Sub

#End Region

#Region "Faltas corregidas en Datos"

    <Fact>
    Public Sub VaciarCuentaDeLaboratorioBorraSusMovimientosYNoLosDeUnPaciente()
        Dim unPCuentaLab As New PCuentaCorrienteLaboratorio
        Dim unPMovimientoLab As New PMovimientoLaboratorio
        Dim unPMovimiento As New PMovimiento
        Dim ds As New DSCuentaCorrienteLaboratorio
        Dim cuenta As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = ds.CUENTAS_CORRIENTES_LABORATORIOS.NewCUENTAS_CORRIENTES_LABORATORIOSRow
        ' Laboratory id 0 is used as it stands, and no laboratory row is created.
        cuenta.IdLaboratorio = 0
        ds.CUENTAS_CORRIENTES_LABORATORIOS.Rows.Add(cuenta)
        cuenta.IdCuenta = unPCuentaLab.Guardar(ds)
        ' Un movimiento de paciente cuya cuenta lleva el mismo número que la del laboratorio.
        Dim movPaciente As DSMovimiento = NuevoMovimiento(cuenta.IdCuenta, 10D, 0D)
        Try
            NuevoMovimientoLaboratorio(cuenta.IdCuenta, New Date(2024, 1, 1))
            NuevoMovimientoLaboratorio(cuenta.IdCuenta, New Date(2024, 2, 1))

            ' This count is taken before VaciarCuenta. It includes movPaciente, which points at a
            ' patient account number equal to this laboratory account's id.
            Dim delPaciente As Integer = unPMovimiento.CargarMovimientosXCuentaCorriente(cuenta.IdCuenta).MOVIMIENTOS.Count
            Assert.True(unPCuentaLab.VaciarCuenta(cuenta.IdCuenta))

            ' The laboratory movements are gone, while the patient count stays the same. So
            ' emptying a laboratory account affects only MOVIMIENTOS_LABORATORIOS rows, even when
            ' the ids collide.
            Assert.Equal(0, unPMovimientoLab.CargarMovimientosXCuentaCorriente(cuenta.IdCuenta).MOVIMIENTOS_LABORATORIOS.Count)
            Assert.Equal(delPaciente, unPMovimiento.CargarMovimientosXCuentaCorriente(cuenta.IdCuenta).MOVIMIENTOS.Count)
        Finally
            ' The patient movement is removed through the dataset NuevoMovimiento returned, which
            ' holds its saved id.
            unPMovimiento.Eliminar(movPaciente)
            unPCuentaLab.Eliminar(ds)
        End Try
    End Sub

    <Fact>
    Public Sub CargarUsuarioXTipoDevuelveLosUsuariosDeEseTipo()
        Dim unPUsuario As New PUsuario
        Dim ds As New DSUsuario
        Dim fila As DSUsuario.UsuariosRow = ds.Usuarios.NewUsuariosRow
        ' Id 0 stands for a new user. Guardar's result replaces it.
        fila.IdUsuario = 0
        fila.NombreUsuario = "gestor" & Guid.NewGuid.ToString("N")
        fila.Password = "clave"
        fila.IdClinica = 1
        ' The type searched for later is 3, and 2 serves as a different type that must not include
        ' this user.
        fila.IdTipoUsuario = 3
        ds.Usuarios.Rows.Add(fila)
        fila.IdUsuario = unPUsuario.Guardar(ds)
        Try
            Dim gestores As DSUsuario = unPUsuario.CargarUsuarioXTipo(3)
            Assert.Contains(fila.IdUsuario, gestores.Usuarios.Select(Function(f) f.IdUsuario))
            ' Every row returned must have type 3. Containing the new user is not enough.
            Assert.All(gestores.Usuarios, Sub(f) Assert.Equal(3, f.IdTipoUsuario))
            Assert.DoesNotContain(fila.IdUsuario, unPUsuario.CargarUsuarioXTipo(2).Usuarios.Select(Function(f) f.IdUsuario))
        Finally
            unPUsuario.Eliminar(ds)
        End Try
    End Sub

    <Fact>
    Public Sub MonedaNuevaConservaSuSimboloYSeModificaYElimina()
        Dim unPMoneda As New PMoneda
        Dim ds As New DSMoneda
        Dim fila As DSMoneda.MONEDASRow = ds.MONEDAS.NewMONEDASRow
        fila.Nombre = "Reales " & Guid.NewGuid.ToString("N")
        ' A symbol with a non-letter character must come back exactly as stored.
        fila.Simbolo = "R$"
        ds.MONEDAS.Rows.Add(fila)
        fila.IdMoneda = unPMoneda.Guardar(ds)
        Try
            Assert.Equal("R$", BuscarMoneda(fila.IdMoneda).Simbolo)

            fila.Simbolo = "BRL"
            Assert.Equal(1, unPMoneda.Modificar(ds))
            Assert.Equal("BRL", BuscarMoneda(fila.IdMoneda).Simbolo)
        Finally
            Assert.Equal(1, unPMoneda.Eliminar(ds))
        End Try
        ' BuscarMoneda returns Nothing once the row is deleted.
        Assert.Null(BuscarMoneda(fila.IdMoneda))
    End Sub

    <Fact>
    Public Sub HistoriaDeLaboratorioDeUnPacienteSonLosMovimientosDeSusTrabajos()
        Dim unPMovimientoLab As New PMovimientoLaboratorio
        Dim idPaciente As Integer = NuevoPaciente()
        Dim idOtroPaciente As Integer = NuevoPaciente()
        ' The laboratory account is not tied to any laboratory. Its only job is to hold the four
        ' movements.
        Dim idCuenta As Integer = NuevaCuentaLaboratorio()
        Dim trabajos As New List(Of DSTrabajo)
        Dim enlaces As New List(Of DSMovimientoCuentaTrabajo)
        Try
            Dim trabajo As DSTrabajo = NuevoTrabajo(idPaciente)
            Dim otroTrabajo As DSTrabajo = NuevoTrabajo(idOtroPaciente)
            trabajos.AddRange({trabajo, otroTrabajo})
            ' The movements are dated 10 January and 10 March for this patient's job, 10 February
            ' for the other patient's job, and 10 April with no job linked.
            Dim enero As Integer = NuevoMovimientoLaboratorio(idCuenta, New Date(2024, 1, 10))
            Dim marzo As Integer = NuevoMovimientoLaboratorio(idCuenta, New Date(2024, 3, 10))
            Dim deOtro As Integer = NuevoMovimientoLaboratorio(idCuenta, New Date(2024, 2, 10))
            NuevoMovimientoLaboratorio(idCuenta, New Date(2024, 4, 10))
            enlaces.Add(Enlazar(enero, trabajo.TRABAJOS(0).IdTrabajo))
            enlaces.Add(Enlazar(marzo, trabajo.TRABAJOS(0).IdTrabajo))
            enlaces.Add(Enlazar(deOtro, otroTrabajo.TRABAJOS(0).IdTrabajo))

            Dim historia As DSMovimientoLaboratorio = unPMovimientoLab.CargarHistoriaClinicaXPaciente(idPaciente)

            ' The history must hold only movements linked to this patient's jobs, newest first:
            ' March, then January. February belongs to the other patient, and April has no link.
            Assert.Equal({marzo, enero}, historia.MOVIMIENTOS_LABORATORIOS.Select(Function(f) f.IdMovimiento).ToArray)
        Finally
            ' Cleanup goes in this order: links, jobs, the account (emptied and deleted), and then
            ' both patients.
            Dim unPEnlace As New PMovimientoCuentaTrabajo
            For Each enlace As DSMovimientoCuentaTrabajo In enlaces
                unPEnlace.Eliminar(enlace)
            Next
            For Each trabajo As DSTrabajo In trabajos
                Call New PTrabajo().Eliminar(trabajo)
            Next
            EliminarCuentaLaboratorio(idCuenta)
            EliminarPaciente(idPaciente)
            EliminarPaciente(idOtroPaciente)
        End Try
    End Sub

    <Fact>
    Public Sub MovimientosDeLaboratorioXEspecialidadSonLosPagadosPorCajaEnEsaEspecialidad()
        Dim unPMovimientoLab As New PMovimientoLaboratorio
        Dim unPEspecialidad As New PEspecialidad
        Dim unPCajaMovimiento As New PCajaMovimiento
        Dim dsEsp As New DSEspecialidad
        Dim esp As DSEspecialidad.ESPECIALIDADESRow = dsEsp.ESPECIALIDADES.NewESPECIALIDADESRow
        esp.Nombre = "Especialidad de prueba " & Guid.NewGuid.ToString("N")
        dsEsp.ESPECIALIDADES.Rows.Add(esp)
        esp.IdEspecialidad = unPEspecialidad.Guardar(dsEsp)
        Dim idCuenta As Integer = NuevaCuentaLaboratorio()
        Dim dsCaja As New DSCajaMovimiento
        Dim dsEnlace As New DSMovimientoCajaCuentaLaboratorio
        Try
            ' Only the 1 May movement gets paid through the cash box. The 2 May one stays
            ' unlinked.
            Dim pagado As Integer = NuevoMovimientoLaboratorio(idCuenta, New Date(2024, 5, 1))
            NuevoMovimientoLaboratorio(idCuenta, New Date(2024, 5, 2))

            Dim cajaMov As DSCajaMovimiento.CAJA_MOVIMIENTOSRow = dsCaja.CAJA_MOVIMIENTOS.NewCAJA_MOVIMIENTOSRow
            cajaMov.Concepto = "Pago al laboratorio"
            cajaMov.Fecha = New Date(2024, 5, 1)
            ' The amount 25 equals the Debe that NuevoMovimientoLaboratorio gives every laboratory
            ' movement.
            cajaMov.Monto = 25D
            cajaMov.TipoMovimiento = "EGRESO"
            cajaMov.IdCaja = 0
            cajaMov.IdMoneda = 1
            ' The specialty is stored on the cash movement, not on the laboratory movement. The
            ' query at 322 has to reach it through the link saved at 320.
            cajaMov.IdEspecialidad = esp.IdEspecialidad
            dsCaja.CAJA_MOVIMIENTOS.Rows.Add(cajaMov)
            cajaMov.IdCajaMovimiento = unPCajaMovimiento.Guardar(dsCaja)
            Dim enlace As DSMovimientoCajaCuentaLaboratorio.MOVIMIENTO_CAJA_CUENTA_LABORATORIORow = dsEnlace.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.NewMOVIMIENTO_CAJA_CUENTA_LABORATORIORow
            enlace.IdCajaMovimiento = cajaMov.IdCajaMovimiento
            enlace.IdMovimiento = pagado
            dsEnlace.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.Rows.Add(enlace)
            Call New PMovimientoCajaCuentaLaboratorio().Guardar(dsEnlace)

            Dim movimientos As DSMovimientoLaboratorio = unPMovimientoLab.CargarMovimientosXEspecialidad(esp.IdEspecialidad)

            ' Only the paid movement belongs to the specialty. The unlinked 2 May movement must be
            ' left out.
            Assert.Equal({pagado}, movimientos.MOVIMIENTOS_LABORATORIOS.Select(Function(f) f.IdMovimiento).ToArray)
        Finally
            ' The Count checks skip deleting rows that were never added, which happens when the
            ' Try failed before creating them.
            If dsEnlace.MOVIMIENTO_CAJA_CUENTA_LABORATORIO.Count > 0 Then Call New PMovimientoCajaCuentaLaboratorio().Eliminar(dsEnlace)
            If dsCaja.CAJA_MOVIMIENTOS.Count > 0 Then unPCajaMovimiento.Eliminar(dsCaja)
            EliminarCuentaLaboratorio(idCuenta)
            unPEspecialidad.Eliminar(dsEsp)
        End Try
    End Sub

#End Region

#Region "Filas de prueba"

    Private Function BuscarConvenio(ByVal idConvenio As Integer) As DSConvenio.ConveniosRow
        ' This loads every convenio and picks one by id. SingleOrDefault gives Nothing when the id
        ' is absent and throws if it appears twice.
        Return New PConvenio().CargarConvenios().Convenios.SingleOrDefault(Function(f) f.IdConvenio = idConvenio)
    End Function

    Private Function BuscarMoneda(ByVal idMoneda As Integer) As DSMoneda.MONEDASRow
        Return New PMoneda().CargarMonedas().MONEDAS.SingleOrDefault(Function(f) f.IdMoneda = idMoneda)
    End Function

    ''' <summary>
    ''' A fresh dentist row with id 0 is saved, and the value Guardar returns is handed back as its
    ''' id.
    ''' </summary>
    Private Function NuevoOdontologo() As Integer
        Dim ds As New DSOdontologo
        Dim fila As DSOdontologo.OdontologosRow = ds.Odontologos.NewOdontologosRow
        fila.IdOdontologo = 0
        fila.Nombre = "Odontologo"
        fila.Apellido = "de prueba"
        fila.Mail = ""
        fila.IdUsuario = "0"
        ds.Odontologos.Rows.Add(fila)
        Return New POdontologo().Guardar(ds)
    End Function

    ''' <summary>
    ''' The dataset sent to Eliminar carries only the id and leaves every other column unset.
    ''' </summary>
    Private Sub EliminarOdontologo(ByVal idOdontologo As Integer)
        Dim ds As New DSOdontologo
        Dim fila As DSOdontologo.OdontologosRow = ds.Odontologos.NewOdontologosRow
        fila.IdOdontologo = idOdontologo
        ds.Odontologos.Rows.Add(fila)
        Call New POdontologo().Eliminar(ds)
    End Sub

    ''' <summary>
    ''' Every String column is first set to an empty string so that none stays DBNull. The same
    ''' builder serves saving, with id 0, and deleting, with a real id.
    ''' </summary>
    Private Function DataSetPaciente(ByVal idPaciente As Integer) As DSPaciente
        Dim ds As New DSPaciente
        Dim fila As DSPaciente.PacientesRow = ds.Pacientes.NewPacientesRow
        For Each columna As DataColumn In ds.Pacientes.Columns
            If columna.DataType Is GetType(String) Then fila(columna) = ""
        Next
        fila.IdPaciente = idPaciente
        fila.Nombre = "Paciente"
        fila.Apellido = "de prueba"
        fila.FechaNac = New Date(1990, 6, 15)
        fila.IdConvenio = 1
        fila.EnviarSMS = False
        fila.IdOdontologo = 0
        ds.Pacientes.Rows.Add(fila)
        Return ds
    End Function

    ''' <summary>
    ''' Id 0 marks a new patient. The caller gets Guardar's result.
    ''' </summary>
    Private Function NuevoPaciente() As Integer
        Return New PPaciente().Guardar(DataSetPaciente(0))
    End Function

    Private Sub EliminarPaciente(ByVal idPaciente As Integer)
        Call New PPaciente().Eliminar(DataSetPaciente(idPaciente))
    End Sub

    Private Function NuevoMovimiento(ByVal idCuenta As Integer, ByVal debe As Decimal, ByVal haber As Decimal) As DSMovimiento
        Dim ds As New DSMovimiento
        Dim fila As DSMovimiento.MOVIMIENTOSRow = ds.MOVIMIENTOS.NewMOVIMIENTOSRow
        fila.IdCuenta = idCuenta
        fila.IdMoneda = 1
        fila.Descripcion = "Movimiento de prueba"
        fila.Fecha = New Date(2024, 1, 15)
        fila.Debe = debe
        fila.Haber = haber
        fila.NroPieza = 0
        fila.IdEspecialidad = 1
        fila.Tratamiento = False
        fila.Destacado = 0
        ds.MOVIMIENTOS.Rows.Add(fila)
        ' The saved id is written back into the row, so a later Eliminar of this dataset targets
        ' it.
        fila.IdMovimiento = New PMovimiento().Guardar(ds)
        Return ds
    End Function

    ''' <summary>
    ''' Only the id is returned. EliminarCuentaLaboratorio rebuilds a one-row dataset from it.
    ''' </summary>
    Private Function NuevaCuentaLaboratorio() As Integer
        Dim ds As New DSCuentaCorrienteLaboratorio
        Dim fila As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = ds.CUENTAS_CORRIENTES_LABORATORIOS.NewCUENTAS_CORRIENTES_LABORATORIOSRow
        fila.IdLaboratorio = 0
        ds.CUENTAS_CORRIENTES_LABORATORIOS.Rows.Add(fila)
        Return New PCuentaCorrienteLaboratorio().Guardar(ds)
    End Function

    ''' <summary>
    ''' Vacía la cuenta de laboratorio y la borra.
    ''' </summary>
    Private Sub EliminarCuentaLaboratorio(ByVal idCuenta As Integer)
        Dim unPCuentaLab As New PCuentaCorrienteLaboratorio
        Dim ds As New DSCuentaCorrienteLaboratorio
        Dim fila As DSCuentaCorrienteLaboratorio.CUENTAS_CORRIENTES_LABORATORIOSRow = ds.CUENTAS_CORRIENTES_LABORATORIOS.NewCUENTAS_CORRIENTES_LABORATORIOSRow
        fila.IdCuenta = idCuenta
        ds.CUENTAS_CORRIENTES_LABORATORIOS.Rows.Add(fila)
        ' VaciarCuenta runs before Eliminar so the account has no movements left when it is
        ' deleted. Its result is not checked during cleanup.
        unPCuentaLab.VaciarCuenta(idCuenta)
        unPCuentaLab.Eliminar(ds)
    End Sub

    ''' <summary>
    ''' Every laboratory movement made here has currency 1, Debe 25 and Haber 0. Only the date
    ''' varies, and the tests use it to check ordering.
    ''' </summary>
    Private Function NuevoMovimientoLaboratorio(ByVal idCuenta As Integer, ByVal fecha As Date) As Integer
        Dim ds As New DSMovimientoLaboratorio
        Dim fila As DSMovimientoLaboratorio.MOVIMIENTOS_LABORATORIOSRow = ds.MOVIMIENTOS_LABORATORIOS.NewMOVIMIENTOS_LABORATORIOSRow
        fila.IdCuenta = idCuenta
        fila.IdMoneda = 1
        fila.Descripcion = "Movimiento de laboratorio de prueba"
        fila.Fecha = fecha
        fila.Debe = 25D
        fila.Haber = 0D
        ds.MOVIMIENTOS_LABORATORIOS.Rows.Add(fila)
        Return New PMovimientoLaboratorio().Guardar(ds)
    End Function

    ''' <summary>
    ''' The returned dataset carries the saved IdTrabajo. Callers read it from TRABAJOS(0) to link
    ''' movements and later pass the dataset to PTrabajo.Eliminar.
    ''' </summary>
    Private Function NuevoTrabajo(ByVal idPaciente As Integer) As DSTrabajo
        Dim ds As New DSTrabajo
        Dim fila As DSTrabajo.TRABAJOSRow = ds.TRABAJOS.NewTRABAJOSRow
        fila.IdLaboratorio = 0
        fila.IdPaciente = idPaciente
        fila.Descripcion = "Trabajo de prueba"
        fila.Costo = 25D
        fila.IdMoneda = 1
        fila.Fecha = New Date(2024, 1, 10)
        fila.EntregaPrometida = New Date(2024, 1, 20)
        fila.Estado = "Pendiente"
        fila.Pago = False
        fila.IdOdontologo = 0
        ds.TRABAJOS.Rows.Add(fila)
        fila.IdTrabajo = New PTrabajo().Guardar(ds)
        Return ds
    End Function

    ''' <summary>
    ''' The laboratory movement id goes into IdCuentaMovimiento. The dataset is returned so Finally
    ''' can delete the link before the job and the account.
    ''' </summary>
    Private Function Enlazar(ByVal idMovimiento As Integer, ByVal idTrabajo As Integer) As DSMovimientoCuentaTrabajo
        Dim ds As New DSMovimientoCuentaTrabajo
        Dim fila As DSMovimientoCuentaTrabajo.MOVIMIENTO_CUENTA_TRABAJORow = ds.MOVIMIENTO_CUENTA_TRABAJO.NewMOVIMIENTO_CUENTA_TRABAJORow
        fila.IdCuentaMovimiento = idMovimiento
        fila.IdTrabajo = idTrabajo
        ds.MOVIMIENTO_CUENTA_TRABAJO.Rows.Add(fila)
        Call New PMovimientoCuentaTrabajo().Guardar(ds)
        Return ds
    End Function

#End Region

End Class
