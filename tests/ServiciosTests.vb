Imports Dominio
Imports Servicios

''' <summary>
''' Filas propias de las pruebas de servicios, creadas por la Fachada como las crean los
''' formularios, y su limpieza al final (otras pruebas usan la misma base a la vez).
''' </summary>
Public Module DatosDePrueba

    ''' <summary>
    ''' Only the id is set, so the Fachada resolves the currency from its row. Ids 1 and 2 are the
    ''' first two currencies CargarMonedas returns, as MonedasVienenPorIdYGuardanSuSimbolo asserts.
    ''' Every read builds a new object, so no test can change one that another test holds.
    ''' </summary>
    Public ReadOnly Property Pesos As Moneda
        Get
            Dim unaMoneda As New Moneda
            unaMoneda.PIdMoneda = 1
            Return unaMoneda
        End Get
    End Property

    ''' <summary>
    ''' Like Pesos but with id 2, the second currency in CargarMonedas order.
    ''' </summary>
    Public ReadOnly Property Dolares As Moneda
        Get
            Dim unaMoneda As New Moneda
            unaMoneda.PIdMoneda = 2
            Return unaMoneda
        End Get
    End Property

    ''' <summary>
    ''' A new Especialidad with id 1 and the name "General" on every read. It is not looked up
    ''' through the Fachada.
    ''' </summary>
    Public ReadOnly Property General As Especialidad
        Get
            Return New Especialidad(1, "General")
        End Get
    End Property

    ''' <summary>
    ''' Appends the first 12 hex digits of a hyphen-free GUID to the prefix, for example "Convenio
    ''' 3f9a0c1b2d4e". Rows from concurrent tests and earlier runs then never share a name, so
    ''' duplicate-name checks such as the one for users don't fire.
    ''' </summary>
    Public Function Unico(ByVal prefijo As String) As String
        Return prefijo & " " & Guid.NewGuid.ToString("N").Substring(0, 12)
    End Function

    ''' <summary>
    ''' El mensaje de la excepción que lanza la acción.
    ''' </summary>
    Public Function Mensaje(ByVal accion As Action) As String
        ' ThrowsAny passes for an exception of any type, subclasses included. It fails the calling
        ' test when the action throws nothing, so each rule check also proves that the rejection
        ' happens.
        Return Assert.ThrowsAny(Of Exception)(accion).Message
    End Function

    ''' <summary>
    ''' The user is tied to the first clinic CargarClinicas returns, and its type is looked up by
    ''' name. It is saved through the Fachada before being returned, so the caller must delete it.
    ''' </summary>
    Public Function NuevoUsuario(ByVal tipo As String, ByVal clave As String) As Usuario
        Dim unUsuario As New Usuario(Unico("usuario"), clave, CType(Fachada.instancia.CargarClinicas()(0), Clinica), Fachada.instancia.CargarTipoUsuarioXNombre(tipo))
        Fachada.instancia.GuardarUsuario(unUsuario)
        Return unUsuario
    End Function

    Public Function NuevoOdontologo() As Odontologo
        ' The odontologist gets an empty ArrayList and a fresh user of type ODONTOLOGO under its
        ' own unique name. Saving it saves that user too.
        ' OdontologoSeGuardaConSuUsuarioSeModificaYSeElimina checks that deleting the odontologist
        ' also removes the user.
        Dim unOdontologo As New Odontologo(Unico("Odontologo"), "Prueba", "odontologo@prueba.uy", New ArrayList, New Usuario(Unico("od"), "clave", CType(Fachada.instancia.CargarClinicas()(0), Clinica), Fachada.instancia.CargarTipoUsuarioXNombre(TipoUsuario.ODONTOLOGO)))
        Fachada.instancia.GuardarOdontologo(unOdontologo)
        Return unOdontologo
    End Function

    ''' <summary>
    ''' Un paciente como lo da de alta IUABMPacientes (con su cuenta corriente y sus dientes).
    ''' </summary>
    Public Function NuevoPaciente(ByVal unOdontologo As Odontologo) As Paciente
        ' The only thing set is id 1, so the patient points at an existing convenio row without
        ' creating one.
        Dim unConvenio As New Convenio
        unConvenio.PIdConvenio = 1
        Return NuevoPaciente(unOdontologo, unConvenio)
    End Function

    Public Function NuevoPaciente(ByVal unOdontologo As Odontologo, ByVal unConvenio As Convenio) As Paciente
        ' The birth date is 17 May 1990 and most text fields are empty.
        ' BajasConInformacionRelacionadaSeRechazan loads the patient's account right after this
        ' call, so it relies on GuardarPaciente creating that account.
        Dim unPaciente As New Paciente(Unico("Paciente"), "Prueba", "", "099123456", "Calle 1", "", "", New Date(1990, 5, 17), "", "", "", "", "", "", "", "", unConvenio, False, "", "", unOdontologo, "", "", "", "", "")
        ' The photo field is filled after construction, before saving.
        unPaciente.PFoto = "Sin foto"
        Fachada.instancia.GuardarPaciente(unPaciente)
        Return unPaciente
    End Function

    ''' <summary>
    ''' La caja abierta del mes corriente del odontólogo, como la abre IUCaja.
    ''' </summary>
    Public Function NuevaCaja(ByVal unOdontologo As Odontologo) As Caja
        ' The cash box is keyed to today's month and year, so a test run near midnight at month
        ' end can land in a different month than the test expects.
        Dim unaCaja As New Caja(Date.Today.Month, Date.Today.Year, Caja.ABIERTA, unOdontologo)
        Fachada.instancia.GuardarCaja(unaCaja)
        Return unaCaja
    End Function

    ''' <summary>
    ''' The only field made unique is the name. The other fields are fixed values, so the saved
    ''' laboratory differs from others only by name and by its id.
    ''' </summary>
    Public Function NuevoLaboratorio() As Laboratorio
        Dim unLaboratorio As New Laboratorio
        unLaboratorio.PNombre = Unico("Laboratorio")
        unLaboratorio.PTelefono = "2400 0000"
        unLaboratorio.PContacto = "Ana"
        unLaboratorio.PDireccion = "Calle 2"
        unLaboratorio.PMail = "lab@prueba.uy"
        unLaboratorio.PObservaciones = ""
        Fachada.instancia.GuardarLaboratorio(unLaboratorio)
        Return unLaboratorio
    End Function

    ''' <summary>
    ''' Un contacto del directorio, como lo da de alta IUABMContacto.
    ''' </summary>
    Public Function NuevoContacto() As Contacto
        ' The category "Proveedor" and the phone number are what ContactoSeGuardaModificaYElimina
        ' reads back after its change.
        Dim unContacto As New Contacto
        unContacto.PNombre = Unico("Contacto")
        unContacto.PTelefono = "2400 1111"
        unContacto.PCategoria = "Proveedor"
        unContacto.PDireccion = "Calle 3"
        unContacto.PFax = ""
        unContacto.PMail = "contacto@prueba.uy"
        unContacto.PPaginaWeb = "www.prueba.uy"
        Fachada.instancia.GuardarContacto(unContacto)
        Return unContacto
    End Function

    ''' <summary>
    ''' Limpieza: un fallo aquí no cambia el resultado de la prueba.
    ''' </summary>
    Public Sub Intentar(ByVal accion As Action)
        ' The bare Catch swallows every exception. One failed deletion therefore neither stops the
        ' cleanup steps after it nor replaces the assertion failure that the test body may have
        ' raised.
        Try
            accion()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rows that hang off the patient go first (cuotas, controls, trabajos, citas), then the
    ''' account is emptied, and the patient goes last. EliminarPaciente refuses a patient whose
    ''' account has movements, as BajasConInformacionRelacionadaSeRechazan shows, so this order
    ''' matters.
    ''' </summary>
    Public Sub BorrarPaciente(ByVal unPaciente As Paciente)
        Dim f As Fachada = Fachada.instancia
        For Each unaCuota As Cuota In f.CargarCuotasXPaciente(unPaciente.PIdPaciente)
            Intentar(Sub() f.EliminarCuota(unaCuota))
        Next
        For Each unControl As Dominio.Control In f.CargarControlsXPaciente(unPaciente.PIdPaciente)
            Intentar(Sub() f.EliminarControl(unControl))
        Next
        For Each unTrabajo As Trabajo In f.CargarTrabajosXPaciente(unPaciente)
            Intentar(Sub() f.EliminarTrabajo(unTrabajo))
        Next
        For Each unaCita As Cita In f.CargarCitasXPaciente(unPaciente.PIdPaciente)
            ' Each cita is reloaded by its id, and the reloaded object is what gets deleted, not
            ' the list entry.
            Intentar(Sub() f.EliminarCita(f.CargarCitaXId(unaCita.PIdCita)))
        Next
        Dim unaCuenta As CuentaCorriente = f.CargarCuentaCorrienteXPaciente(unPaciente)
        ' When no account is found, only the patient deletion is attempted.
        If unaCuenta IsNot Nothing Then Intentar(Sub() f.VaciarCuenta(unaCuenta))
        Intentar(Sub() f.EliminarPaciente(unPaciente))
    End Sub

    ''' <summary>
    ''' Each patient is removed through BorrarPaciente first. Then come the odontologist's citas,
    ''' each cash box after its movements, and the horarios. The odontologist goes last, because
    ''' EliminarOdontologo rejects an odontologist with related information.
    ''' </summary>
    Public Sub BorrarOdontologo(ByVal unOdontologo As Odontologo)
        Dim f As Fachada = Fachada.instancia
        For Each unPaciente As Paciente In f.CargarPacientesXOdontologo(unOdontologo.PIdOdontologo)
            BorrarPaciente(unPaciente)
        Next
        For Each unaCita As Cita In f.CargarCitasXOdontologo(unOdontologo)
            Intentar(Sub() f.EliminarCita(f.CargarCitaXId(unaCita.PIdCita)))
        Next
        For Each unaCaja As Caja In f.CargarCajaXOdontologo(unOdontologo)
            ' Movements and cash boxes are deleted through their own Eliminar methods, not through
            ' the Fachada, and each movement goes before its box.
            For Each unMovimiento As CajaMovimiento In f.CargarCajaMovimientosXCaja(unaCaja)
                Intentar(Sub() unMovimiento.Eliminar())
            Next
            Intentar(Sub() unaCaja.Eliminar())
        Next
        For Each unHorario As Horario In f.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo)
            Intentar(Sub() f.EliminarHorario(unHorario))
        Next
        Intentar(Sub() f.EliminarOdontologo(unOdontologo))
    End Sub

    ''' <summary>
    ''' The laboratory's account movements are deleted before the laboratory itself. When no account
    ''' exists, only the laboratory deletion runs.
    ''' </summary>
    Public Sub BorrarLaboratorio(ByVal unLaboratorio As Laboratorio)
        Dim f As Fachada = Fachada.instancia
        Dim unaCuenta As CuentaCorrienteLaboratorio = f.CargarCuentaCorrienteXLaboratorio(unLaboratorio)
        If unaCuenta IsNot Nothing Then
            For Each unMovimiento As MovimientoLaboratorio In f.CargarMovimientosXCuentaCorrienteLaboratorio(unaCuenta)
                Intentar(Sub() unMovimiento.Eliminar())
            Next
        End If
        Intentar(Sub() f.EliminarLaboratorio(unLaboratorio))
    End Sub

End Module

''' <summary>
''' Ingreso, configuración (odontólogos, usuarios, horarios, convenios, especialidades, monedas),
''' notas y directorio, por Fachada.instancia como los llaman los formularios.
''' </summary>
Public Class ServiciosTests
    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so Entorno.Preparar runs before every test. It is
    ''' not run once per class.
    ''' </summary>
    Public Sub New()
        Entorno.Preparar()
    End Sub

#Region "Trabajos"

    <Fact>
    Public Sub LoginDevuelveElUsuarioYRechazaLaClaveIncorrecta()
        Dim unUsuario As Usuario = NuevoUsuario(TipoUsuario.GESTOR, "clave1")
        Try
            Dim ingresado As Usuario = Fachada.instancia.Login(unUsuario.PNombreUsuario, "clave1")
            Assert.Equal(unUsuario.PIdUsuario, ingresado.PIdUsuario)
            ' The type comes back as an id only, so its name is read through CargarTipoUsuarioXid.
            Assert.Equal(TipoUsuario.GESTOR, Fachada.instancia.CargarTipoUsuarioXid(ingresado.PTipoUsuario.PIdTipoUsuario).PNombre)

            ' A wrong password for an existing user name must throw this exact message.
            Assert.Equal("Usuario y/o clave incorrectos.", Mensaje(Sub() Fachada.instancia.Login(unUsuario.PNombreUsuario, "otra")))
        Finally
            ' The user is deleted in Finally, so it is removed even when an assertion above fails.
            Fachada.instancia.EliminarUsuario(unUsuario)
        End Try
    End Sub

    <Fact>
    Public Sub UsuarioSeGuardaModificaYElimina()
        Dim unUsuario As Usuario = NuevoUsuario(TipoUsuario.ADMINISTRADOR, "clave1")
        Try
            unUsuario.PPassword = "clave2"
            ' The password is changed through ModificarUsuario and then proved by logging in with
            ' the new one.
            Assert.True(Fachada.instancia.ModificarUsuario(unUsuario))
            Assert.Equal(unUsuario.PIdUsuario, Fachada.instancia.Login(unUsuario.PNombreUsuario, "clave2").PIdUsuario)
        Finally
            Fachada.instancia.EliminarUsuario(unUsuario)
        End Try
        ' This check sits outside the Try, so it only runs when the body succeeded.
        ' CargarUsuarioXId returns Nothing for a deleted id.
        Assert.Null(Fachada.instancia.CargarUsuarioXId(unUsuario.PIdUsuario))
    End Sub

    <Fact>
    Public Sub OdontologoSeGuardaConSuUsuarioSeModificaYSeElimina()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            ' GuardarOdontologo writes the new id back into the same object the test holds.
            Assert.True(unOdontologo.PIdOdontologo > 0)
            Dim cargado As Odontologo = Fachada.instancia.CargarOdontologoXId(unOdontologo.PIdOdontologo)
            Assert.Equal(unOdontologo.PNombre, cargado.PNombre)
            ' The odontologist can also be found through the id of its own user.
            Assert.Equal(unOdontologo.PIdOdontologo, Fachada.instancia.CargarOdontologoXUsuario(unOdontologo.PUnUsuario.PIdUsuario).PIdOdontologo)

            unOdontologo.PApellido = "Modificado"
            Assert.True(Fachada.instancia.ModificarOdontologo(unOdontologo))
            Assert.Equal("Modificado", Fachada.instancia.CargarOdontologoXId(unOdontologo.PIdOdontologo).PApellido)
        Finally
            Fachada.instancia.EliminarOdontologo(unOdontologo)
        End Try
        Assert.Null(Fachada.instancia.CargarOdontologoXId(unOdontologo.PIdOdontologo))
        ' This confirms that EliminarOdontologo also removed the user created with the
        ' odontologist.
        Assert.Null(Fachada.instancia.CargarUsuarioXId(unOdontologo.PUnUsuario.PIdUsuario))
    End Sub

    ''' <summary>
    ''' El horario recién guardado lleva su id, así que cambiarlo y borrarlo alcanza su fila.
    ''' </summary>
    <Fact>
    Public Sub HorarioGuardadoSeModificaYSeEliminaEnLaMismaSesion()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            Dim unHorario As New Horario(Horario.LUNES, "08:00", "12:00", unOdontologo)
            Fachada.instancia.GuardarHorario(unHorario)
            ' The id is filled in on this object by GuardarHorario, which is why ModificarHorario
            ' and EliminarHorario reach the same row without a reload.
            Assert.True(unHorario.PIdHorario > 0)

            unHorario.PHoraHasta = "13:00"
            Assert.True(Fachada.instancia.ModificarHorario(unHorario))
            ' Single fails unless exactly one horario exists, so it also proves that the change
            ' did not add a second row.
            Dim cargado As Horario = Fachada.instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo).Cast(Of Horario).Single()
            Assert.Equal("13:00", cargado.PHoraHasta)

            Assert.True(Fachada.instancia.EliminarHorario(unHorario))
            ' After EliminarHorario, the odontologist has no horarios left.
            Assert.Empty(Fachada.instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo))
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    <Fact>
    Public Sub ConvenioSeGuardaModificaYElimina()
        Dim unConvenio As New Convenio
        unConvenio.PNombre = Unico("Convenio")
        unConvenio.PContacto = "Mutualista"
        Fachada.instancia.GuardarConvenio(unConvenio)
        Try
            unConvenio.PNombre = unConvenio.PNombre & " modificado"
            Assert.True(Fachada.instancia.ModificarConvenio(unConvenio))
            ' The stored convenio is matched through Convenio.Equals against the object that was
            ' saved. ToString on the match returns the modified name.
            Dim cargado As Convenio = Fachada.instancia.CargarConvenios().Cast(Of Convenio).Single(Function(c) c.Equals(unConvenio))
            Assert.Equal(unConvenio.PNombre, cargado.ToString)
            Assert.Equal("Mutualista", cargado.PContacto)
        Finally
            ' The deletion is asserted in Finally, so a failed delete fails the test even when the
            ' body passed.
            Assert.True(Fachada.instancia.EliminarConvenio(unConvenio))
        End Try
        Assert.DoesNotContain(unConvenio, Fachada.instancia.CargarConvenios().Cast(Of Convenio))
    End Sub

    <Fact>
    Public Sub EspecialidadSeGuardaModificaYElimina()
        Dim unaEspecialidad As New Especialidad(Unico("Especialidad"))
        Fachada.instancia.GuardarEspecialidad(unaEspecialidad)
        Try
            unaEspecialidad.PNombre = unaEspecialidad.PNombre & " modificada"
            Fachada.instancia.ModificarEspecialidad(unaEspecialidad)
            ' The modified name is read back by finding the especialidad through its Equals among
            ' CargarEspecialidades.
            Assert.Equal(unaEspecialidad.PNombre, Fachada.instancia.CargarEspecialidades().Cast(Of Especialidad).Single(Function(e) e.Equals(unaEspecialidad)).PNombre)
        Finally
            Fachada.instancia.EliminarEspecialidad(unaEspecialidad)
        End Try
        Assert.DoesNotContain(unaEspecialidad, Fachada.instancia.CargarEspecialidades().Cast(Of Especialidad))
    End Sub

    ''' <summary>
    ''' Los formularios toman la primera moneda como pesos y la segunda como dólares.
    ''' </summary>
    <Fact>
    Public Sub MonedasVienenPorIdYGuardanSuSimbolo()
        Dim unaMoneda As New Moneda
        unaMoneda.PNombre = Unico("Moneda")
        unaMoneda.PSimbolo = "R$"
        Fachada.instancia.GuardarMoneda(unaMoneda)
        Try
            unaMoneda.PSimbolo = "Bs."
            Assert.True(Fachada.instancia.ModificarMoneda(unaMoneda))

            Dim monedas As List(Of Moneda) = Fachada.instancia.CargarMonedas().Cast(Of Moneda).ToList
            ' A freshly added currency must not come first: ids 1 and 2 stay first and second,
            ' which is what the forms and the Pesos and Dolares properties depend on.
            Assert.Equal(1, monedas(0).PIdMoneda)
            Assert.Equal(2, monedas(1).PIdMoneda)
            Assert.Equal("Bs.", monedas.Single(Function(m) m.PIdMoneda = unaMoneda.PIdMoneda).PSimbolo)
        Finally
            Assert.True(Fachada.instancia.EliminarMoneda(unaMoneda))
        End Try
        ' Absence is checked by id rather than by object, because the list holds newly loaded
        ' Moneda instances.
        Assert.DoesNotContain(unaMoneda.PIdMoneda, Fachada.instancia.CargarMonedas().Cast(Of Moneda).Select(Function(m) m.PIdMoneda))
    End Sub

    <Fact>
    Public Sub NotaSeGuardaMueveModificaYElimina()
        Dim unUsuario As Usuario = NuevoUsuario(TipoUsuario.GESTOR, "clave")
        Try
            ' The note starts at X 10. Below it is moved to X 300 and its text is changed, both in
            ' a single ModificarNota.
            Dim unaNota As New Nota(10, 20, "Llamar al laboratorio", unUsuario)
            Fachada.instancia.GuardarNota(unaNota)
            unaNota.PCoordenadaX = 300
            unaNota.PTexto = "Llamar al laboratorio el lunes"
            Assert.True(Fachada.instancia.ModificarNota(unaNota))

            Dim cargada As Nota = Fachada.instancia.CargarNotaXIdUsuario(unUsuario.PIdUsuario).Cast(Of Nota).Single()
            Assert.Equal(300, cargada.PCoordenadaX)
            Assert.Equal("Llamar al laboratorio el lunes", cargada.PTexto)

            ' The loaded note is the one deleted, so deletion needs only what CargarNotaXIdUsuario
            ' returns.
            Assert.True(Fachada.instancia.EliminarNota(cargada))
            Assert.Empty(Fachada.instancia.CargarNotaXIdUsuario(unUsuario.PIdUsuario))
        Finally
            Fachada.instancia.EliminarUsuario(unUsuario)
        End Try
    End Sub

    ''' <summary>
    ''' IUDirectorio busca y quita contactos con un contacto que solo lleva el id.
    ''' </summary>
    <Fact>
    Public Sub ContactoSeGuardaModificaYElimina()
        Dim unContacto As Contacto = NuevoContacto()
        Dim buscado As New Contacto
        ' This object carries only the id. IndexOf and DoesNotContain find the stored contact
        ' through Equals with it, and IndexOf returns -1 when nothing matches, which makes the
        ' indexer throw.
        buscado.PIdContacto = unContacto.PIdContacto
        Try
            unContacto.PTelefono = "2400 2222"
            Assert.True(Fachada.instancia.ModificarContacto(unContacto))

            Dim lista As ArrayList = Fachada.instancia.CargarContactos()
            Dim cargado As Contacto = lista(lista.IndexOf(buscado))
            Assert.Equal("2400 2222", cargado.PTelefono)
            Assert.Equal("Proveedor", cargado.PCategoria)
        Finally
            ' The contact is deleted through the id-only object, as IUDirectorio does.
            Assert.True(Fachada.instancia.EliminarContacto(buscado))
        End Try
        Assert.DoesNotContain(buscado, Fachada.instancia.CargarContactos().Cast(Of Contacto))
    End Sub

