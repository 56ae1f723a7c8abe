Imports System.Globalization
Imports System.Threading
Imports Dominio
Imports Servicios
Imports [Interface]
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils.Menu

''' <summary>
''' La agenda como la abre la ventana principal, detrás de la licencia: un gestor entra por
''' IULogin.login, el menú Agenda abre IUAgenda y se usa como lo hace un usuario (botones, clics en el
''' calendario y su menú contextual); el resultado se lee por la Fachada.
''' </summary>
Public Class AgendaTests
    Implements IDisposable

    ''' <summary>
    ''' Password used both to create the gestor user and to log in with it, so the two must stay the
    ''' same.
    ''' </summary>
    Private Const CLAVE As String = "clave1"

    Private ReadOnly od As Odontologo
    Private ReadOnly pac As Paciente
    Private ReadOnly iu As IUAgenda

    ''' <summary>
    ''' Each test gets a new instance, and xUnit calls Dispose after it. The dentist is given hours
    ''' from 08:00 to 20:00 on all seven days, so today and the neighbouring day used in the test
    ''' are working days on any weekday the suite runs.
    ''' </summary>
    Public Sub New()
        Entorno.Preparar()
        od = NuevoOdontologo()
        ' These are the same seven days the hours grid is later expected to list as 7 rows.
        For Each dia As String In {Horario.LUNES, Horario.MARTES, Horario.MIERCOLES, Horario.JUEVES, Horario.VIERNES, Horario.SABADO, Horario.DOMINGO}
            Fachada.instancia.GuardarHorario(New Horario(dia, "08:00", "20:00", od))
        Next
        pac = NuevoPaciente(od)
        iu = AbrirAgenda()
    End Sub

    ''' <summary>
    ''' Closes the forms that Mias returns before removing the dentist created in New.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Mias()
            f.Close()
        Next
        BorrarOdontologo(od)
    End Sub

    Private Shared Function AbrirAgenda() As IUAgenda
        Dim u As Usuario = NuevoUsuario(TipoUsuario.GESTOR, CLAVE)
        ' Logs in with the new gestor and opens IUAgenda through the CitasToolStripMenuItem entry,
        ' as the main window does.
        Return AbrirDesdeElMenu(Of IUAgenda)(Entrar(u.PNombreUsuario, CLAVE), "CitasToolStripMenuItem")
    End Function

    ''' <summary>
    ''' Searches nested controls too, and takes the first match; with no match, indexing the empty
    ''' result throws.
    ''' </summary>
    Private Function Ctl(Of T As System.Windows.Forms.Control)(ByVal nombre As String) As T
        Return CType(iu.Controls.Find(nombre, True)(0), T)
    End Function

    Private ReadOnly Property Calendario As SchedulerControl
        Get
            Return Ctl(Of SchedulerControl)("SCControlCalendario")
        End Get
    End Property

    Private Shared Sub Raton(ByVal c As System.Windows.Forms.Control, ByVal metodo As String, ByVal boton As MouseButtons, ByVal p As Point)
        ' OnMouseDown and OnMouseUp are protected, so they are called by reflection with one click
        ' at the point and a wheel delta of 0.
        GetType(System.Windows.Forms.Control).GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(boton, 1, p.X, p.Y, 0)})
    End Sub

    Private Shared Sub ClicDeRaton(ByVal c As System.Windows.Forms.Control, ByVal boton As MouseButtons, ByVal p As Point)
        ' A click is a press followed by a release at the same point.
        Raton(c, "OnMouseDown", boton, p)
        Raton(c, "OnMouseUp", boton, p)
    End Sub

    ''' <summary>
    ''' Busca con clics el punto del calendario donde está la cita y lo devuelve (la deja elegida).
    ''' </summary>
    Private Function PuntoDeLaCita(ByVal idCita As Integer) As Point
        ' Refresh lays the calendar out before the scan. The scan clicks a grid of points, y from
        ' 50 in 5-pixel steps and x from 60 to Width-30 in 20-pixel steps (width 600 gives x = 60,
        ' 80 … 560), until exactly one appointment is selected and its IdCita matches. A match
        ' that never comes throws.
        Dim sc As SchedulerControl = Calendario
        sc.Refresh()
        For y As Integer = 50 To sc.ClientSize.Height - 1 Step 5
            For x As Integer = 60 To sc.ClientSize.Width - 30 Step 20
                ClicDeRaton(sc, MouseButtons.Left, New Point(x, y))
                ' The match is checked by the IdCita custom field, not by position, since several
                ' citas can share the view.
                If sc.SelectedAppointments.Count = 1 AndAlso CInt(sc.SelectedAppointments(0).CustomFields("IdCita")) = idCita Then Return New Point(x, y)
            Next
        Next
        Throw New Exception("La cita " & idCita & " no se ve en el calendario.")
    End Function

    ''' <summary>
    ''' Clic derecho sobre la cita: devuelve el menú que arma IUAgenda para ella.
    ''' </summary>
    Private Function MenuDeLaCita(ByVal idCita As Integer) As DXPopupMenu
        Dim p As Point = PuntoDeLaCita(idCita)
        Dim menu As DXPopupMenu = Nothing
        ' The handler only keeps the menu the calendar prepares. It is removed afterwards so later
        ' right clicks do not replace it.
        Dim tomar As PreparePopupMenuEventHandler = Sub(s, e) menu = e.Menu
        AddHandler Calendario.PreparePopupMenu, tomar
        ' A right click on a cita must open no modal window; any window that does open is closed.
        Assert.Empty(Respondiendo(Sub() ClicDeRaton(Calendario, MouseButtons.Right, p), Sub(f) f.Close()))
        RemoveHandler Calendario.PreparePopupMenu, tomar
        Return menu
    End Function

    Private Shared Function Elemento(ByVal items As DXMenuItemCollection, ByVal texto As String) As DXMenuItem
        ' Captions are trimmed before comparing. First throws when no item has the text.
        Return items.First(Function(i) i.Caption.Trim = texto)
    End Function

    Private Sub ElegirOdontologo()
        Dim cbo As ComboBox = Ctl(Of ComboBox)("cboOdontologos")
        ' Picks the item by id, so it works even when the combo holds other instances of the same
        ' dentist.
        cbo.SelectedItem = cbo.Items.Cast(Of Odontologo).First(Function(x) x.PIdOdontologo = od.PIdOdontologo)
    End Sub

    Private Function Citas() As List(Of Cita)
        Return Fachada.instancia.CargarCitasXOdontologo(od).Cast(Of Cita).ToList
    End Function

    ''' <summary>
    ''' Corre accion respondiendo sus ventanas modales: cada diálogo de la agenda con su respuesta; un
    ''' mensaje (que la prueba no espera) se guarda y cierra también el diálogo que lo abrió.
    ''' </summary>
    Private Function Respondiendo(ByVal accion As Action, ByVal respuesta As Action(Of Form)) As List(Of String)
        ' Each modal form is inspected through its non-public msgbox_text field. A form without
        ' it, or with text starting with "¿", gets the test's answer. Any other text is recorded,
        ' and the open modal forms are closed in reverse of Mias's order. The recorded messages
        ' must be empty, and ConModales's own list is returned.
        Dim mensajes As New List(Of String)
        Dim vistos As List(Of String) = ConModales(accion,
            Sub(f)
                Dim texto As Reflection.FieldInfo = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If texto Is Nothing OrElse CStr(texto.GetValue(f)).StartsWith("¿") Then
                    respuesta(f)
                Else
                    mensajes.Add(CStr(texto.GetValue(f)))
                    For Each m As Form In Mias().Where(Function(x) x.Modal).Reverse
                        m.Close()
                    Next
                End If
            End Sub)
        Assert.Empty(mensajes)
        Return vistos
    End Function

    Private Shared Function Hallar(Of T As System.Windows.Forms.Control)(ByVal f As Form, ByVal nombre As String) As T
        ' Works like Ctl, but searches a dialog instead of the agenda.
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    <Fact>
    Public Sub SemanaDeUnOdontologoConCitasEventoMenuAsistenciaVistasEImpresion()
        ' Los días de los horarios se guardan en castellano: la agenda corre en la cultura de la clínica.
        Dim cultura As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-UY")
        ' Finally puts the culture back even when an assertion fails.
        Try
            Dim hoy As Date = Date.Today
            Dim primera As New CitaPaciente(hoy, "09:00", "09:30", hoy, "08:00", pac, od, "Control", 1)
            Fachada.instancia.GuardarCita(primera)
            ' Otro día de la misma semana (que empieza el lunes).
            Dim otra As New CitaPaciente(If(hoy.DayOfWeek = DayOfWeek.Sunday, hoy.AddDays(-1), hoy.AddDays(1)), "10:00", "10:45", hoy, "08:00", pac, od, "", 2)
            Fachada.instancia.GuardarCita(otra)

            ' Choosing the dentist must open no modal window. The grid then shows one row per day
            ' saved in New, and the calendar loads both citas.
            Assert.Empty(Respondiendo(AddressOf ElegirOdontologo, Sub(f) f.Close()))
            Assert.Equal(7, Ctl(Of DataGridView)("dgvHorariosOdontologos").Rows.Count)
            Dim almacen As SchedulerStorage = Calendario.Storage
            Assert.Equal(2, almacen.Appointments.Count)

            ' Nueva cita con la búsqueda de horarios libres.
            Dim modales As List(Of String) = Respondiendo(Sub() Clic(Ctl(Of Button)("btnNuevaCita")),
                Sub(f)
                    Hallar(Of Button)(f, "btnMaximizarMinimizar").PerformClick()
                    Hallar(Of DateTimePicker)(f, "dtpFecha").Value = hoy
                    Hallar(Of MaskedTextBox)(f, "txtAPartirDe").Text = "09:00"
                    ' The expected cita, 10:00 to 10:30, lasts exactly this 30-minute interval.
                    Hallar(Of ComboBox)(f, "cboIntervalos").Text = "30"
                    Hallar(Of Button)(f, "btnBuscarHorarios").PerformClick()
                    Dim g As DataGridView = Hallar(Of DataGridView)(f, "dgvHora")
                    ' The third free hour, clicked.
                    ClicEnFila(g, 2)
                    Dim cbo As ComboBox = Hallar(Of ComboBox)(f, "cboPacientes")
                    cbo.SelectedItem = cbo.Items.Cast(Of Paciente).First(Function(x) x.PIdPaciente = pac.PIdPaciente)
                    Hallar(Of Button)(f, "btnGuardar").PerformClick()
                End Sub)
            ' Only the cita dialog appeared, so saving showed no message.
            Assert.Equal({"IUABMCita"}, modales.ToArray)
            ' The new cita is the one whose id is neither of the two saved above.
            Dim nueva As Cita = Citas().Single(Function(c) c.PIdCita <> primera.PIdCita AndAlso c.PIdCita <> otra.PIdCita)
            Assert.Equal("10:00", nueva.PHoraDesde)
            Assert.Equal("10:30", nueva.PHoraHasta)
            ' The calendar's storage grows to 3, so it reloads after the dialog saves.
            Assert.Equal(3, almacen.Appointments.Count)

            ' Nuevo evento.
            modales = Respondiendo(Sub() Clic(Ctl(Of Button)("btnNuevoEvento")),
                Sub(f)
                    Hallar(Of MaskedTextBox)(f, "txtHoraDesde").Text = "12:00"
                    Hallar(Of MaskedTextBox)(f, "txtHoraHasta").Text = "13:00"
                    Hallar(Of TextBox)(f, "txtObservaciones").Text = "Congreso"
                    Hallar(Of Button)(f, "btnGuardar").PerformClick()
                End Sub)
            Assert.Equal({"IUABMEvento"}, modales.ToArray)
            ' The event is found by its observation text, and it must not be a patient cita.
            Dim evento As Cita = Citas().Single(Function(c) c.PObservaciones = "Congreso")
            Assert.IsNotType(Of CitaPaciente)(evento)
            Assert.Equal(4, almacen.Appointments.Count)

            ' Menú de la cita: modificar.
            Dim menu As DXPopupMenu = MenuDeLaCita(primera.PIdCita)
            ' The last three menu entries, in this order, are the ones IUAgenda adds for a cita.
            Assert.Equal({"Modificar", "Eliminar", "Asistencia"}, menu.Items.Skip(menu.Items.Count - 3).Select(Function(i) i.Caption.Trim).ToArray)
            modales = Respondiendo(Sub() Elemento(menu.Items, "Modificar").GenerateClickEvent(),
                Sub(f)
                    Hallar(Of MaskedTextBox)(f, "txtHoraSeleccionada").Text = "11:00"
                    Hallar(Of Button)(f, "btnGuardar").PerformClick()
                End Sub)
            Assert.Equal({"IUABMCita"}, modales.ToArray)
            ' The stored cita is read back to check that the new hour was saved.
            Assert.Equal("11:00", Fachada.instancia.CargarCitaXId(primera.PIdCita).PHoraDesde)

            ' Asistencia.
            menu = MenuDeLaCita(primera.PIdCita)
            Dim asistencia As DXSubMenuItem = CType(Elemento(menu.Items, "Asistencia"), DXSubMenuItem)
            ' Faltó lives in the Asistencia sub-menu and must open no window; the stored
            ' asistencia becomes FALTO.
            Assert.Empty(Respondiendo(Sub() Elemento(asistencia.Items, "Faltó").GenerateClickEvent(), Sub(f) f.Close()))
            Assert.Equal(Cita.FALTO, Fachada.instancia.CargarCitaXId(primera.PIdCita).Pasistencia)

            ' El menú de un evento no tiene asistencia.
            menu = MenuDeLaCita(evento.PIdCita)
            Assert.DoesNotContain(menu.Items, Function(i) i.Caption.Trim = "Asistencia")

            ' Semana: la otra cita se elimina desde su menú.
            Clic(Ctl(Of Button)("btnSemana"))
            Assert.Equal(SchedulerViewType.WorkWeek, Calendario.ActiveViewType)
            menu = MenuDeLaCita(otra.PIdCita)
            ' Eliminar asks exactly one question, which is answered Yes; after that the cita can
            ' no longer be loaded.
            modales = Respondiendo(Sub() Elemento(menu.Items, "Eliminar").GenerateClickEvent(), Sub(f) f.DialogResult = DialogResult.Yes)
            Assert.Equal(1, modales.Count)
            Assert.Null(Fachada.instancia.CargarCitaXId(otra.PIdCita))

            Clic(Ctl(Of Button)("btnMes"))
            Assert.Equal(SchedulerViewType.Month, Calendario.ActiveViewType)
            Clic(Ctl(Of Button)("btnDay"))
            Assert.Equal(SchedulerViewType.Day, Calendario.ActiveViewType)

            ' Vista previa de impresión.
            modales = Respondiendo(Sub() Clic(Ctl(Of Button)("Btnimprimir")), Sub(f) f.Close())
            Assert.Equal(1, modales.Count)
        Finally
            Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

End Class
