Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The configuration job (IUConfig) as the program opens it: New IUConfig(usuario), CargarDatos,
''' then the section's fields and buttons. The form reports through MsgBox: a timer answers each
''' message box with Yes and keeps its text, so confirmations go ahead and messages can be read.
''' </summary>
Public Class ConfiguracionTests
    Implements IDisposable

    ''' <summary>
    ''' Every message box text Responder reads, in the order shown; UltimoMensaje reads the last
    ''' one, and the Horarios test compares the whole list. xUnit builds a new instance for each
    ''' test, so the list starts empty every time.
    ''' </summary>
    Private ReadOnly mensajes As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread's message loop, so it also fires while a modal
    ''' MsgBox runs its own loop, and at most every 50 ms.
    ''' </summary>
    Private ReadOnly temporizador As New System.Windows.Forms.Timer With {.Interval = 50}
    ''' <summary>
    ''' Forms this test showed or entered, closed in Dispose.
    ''' </summary>
    Private ReadOnly abiertos As New List(Of Form)

    Public Sub New()
        Entorno.Preparar()
        ' The handler is attached before Start, so no tick is lost.
        AddHandler temporizador.Tick, AddressOf Responder
        temporizador.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops before any form closes, so Responder answers no box from here on.
        temporizador.Stop()
        For Each f As Form In abiertos
            f.Close()
        Next
    End Sub

    Private Sub Responder(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Mias()
            ' A box already given a result but not yet closed still has a result, so it is skipped
            ' and its text is not recorded twice.
            If f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                mensajes.Add(TextoDelMensaje(f))
                ' Setting DialogResult on a modal form closes it, which lets the MsgBox call in
                ' the form return Yes.
                f.DialogResult = DialogResult.Yes
                ' Only one box per tick: if boxes stack, the next tick answers the next one.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>IULogin "Configuraciones": the administrator's login opens IUConfig.</summary>
    Private Function AbrirComoAdministrador() As IUConfig
        ' The administrator's login, as IULogin does for Configuraciones.
        Dim u As Usuario = Fachada.instancia.LoginConfig("admin", "admin")
        Dim iu As New IUConfig(u)
        iu.CargarDatos()
        Return Mostrar(iu)
    End Function

    ''' <summary>IULogin.ValidarUsuarios on the first run: user 1 of clinic 1.</summary>
    Private Function AbrirPrimeraVez() As IUConfig
        ' The user is built by hand and never loaded, with only the two ids set; the Odontologos
        ' test then expects clinic 1 on what it creates.
        Dim u As New Usuario
        Dim c As New Clinica
        c.PIdClinica = 1
        u.PIdUsuario = 1
        u.PUnaClinica = c
        Dim iu As New IUConfig(u)
        iu.CargarDatos()
        Return Mostrar(iu)
    End Function

    ''' <summary>Shown without blocking (the program uses ShowDialog), so Visible can be read.</summary>
    Private Function Mostrar(ByVal iu As IUConfig) As IUConfig
        ' Show returns at once, so the test goes on with the form open; Dispose closes it through
        ' abiertos.
        iu.Show()
        abiertos.Add(iu)
        Return iu
    End Function

    Private Shared Sub Escribir(ByVal iu As Form, ByVal nombre As String, ByVal texto As String)
        ' Setting Text raises TextChanged as typing would, but no key events.
        Ctl(Of System.Windows.Forms.Control)(iu, nombre).Text = texto
    End Sub

    Private Shared Sub Elegir(ByVal iu As Form, ByVal combo As String, ByVal texto As String)
        Dim cbo As ComboBox = Ctl(Of ComboBox)(iu, combo)
        ' Setting SelectedIndex raises the combo's SelectedIndexChanged, so the form reacts as to
        ' a user's choice.
        cbo.SelectedIndex = cbo.FindStringExact(texto)
        ' A name not in the list gives -1, which would only clear the selection; this check stops
        ' the test there instead.
        Assert.NotEqual(-1, cbo.SelectedIndex)
    End Sub

    Private Shared Sub Clic(ByVal iu As Form, ByVal boton As String)
        Pantallas.Clic(Ctl(Of System.Windows.Forms.Control)(iu, boton))
    End Sub

    Private Function UltimoMensaje() As String
        ' With no message recorded the index is -1 and the list throws.
        Return mensajes(mensajes.Count - 1)
    End Function

    Private Shared Function Nombres(ByVal lista As ArrayList) As List(Of String)
        ' The comparison rests on each loaded object's ToString giving the name the combo shows.
        Return lista.Cast(Of Object).Select(Function(o) o.ToString()).ToList()
    End Function

    ''' <summary>The names each section's combo shows, read again from the database.</summary>
    Private Shared Function NombresEnBase(ByVal seccion As String) As List(Of String)
        Select Case seccion
            Case "Laboratorio" : Return Nombres(Fachada.instancia.CargarLaboratorios())
            Case "Convenio" : Return Nombres(Fachada.instancia.CargarConvenios())
            ' Covers "Especialidad" and any other section name.
            Case Else : Return Nombres(Fachada.instancia.CargarEspecialidades())
        End Select
    End Function

    <Theory>
    <InlineData("Laboratorio", "txtNombreLaboratorio", "cboLaboratorios", "btnAgregarLaboratorio", "btnModoficarLaboratorio", "btnEliminarLaboratorio")>
    <InlineData("Convenio", "txtConvenioNombre", "cboConvenios", "btnConvenioAgregar", "btnModificarConvenio", "btnConvenioEliminar")>
    <InlineData("Especialidad", "txtEspecialidadNombre", "cboEspecialidades", "btnEspecialidadAgregar", "btnEspecialidadModificar", "btnEspecialidadEliminar")>
    Public Sub Seccion_agrega_modifica_y_elimina(ByVal seccion As String, ByVal txtNombre As String, ByVal cbo As String, ByVal agregar As String, ByVal modificar As String, ByVal eliminar As String)
        ' Each InlineData row runs as a test of its own, with its own form and messages.
        Dim iu As IUConfig = AbrirComoAdministrador()
        Dim nombre As String = Unico(seccion)

        Escribir(iu, txtNombre, nombre)
        Clic(iu, agregar)
        ' Checked against the database, not the combo, then against the form's success message.
        Assert.Contains(nombre, NombresEnBase(seccion))
        Assert.Contains("correctamente", UltimoMensaje())

        Elegir(iu, cbo, nombre)
        ' Choosing the entry loads its name back into the text box before it is changed.
        Assert.Equal(nombre, Ctl(Of System.Windows.Forms.Control)(iu, txtNombre).Text)
        Escribir(iu, txtNombre, nombre & "m")
        Clic(iu, modificar)
        Assert.Contains(nombre & "m", NombresEnBase(seccion))
        ' The old name is gone, so the entry was changed in place and no second one added.
        Assert.DoesNotContain(nombre, NombresEnBase(seccion))

        Elegir(iu, cbo, nombre & "m")
        Clic(iu, eliminar)
        Assert.DoesNotContain(nombre & "m", NombresEnBase(seccion))
        ' The entry is gone from both the database and the combo.
        Assert.Equal(-1, Ctl(Of ComboBox)(iu, cbo).FindStringExact(nombre & "m"))
    End Sub

    <Fact>
    Public Sub Laboratorio_guarda_todos_sus_campos()
        Dim iu As IUConfig = AbrirComoAdministrador()
        Dim nombre As String = Unico("Lab")
        Escribir(iu, "txtNombreLaboratorio", nombre)
        Escribir(iu, "txtTelefonoLaboratorio", "099123456")
        Escribir(iu, "txtDireccionLaboratorio", "Calle 1")
        Escribir(iu, "txtContactoLaboratorio", "Ana")
        Escribir(iu, "txtMailLaboratorio", "lab@example.com")
        Escribir(iu, "txtObservacionesLaboratorio", "obs")
        Clic(iu, "btnAgregarLaboratorio")

        ' A second form loads everything again from the database, so its fields show what was
        ' stored, not what the first form still holds.
        Dim otra As IUConfig = AbrirComoAdministrador()
        Elegir(otra, "cboLaboratorios", nombre)
        Assert.Equal({"099123456", "Calle 1", "Ana", "lab@example.com", "obs"},
                     {"txtTelefonoLaboratorio", "txtDireccionLaboratorio", "txtContactoLaboratorio", "txtMailLaboratorio", "txtObservacionesLaboratorio"}.Select(Function(n) Ctl(Of System.Windows.Forms.Control)(otra, n).Text).ToArray())
        ' The laboratory is deleted again at the end.
        Clic(otra, "btnEliminarLaboratorio")
    End Sub

    <Fact>
    Public Sub Odontologos_en_el_primer_inicio_agrega_modifica_y_elimina_con_su_usuario()
        Dim iu As IUConfig = AbrirPrimeraVez()
        Dim usuario As String = Unico("od")
        Escribir(iu, "txtOdontologoNombre", "Nombre" & usuario)
        Escribir(iu, "txtOdontologoApellido", "Apellido")
        Escribir(iu, "txtOdontologoMail", "od@example.com")
        Escribir(iu, "txtOdontologoUsuario", usuario)
        Escribir(iu, "txtOdontologoPassword", "clave")
        Clic(iu, "btnOdontologoAgregar")

        ' The login proves the user was stored with its password; the clinic is the 1 given by
        ' AbrirPrimeraVez.
        Dim u As Usuario = Fachada.instancia.Login(usuario, "clave")
        Assert.Equal(1, u.PUnaClinica.PIdClinica)
        Assert.Equal(TipoUsuario.ODONTOLOGO, Fachada.instancia.CargarTipoUsuarioXid(u.PTipoUsuario.PIdTipoUsuario).PNombre)
        Assert.Equal("Nombre" & usuario, Fachada.instancia.CargarOdontologoXUsuario(u.PIdUsuario).PNombre)
        ' The new user is offered in the users' section too.
        Assert.NotEqual(-1, Ctl(Of ComboBox)(iu, "cboUsuarios").FindStringExact(usuario))

        ' The dentist is found in the combo by its first name, which carries the unique part.
        Elegir(iu, "cboOdontologos", "Nombre" & usuario)
        Assert.Equal(usuario, Ctl(Of System.Windows.Forms.Control)(iu, "txtOdontologoUsuario").Text)
        Escribir(iu, "txtOdontologoApellido", "Otro")
        Escribir(iu, "txtOdontologoPassword", "clave2")
        Clic(iu, "btnOdontologoModificar")
        Assert.Equal("Otro", Fachada.instancia.CargarOdontologoXUsuario(u.PIdUsuario).PApellido)
        ' The new password is checked through LoginConfig.
        Assert.NotNull(Fachada.instancia.LoginConfig(usuario, "clave2"))

        Elegir(iu, "cboOdontologos", "Nombre" & usuario)
        Clic(iu, "btnOdontologoEliminar")
        ' Deleting the dentist also removes its user.
        Assert.Null(Fachada.instancia.CargarOdontologoXUsuario(u.PIdUsuario))
        Assert.Null(Fachada.instancia.CargarUsuarioXId(u.PIdUsuario))
    End Sub

    <Fact>
    Public Sub Usuarios_agrega_modifica_y_elimina()
        Dim iu As IUConfig = AbrirComoAdministrador()
        Dim nombre As String = Unico("us")
        Escribir(iu, "txtUsuarioNombre", nombre)
        Escribir(iu, "txtUsuarioPassword", "clave")
        Elegir(iu, "cboUsuarioTipoUsuario", TipoUsuario.GESTOR)
        Clic(iu, "btnUsuarioAgregar")
        Dim u As Usuario = Fachada.instancia.CargarUsuarioXNombreUsuario(nombre)
        ' The GESTOR entry of the combo is stored as type id 3.
        Assert.Equal(3, u.PTipoUsuario.PIdTipoUsuario)
        Assert.Equal(1, u.PUnaClinica.PIdClinica)

        Elegir(iu, "cboUsuarios", nombre)
        ' Choosing the user loads its type back into the type combo.
        Assert.Equal(TipoUsuario.GESTOR, Ctl(Of ComboBox)(iu, "cboUsuarioTipoUsuario").Text)
        Escribir(iu, "txtUsuarioNombre", nombre & "m")
        Clic(iu, "btnUsuarioModificar")
        Assert.Equal(nombre & "m", Fachada.instancia.CargarUsuarioXId(u.PIdUsuario).PNombreUsuario)

        Elegir(iu, "cboUsuarios", nombre & "m")
        Clic(iu, "btnUsuarioEliminar")
        Assert.Null(Fachada.instancia.CargarUsuarioXId(u.PIdUsuario))
    End Sub

    ''' <summary>
    ''' Configuraciones from the main window, twice, as the window is kept between openings: hours added
    ''' the first time are in the Horarios section's grid the second time, where they are modified and
    ''' deleted. The window's steps run while it is shown; what it showed is checked after.
    ''' </summary>
    <Fact>
    Public Sub Horarios_agrega_modifica_y_elimina_en_la_grilla_del_odontologo()
        ' A dentist of this test's own.
        Dim od As Odontologo = NuevoOdontologo()
        ' The Finally deletes the dentist even when an assertion fails.
        Try
            Dim m As MDIPrinicipal = Entrar("admin", "admin")
            ' Added so Dispose closes the main window.
            abiertos.Add(m)
            Dim vistos As New List(Of String)
            ' The menu click opens the window, and the callback gets each form shown while it
            ' runs: only IUConfig is worked, and closing it lets the click return. Other forms are
            ' left alone.
            Dim configurar = Sub(pasos As Action(Of IUConfig, DataGridView)) ConModales(
                Sub() Opcion(m, "ConfiguracionesToolStripMenuItem").PerformClick(),
                Sub(f)
                    If TypeOf f Is IUConfig Then
                        pasos(CType(f, IUConfig), Ctl(Of DataGridView)(f, "dgvHorariosOdontologos"))
                        f.Close()
                    End If
                End Sub)
            ' Columns 2 and 3 of each row joined by "-", rows by a space: one row gives
            ' "09:00-12:00", an empty grid "".
            Dim grilla = Function(dgv As DataGridView) String.Join(" ", dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).Value & "-" & r.Cells(3).Value))

            configurar(Sub(iu, dgv)
                           Ctl(Of ListView)(iu, "ListView1").Items(2).Selected = True
                           Elegir(iu, "cboHorariosOdontolgos", od.PNombre)
                           ' The new dentist has no hours yet, so the first entry of vistos is "".
                           vistos.Add(grilla(dgv))
                           Elegir(iu, "cboHorariosDia", Horario.MARTES)
                           Escribir(iu, "txtHorarioDesde", "09:00")
                           Escribir(iu, "txtHorarioHasta", "12:00")
                           Clic(iu, "btnHorariosAgregar")
                           ' A range that holds the one stored is refused.
                           Elegir(iu, "cboHorariosDia", Horario.MARTES)
                           ' 08:00-13:00 holds 09:00-12:00, so the form refuses it and the grid
                           ' keeps its one row.
                           Escribir(iu, "txtHorarioDesde", "08:00")
                           Escribir(iu, "txtHorarioHasta", "13:00")
                           Clic(iu, "btnHorariosAgregar")
                           vistos.Add(grilla(dgv))
                       End Sub)
            ' The one stored hour, checked through its ToString.
            Assert.Equal("martes 09:00-12:00", Assert.Single(Fachada.instancia.CargarHorariosXOdontologo(od.PIdOdontologo)).ToString())

            configurar(Sub(iu, dgv)
                           ' The kept window still has the dentist chosen, so the grid shows the
                           ' row at once.
                           vistos.Add(grilla(dgv))
                           ClicEnFila(dgv, 0)
                           vistos.Add(Ctl(Of System.Windows.Forms.Control)(iu, "txtHorarioDesde").Text)
                           ' A second click on the row clears the fields (the empty mask "  :") and the selection; a third selects it again.
                           ClicEnFila(dgv, 0)
                           ' The empty mask "  :" and a selected-row count of 0 give "  :0".
                           vistos.Add(Ctl(Of System.Windows.Forms.Control)(iu, "txtHorarioDesde").Text & dgv.SelectedRows.Count)
                           ClicEnFila(dgv, 0)
                           Escribir(iu, "txtHorarioHasta", "13:30")
                           ' Only the end changes, giving "09:00-13:30".
                           Clic(iu, "btnHorariosModificar")
                           vistos.Add(grilla(dgv))
                           ClicEnFila(dgv, 0)
                           ' The confirmation box before the delete is answered Yes by the timer
                           ' and recorded as a message.
                           Clic(iu, "btnHorariosEliminar")
                           vistos.Add(grilla(dgv))
                       End Sub)
            ' One entry per read: empty grid, after the refused add, on reopening, the chosen
            ' start, the cleared field, after the change, after the delete.
            Assert.Equal({"", "09:00-12:00", "09:00-12:00", "09:00", "  :0", "09:00-13:30", ""}, vistos)
            Assert.Empty(Fachada.instancia.CargarHorariosXOdontologo(od.PIdOdontologo))
            ' One text per box in order; clicks on rows show none.
            Assert.Equal({"El horario se ingresó correctamente.", "Rango de horario incorrecto.", "El horario se modificó correctamente.", "¿Desea continuar con la operación?", "El horario se eliminó correctamente."}, mensajes)
        Finally
            BorrarOdontologo(od)
        End Try
    End Sub

    <Fact>
    Public Sub Monedas_guarda_los_simbolos()
        Dim iu As IUConfig = AbrirComoAdministrador()
        Dim antes As ArrayList = Fachada.instancia.CargarMonedas()
        ' The first two currencies' symbols are kept to write back later; the first one should
        ' already be in txtMoneda1.
        Dim local As String = DirectCast(antes(0), Moneda).PSimbolo
        Dim secundaria As String = DirectCast(antes(1), Moneda).PSimbolo
        Assert.Equal(local, Ctl(Of System.Windows.Forms.Control)(iu, "txtMoneda1").Text)
        Try
            Escribir(iu, "txtMoneda1", "L$")
            Escribir(iu, "txtMoneda2", "S$")
            Clic(iu, "BtnGuardar")
            Dim despues As ArrayList = Fachada.instancia.CargarMonedas()
            Assert.Equal({"L$", "S$"}, {DirectCast(despues(0), Moneda).PSimbolo, DirectCast(despues(1), Moneda).PSimbolo})
        Finally
            ' Writing back the stored symbols leaves the database as the test found it for other
            ' tests.
            Escribir(iu, "txtMoneda1", local)
            Escribir(iu, "txtMoneda2", secundaria)
            Clic(iu, "BtnGuardar")
        End Try
    End Sub

    <Fact>
    Public Sub La_lista_de_la_izquierda_muestra_solo_la_seccion_elegida()
        Dim iu As IUConfig = AbrirComoAdministrador()
        ' In the same order as the items of ListView1, so item i shows group i.
        Dim secciones() As String = {"GBOdontologos", "GBUsuarios", "GBHorarios", "GBLaboratorios", "GBComvenios", "GBEspecialidades", "GBMonedas"}
        Dim lista As ListView = Ctl(Of ListView)(iu, "ListView1")
        For i As Integer = 0 To secciones.Length - 1
            lista.Items(i).Selected = True
            Dim visibles = secciones.Where(Function(s) Ctl(Of System.Windows.Forms.Control)(iu, s).Visible).ToArray()
            ' Exactly one group is visible, the chosen one.
            Assert.Equal({secciones(i)}, visibles)
        Next
    End Sub

    ''' <summary>
    ''' With the required field empty the form shows the manager's message.
    ''' </summary>
    <Fact>
    Public Sub Un_campo_vacio_muestra_el_mensaje_del_administrador()
        Dim iu As IUConfig = AbrirComoAdministrador()
        Dim casos As New List(Of String())
        casos.Add({"btnAgregarLaboratorio", "Ingrese el nombre."})
        casos.Add({"btnConvenioAgregar", "Ingrese el nombre."})
        casos.Add({"btnEspecialidadAgregar", "Ingrese el nombre."})
        casos.Add({"btnUsuarioAgregar", "Ingrese el nombre de usuario."})
        casos.Add({"btnHorariosAgregar", "Seleccione un odontólogo."})
        For Each caso As String() In casos
            ' Each add is pressed with its fields empty; for Horarios no dentist is chosen, and
            ' that is what it reports.
            Clic(iu, caso(0))
            Assert.Equal(caso(1), UltimoMensaje())
        Next

        ' The dentist's own user: its name is checked by the users' manager.
        Escribir(iu, "txtOdontologoNombre", "Nombre")
        Escribir(iu, "txtOdontologoApellido", "Apellido")
        Clic(iu, "btnOdontologoAgregar")
        Assert.Equal("Ingrese el nombre de usuario.", UltimoMensaje())

        ' A single space is enough for the symbol to count as missing.
        Escribir(iu, "txtMoneda1", " ")
        Clic(iu, "BtnGuardar")
        Assert.Equal("Ingrese Simbólo.", UltimoMensaje())
    End Sub

End Class