#End Region

#Region "Reglas"

    <Fact>
    Public Sub DatosFaltantesOIncorrectosSeRechazanConSuMensaje()
        Dim sinSimbolo As New Moneda
        ' A single space counts as a missing symbol, just as a blank name does for convenio,
        ' especialidad and usuario below.
        sinSimbolo.PSimbolo = " "
        Assert.Equal("Ingrese Simbólo.", Mensaje(Sub() Fachada.instancia.GuardarMoneda(sinSimbolo)))

        Dim sinNombre As New Convenio
        sinNombre.PNombre = " "
        Assert.Equal("Ingrese el nombre.", Mensaje(Sub() Fachada.instancia.GuardarConvenio(sinNombre)))
        Assert.Equal("Ingrese el nombre.", Mensaje(Sub() Fachada.instancia.GuardarEspecialidad(New Especialidad(""))))
        Dim laboratorioSinNombre As New Laboratorio
        laboratorioSinNombre.PNombre = ""
        Assert.Equal("Ingrese el nombre.", Mensaje(Sub() Fachada.instancia.GuardarLaboratorio(laboratorioSinNombre)))

        Dim clinica As Clinica = Fachada.instancia.CargarClinicas()(0)
        Dim gestor As TipoUsuario = Fachada.instancia.CargarTipoUsuarioXNombre(TipoUsuario.GESTOR)
        Assert.Equal("Ingrese el nombre de usuario.", Mensaje(Sub() Fachada.instancia.GuardarUsuario(New Usuario(" ", "clave", clinica, gestor))))
        ' This expects a user named admin to exist already, and the name check rejects a second
        ' one with this message.
        Assert.Equal("Ya existe el usuario admin.", Mensaje(Sub() Fachada.instancia.GuardarUsuario(New Usuario("admin", "clave", clinica, gestor))))

        Dim contactoSinTelefono As New Contacto
        contactoSinTelefono.PNombre = "Contacto"
        contactoSinTelefono.PTelefono = ""
        ' The missing-phone message comes from ModificarContacto even for a contact that was never
        ' saved and has no id.
        Assert.Equal("Ingrese el teléfono.", Mensaje(Sub() Fachada.instancia.ModificarContacto(contactoSinTelefono)))

        ' The cuota has a new empty Paciente, and it is rejected for its zero value before
        ' anything is stored.
        Dim cuotaEnCero As New Cuota(New Paciente, "Ortodoncia", 0, True, 1, 1, Date.Today, 0)
        Assert.Equal("El valor de la cuota debe ser mayor a cero.", Mensaje(Sub() Fachada.instancia.GuardarCuota(cuotaEnCero)))
    End Sub

    ''' <summary>
    ''' Un horario nuevo no puede empezar después de terminar ni pisar otro del mismo día.
    ''' </summary>
    <Fact>
    Public Sub HorarioIncorrectoOSuperpuestoSeRechaza()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Try
            ' Tuesday 12:00 to 08:00 ends before it starts, and 08:00 to 08:00 has no length. Each
            ' has its own message.
            Assert.Equal("La hora desde no puede ser superior a la hora hasta.", Mensaje(Sub() Fachada.instancia.GuardarHorario(New Horario(Horario.MARTES, "12:00", "08:00", unOdontologo))))
            Assert.Equal("La hora desde no puede ser igual a la hora hasta.", Mensaje(Sub() Fachada.instancia.GuardarHorario(New Horario(Horario.MARTES, "08:00", "08:00", unOdontologo))))

            Fachada.instancia.GuardarHorario(New Horario(Horario.MARTES, "08:00", "12:00", unOdontologo))
            ' Tuesday 11:00 to 14:00 overlaps 08:00 to 12:00 between 11:00 and 12:00, so it is
            ' rejected. The same range on Wednesday is accepted, which leaves 2 horarios.
            Assert.Equal("Rango de horario incorrecto.", Mensaje(Sub() Fachada.instancia.GuardarHorario(New Horario(Horario.MARTES, "11:00", "14:00", unOdontologo))))
            Fachada.instancia.GuardarHorario(New Horario(Horario.MIERCOLES, "11:00", "14:00", unOdontologo))
            Assert.Equal(2, Fachada.instancia.CargarHorariosXOdontologo(unOdontologo.PIdOdontologo).Count)
        Finally
            BorrarOdontologo(unOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' Odontólogos, pacientes, convenios y especialidades con información relacionada no se borran.
    ''' </summary>
    <Fact>
    Public Sub BajasConInformacionRelacionadaSeRechazan()
        Dim unOdontologo As Odontologo = NuevoOdontologo()
        Dim unConvenio As New Convenio
        unConvenio.PNombre = Unico("Convenio")
        unConvenio.PContacto = ""
        Fachada.instancia.GuardarConvenio(unConvenio)
        Dim unaEspecialidad As New Especialidad(Unico("Especialidad"))
        Fachada.instancia.GuardarEspecialidad(unaEspecialidad)
        Try
            Dim unPaciente As Paciente = NuevoPaciente(unOdontologo, unConvenio)
            Dim unaCuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)
            ' One movement of 100 in Pesos with the new especialidad ties together the
            ' odontologist, the patient's account, the convenio (through the patient) and the
            ' especialidad. Each of the four deletions below then has related data.
            Fachada.instancia.AgregarMovimientoACuentaCorriente(unaCuenta, New Movimiento(unaCuenta, Pesos, "Consulta", Date.Today, 100, 0, 0, unaEspecialidad, False, False), unOdontologo)

            Assert.Equal("No se puede eliminar, hay información relacionada a el odontólogo.", Mensaje(Sub() Fachada.instancia.EliminarOdontologo(unOdontologo)))
            Assert.Equal("El paciente no se puede eliminar. Ya se han generado movimientos en su cuenta corriente.", Mensaje(Sub() Fachada.instancia.EliminarPaciente(unPaciente)))
            Assert.Equal("No se puede eliminar, hay información relacionada a el convenio.", Mensaje(Sub() Fachada.instancia.EliminarConvenio(unConvenio)))
            Assert.Equal("No se puede eliminar, hay información relacionada a la especialidad.", Mensaje(Sub() Fachada.instancia.EliminarEspecialidad(unaEspecialidad)))
            ' The refused deletion left the patient in place.
            Assert.NotNull(Fachada.instancia.CargarPacienteXId(unPaciente.PIdPaciente))
        Finally
            ' BorrarOdontologo removes the patient and empties its account first, and only after
            ' that can the convenio and the especialidad be deleted.
            BorrarOdontologo(unOdontologo)
            Intentar(Sub() Fachada.instancia.EliminarConvenio(unConvenio))
            Intentar(Sub() Fachada.instancia.EliminarEspecialidad(unaEspecialidad))
        End Try
    End Sub

    ''' <summary>
    ''' La última actualización se busca por el PC que la pide.
    ''' </summary>
    <Fact>
    Public Sub UltimaActualizacionEsLaDelPcPedido()
        Dim unaActualizacion As New Actualizacion
        ' The id falls between 2,000,000,000 and 2,099,999,999, which fits in an Int32. It is
        ' random so concurrent runs rarely collide, and large so the latest update should be this
        ' one or a higher one.
        unaActualizacion.pIdActualizacion = 2000000000 + New Random().Next(100000000)
        unaActualizacion.pNroActualizacion = "9.9.9"
        Fachada.instancia.agregarActualizacion(unaActualizacion)
        Try
            ' A unique PC name has no updates, so the result is Nothing.
            Assert.Null(Fachada.instancia.CargarUltimaActualizacion(Unico("pc sin actualizaciones")))
            ' The returned id only has to be at least the inserted one, because other rows may
            ' carry higher ids.
            Assert.True(Fachada.instancia.CargarUltimaActualizacion("").pIdActualizacion >= unaActualizacion.pIdActualizacion)
        Finally
            Fachada.instancia.eliminarActualizacion(unaActualizacion)
        End Try
    End Sub

#End Region

End Class
