' Main MDI window of the dental-practice client: its menu handlers open child forms inside this
' window, and two worker threads started on load generate due installments and check for failed
' SMS reminders. Most child forms are created on first use, kept in fields and reused, so
' reopening one keeps its state, with a reload step on each opening for some of them. Note forms
' are tracked in a list so that every other menu handler can close them first through CerrarNotas.
' CargarPermisosUsuario hides menus by user type and needs unUsuario to be set.
Imports Dominio
Imports Servicios
Imports System.Threading
Public Class MDIPrinicipal
    ''' <summary>
    ''' Not assigned in the code here; only PintarFondo reads its size.
    ''' </summary>
    Private ctlMDI As MdiClient
    Private unOdontologo As Odontologo
    Private unUsuario As Usuario
    Private iuAgenda As IUAgenda
    Private iuPacientes As IUGestionPaciente
    Private iuControles As IUControles
    Private iuCaja As IUCaja
    ''' <summary>
    ''' Holds every note form added by the Notas handler; CerrarNotas closes each entry but leaves
    ''' it in the list.
    ''' </summary>
    Private listaiuNotas As New ArrayList
    ''' <summary>
    ''' Created at declaration, unlike the other forms, and replaced by a new instance on each
    ''' opening of the SMS report.
    ''' </summary>
    Private iuInformes As New IUInformes
    Private iuConfiguracion As IUConfig
    Private iuDiractorio As IUDirectorio
    Private iuLaboratorios As IUTrabajosLaboratorio
    Private iuInformePacientes As IUInformePacientes
    Private iuCuentaCorrienteLab As IUCuentaLaboratio
    Dim IUExprotarExcel As IUExprotarExcel
    Public ProcesoErroresSMS As Threading.Thread
    Public ProcesoCuotas As Threading.Thread

    Public Sub New()
        InitializeComponent()
        ' Gives the form a blank dentist so unOdontologo is never Nothing; unUsuario stays Nothing
        ' with this constructor.
        unOdontologo = New Odontologo
    End Sub

    Sub New(ByVal unUsuario As Usuario, ByVal unOdontologo As Odontologo)
        ' Runs InitializeComponent and the blank dentist first; both fields are then overwritten
        ' with the session's user and dentist.
        Me.New()
        Me.unOdontologo = unOdontologo
        Me.unUsuario = unUsuario
    End Sub

    Public Function getIuListaNotas() As ArrayList
        Return listaiuNotas
    End Function

    '********Citas********
    Private Sub CitasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CitasToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        ' The first opening builds the agenda with the session's user and dentist; later openings
        ' reuse it and only reload its initial configuration.
        If iuAgenda Is Nothing Then
            iuAgenda = New IUAgenda(unUsuario, unOdontologo)
        Else
            iuAgenda.CargarConfiguracionInicial()
        End If
        iuAgenda.MdiParent = Me
        iuAgenda.BringToFront()
        iuAgenda.Show()
        iuAgenda.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub AgregarPacientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim iuPacientes As New IUABMPacientes
        iuPacientes.ShowDialog()
    End Sub

    '*********Pacientes**********
    Private Sub PacientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PacientesToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        ' Convenios, dentists and configuration are loaded only once, when the form is first
        ' created.
        If iuPacientes Is Nothing Then
            iuPacientes = New IUGestionPaciente(unUsuario, unOdontologo)
            iuPacientes.CargarConvenios()
            iuPacientes.CargarOdontologos()
            iuPacientes.CargarConfiguracionInicial()
        End If
        ' The selected patient is captured before CargarPacientes reloads the list and assigned
        ' back afterwards, so cargarDatos works from the patient the user had open before the
        ' reload.
        Dim p As Paciente
        p = iuPacientes.pPacienteSeleccionado
        iuPacientes.CargarPacientes()
        iuPacientes.pPacienteSeleccionado = p
        iuPacientes.cargarDatos()
        iuPacientes.MdiParent = Me
        iuPacientes.Show()
        iuPacientes.BringToFront()
        iuPacientes.Visible = True
        Cursor = Cursors.Default
    End Sub

    '***********Notas**********
    Private Sub NotasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotasToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        ' Hides the cached child forms so the notes are shown on their own.
        FormulariosInvisibles()
        Dim listaNotas As ArrayList
        ' Loads the saved notes of the logged-in user; each gets its own form, added to
        ' listaiuNotas so CerrarNotas can close it later.
        listaNotas = Fachada.instancia.CargarNotaXIdUsuario(unUsuario.PIdUsuario)
        If listaNotas.Count > 0 Then
            Dim unIUNota As IUNota
            Dim unaNota As Nota
            For Each unaNota In listaNotas
                unIUNota = New IUNota(unaNota)
                unIUNota.MdiParent = Me
                unIUNota.BringToFront()
                listaiuNotas.Add(unIUNota)
                unIUNota.Show()
            Next
            unIUNota = New IUNota(unUsuario)
            unIUNota.MdiParent = Me
            unIUNota.BringToFront()
            unIUNota.Visible = False
            unIUNota.Show()
            unIUNota.Close()
        Else
            ' With no saved notes, one empty note form for the user is opened instead, and it is
            ' tracked like the others.
            Dim iuNota As New IUNota(unUsuario)
            iuNota.MdiParent = Me
            iuNota.BringToFront()
            listaiuNotas.Add(iuNota)
            iuNota.Show()
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub MDIPrinicipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The installment thread is started before the SMS thread; both run while the window
            ' loads. Threads created this way are foreground threads, so the process keeps running
            ' until they finish.
            EjecutarProcesoCuotas()
            EjecutarProcesoNotificacionErroresSMS()
        Catch ex As InvalidCastException

        End Try
    End Sub

    Public Sub EjecutarProcesoNotificacionErroresSMS()
        ProcesoErroresSMS = New Threading.Thread(New ThreadStart(AddressOf BuscarYNotificarErroresSMS))
        ProcesoErroresSMS.Start()
    End Sub

    ''' <summary>
    ''' Runs on ProcessoErroresSMS, not on the window's thread, so anything shown to the user is
    ''' posted through BeginInvoke.
    ''' </summary>
    Private Sub BuscarYNotificarErroresSMS()
        Dim listaErroresSMS As ArrayList
        Try
            listaErroresSMS = Fachada.instancia.CargarRecordatoriosErrorSMSXFecha(Now())
        Catch ex As Exception
            ' An error left on this thread would end the program: the window's thread shows it.
            Me.BeginInvoke(New MethodInvoker(Sub() MsgBox(ex.Message, MsgBoxStyle.Exclamation)))
            Return
        End Try
        ' Example: three failed reminders for the current date give the text "Han ocurrido 3
        ' errores ..."; with none, no balloon appears.
        If listaErroresSMS.Count > 0 Then
            NotifyIconErrorSMS.BalloonTipTitle = "Error en el envió de SMS"
            NotifyIconErrorSMS.BalloonTipText = "Han ocurrido " & CStr(listaErroresSMS.Count) & " errores al enviar recordatorios SMS. Para ver el reporte de errores  haga clic aquí."
            ' The timeout argument is in milliseconds.
            ' El globo se muestra desde el hilo de la ventana: con Mono es una ventana, y este hilo
            ' termina sin atender sus mensajes (no se dibujaba ni respondía al clic).
            Me.BeginInvoke(New MethodInvoker(Sub() NotifyIconErrorSMS.ShowBalloonTip(20)))
        End If
    End Sub

    Private Sub NotifyIconErrorSMS_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIconErrorSMS.BalloonTipClicked
        ' Clicking the balloon opens the same SMS report as the menu item, then hides the tray
        ' icon.
        MensajeDeTextoToolStripMenuItem_Click(sender, e)
        NotifyIconErrorSMS.Visible = False
    End Sub

    Private Sub EjecutarProcesoCuotas()
        ProcesoCuotas = New Threading.Thread(New ThreadStart(AddressOf CrearCuotasYMovEnCuentas))
        ProcesoCuotas.Start()
    End Sub

    ''' <summary>
    ''' For each installment that CargarCuotasParaGenerar returns for the current time, the
    ''' installment and its account movement are generated, the installment's generated-movements
    ''' counter is raised by one (2 becomes 3) and the installment is saved. An exception stops the
    ''' loop; installments handled before it stay saved.
    ''' </summary>
    Public Sub CrearCuotasYMovEnCuentas()
        Try
            Dim lista As ArrayList = Fachada.instancia.CargarCuotasParaGenerar(Now)
            For Each unaCuota As Cuota In lista
                Fachada.instancia.GenerarCuotaYMovEnCuenta(unaCuota, unaCuota.PPaciente)
                unaCuota.PMovimientosGenerados += 1
                Fachada.instancia.ModificarCuota(unaCuota)
            Next
        Catch ex As Exception
            ' An error left on this thread would end the program: the window's thread shows it.
            Me.BeginInvoke(New MethodInvoker(Sub() MsgBox(ex.Message, MsgBoxStyle.Exclamation)))
        End Try
    End Sub

    ''' <summary>
    ''' Paints a vertical blue-to-black gradient over the whole area of ctlMDI, sized from its
    ''' current width and height.
    ''' </summary>
    Private Sub PintarFondo(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim lgb As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(New RectangleF(0F, 0F, ctlMDI.Width, ctlMDI.Height), _
        Color.Blue, Color.Black, Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(lgb, New RectangleF(0F, 0F, ctlMDI.Width, ctlMDI.Height))
    End Sub

    ''' <summary>
    ''' Hides the cached forms instead of closing them, so each keeps its instance and state for the
    ''' next menu opening; the patient form's report sub-form is closed, not hidden.
    ''' </summary>
    Public Sub FormulariosInvisibles()
        If (iuAgenda IsNot Nothing) Then
            iuAgenda.Visible = False
        End If
        If (iuPacientes IsNot Nothing) Then
            If (iuPacientes.PiuInformes IsNot Nothing) Then
                iuPacientes.PiuInformes.Close()
            End If
            iuPacientes.Visible = False
        End If
        If (iuControles IsNot Nothing) Then
            iuControles.Visible = False
        End If
        If (iuCaja IsNot Nothing) Then
            iuCaja.Visible = False
        End If
        If (iuConfiguracion IsNot Nothing) Then
            iuConfiguracion.Visible = False
        End If
        If (iuInformes IsNot Nothing) Then
            iuInformes.Visible = False
        End If
        If (iuLaboratorios IsNot Nothing) Then
            iuLaboratorios.Visible = False
        End If
        If (iuDiractorio IsNot Nothing) Then
            iuDiractorio.Visible = False
        End If
        If (iuCuentaCorrienteLab IsNot Nothing) Then
            iuCuentaCorrienteLab.Visible = False
        End If
    End Sub

    Private Sub ControlesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlesToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        If iuControles Is Nothing Then
            ' Controls data is loaded only at creation; reopening shows the cached form unchanged.
            iuControles = New IUControles(unOdontologo)
            iuControles.CargarDatos()
        End If
        iuControles.MdiParent = Me
        iuControles.Show()
        iuControles.BringToFront()
        iuControles.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub CajaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CajaToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        If iuCaja Is Nothing Then
            ' cargarDatos runs once at creation, while cargarCaja runs on every opening after
            ' Show, so the cash view is refreshed each time.
            iuCaja = New IUCaja(unUsuario, unOdontologo)
            iuCaja.cargarDatos()
        End If
        iuCaja.MdiParent = Me
        iuCaja.BringToFront()
        iuCaja.Show()
        iuCaja.cargarCaja()
        iuCaja.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub ConfiguracionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguracionesToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        ' No CerrarNotas call here. The cursor is reset before ShowDialog because the modal dialog
        ' blocks this handler until the user closes it.
        If iuConfiguracion Is Nothing Then
            iuConfiguracion = New IUConfig(unUsuario)
            iuConfiguracion.CargarDatos()
        End If
        Cursor = Cursors.Default
        iuConfiguracion.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only closes the forms; the list still holds them afterwards.
    ''' </summary>
    Public Sub CerrarNotas()
        Dim iuNota As IUNota
        For Each iuNota In listaiuNotas
            iuNota.Close()
        Next
    End Sub

    Private Sub MensajeDeTextoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MensajeDeTextoToolStripMenuItem.Click
        Try
            Cursor = Cursors.WaitCursor
            CerrarNotas()
            ' A new report form is created on each call, replacing the previous reference, and
            ' loads the SMS report before it is shown.
            iuInformes = New IUInformes
            iuInformes.CargarInformeMensajeDeTexto()
            iuInformes.MdiParent = Me
            iuInformes.BringToFront()
            iuInformes.Show()
            iuInformes.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            ' Restores the cursor, which the try block only resets on success, then shows the
            ' error.
            Cursor = Cursors.Default
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem1.Click
        If MsgBox("¿Desea salir de la aplicación?", vbYesNo + vbQuestion, "Confirmación") = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub CerrarSesiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarSesiónToolStripMenuItem.Click
        If MsgBox("¿Desea cerrar la sesión?", vbYesNo + vbQuestion, "Confirmación") = vbYes Then
            ' The main window is hidden while the login dialog runs modally; after it closes, this
            ' window is closed.
            Me.Visible = False
            Dim iuLogin As New IULogin
            iuLogin.ShowDialog()
            Me.Close()
        End If
    End Sub


    Public Sub CargarPermisosUsuario()
        ' Nothing is hidden when no user was given, as with the parameterless constructor.
        If (unUsuario IsNot Nothing) Then
            ' Dentists and managers lose configuration and Excel export; administrators keep those
            ' and lose the clinical menus instead.
            If (unUsuario.PTipoUsuario.PNombre = TipoUsuario.ODONTOLOGO) Then
                Me.ConfiguracionesToolStripMenuItem.Visible = False
                Me.ExcelToolStripMenuItem1.Visible = False
            ElseIf (unUsuario.PTipoUsuario.PNombre = TipoUsuario.GESTOR) Then
                Me.ConfiguracionesToolStripMenuItem.Visible = False
                Me.ExcelToolStripMenuItem1.Visible = False
            ElseIf (unUsuario.PTipoUsuario.PNombre = TipoUsuario.ADMINISTRADOR) Then
                Me.CajaToolStripMenuItem.Visible = False
                Me.CitasToolStripMenuItem.Visible = False
                Me.PacientesToolStripMenuItem.Visible = False
                Me.InformesToolStripMenuItem.Visible = False
                Me.LaboratoriosToolStripMenuItem.Visible = False
                Me.ControlesToolStripMenuItem.Visible = False
                Me.DirectorioToolStripMenuItem.Visible = False
            End If
        End If
    End Sub

    Private Sub DirectorioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectorioToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        ' Contacts are reloaded on every opening, not only when the form is first created.
        If iuDiractorio Is Nothing Then
            iuDiractorio = New IUDirectorio
        End If
        iuDiractorio.CargarContactos()
        iuDiractorio.CargarListaContactos()
        iuDiractorio.MdiParent = Me
        iuDiractorio.BringToFront()
        iuDiractorio.Show()
        iuDiractorio.Visible = True
        Cursor = Cursors.Default
    End Sub


    Private Sub CuentasCorrientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuentasCorrientesToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        If iuCuentaCorrienteLab Is Nothing Then
            iuCuentaCorrienteLab = New IUCuentaLaboratio(unOdontologo)
        End If
        ' Account data is reloaded on each opening of the cached form.
        iuCuentaCorrienteLab.cargarDatos()
        iuCuentaCorrienteLab.MdiParent = Me
        iuCuentaCorrienteLab.BringToFront()
        iuCuentaCorrienteLab.Show()
        iuCuentaCorrienteLab.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub SeguimientoATrabajosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguimientoATrabajosToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        If iuLaboratorios Is Nothing Then
            iuLaboratorios = New IUTrabajosLaboratorio(unUsuario, unOdontologo)

        End If
        ' Lab work data is reloaded on each opening of the cached form.
        iuLaboratorios.CargarDatos()
        iuLaboratorios.MdiParent = Me
        iuLaboratorios.BringToFront()
        iuLaboratorios.Show()
        iuLaboratorios.Visible = True
        Cursor = Cursors.Default
    End Sub


    Private Sub InformeDePacientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformeDePacientesToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        If iuInformePacientes Is Nothing Then
            iuInformePacientes = New IUInformePacientes
        End If
        ' Dentists are loaded before the patients and the patient list, on every opening.
        iuInformePacientes.CargarOdontologos()
        iuInformePacientes.CargarPacientes()
        iuInformePacientes.CargarListaPaciente()
        iuInformePacientes.MdiParent = Me
        iuInformePacientes.BringToFront()
        iuInformePacientes.Show()
        iuInformePacientes.Visible = True
        Cursor = Cursors.Default
    End Sub


    Private Sub ManualDeUsuarioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualDeUsuarioToolStripMenuItem1.Click
        ' Process.Start hands the address to the shell, which opens it with the system's default
        ' handler.
        Process.Start("http://www.softwarehouse.example/myodonto/Descargas/Manual de Usuario.pdf")
    End Sub

    Private Sub HistorialDeActualizacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistorialDeActualizacionesToolStripMenuItem.Click
        Process.Start("http://www.softwarehouse.example/myodonto/Descargas/Historial de versiones.pdf")
    End Sub

    Private Sub AcercaDeMyOdontoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeMyOdontoToolStripMenuItem1.Click
        ' A new About form is shown modally each time and not kept.
        Dim iuAbout As New IUAcercaDeMyOdonto
        iuAbout.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelToolStripMenuItem1.Click
        Cursor = Cursors.WaitCursor
        CerrarNotas()
        ' The export form is created once and reused; no data is reloaded when it is reopened.
        If (Me.IUExprotarExcel Is Nothing) Then
            Me.IUExprotarExcel = New IUExprotarExcel()
        End If
        Me.IUExprotarExcel.MdiParent = Me
        Me.IUExprotarExcel.Show()
        Me.IUExprotarExcel.BringToFront()
        Cursor = Cursors.Default
    End Sub
End Class
