Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The dialogs that other forms open, as their callers open them, behind the licence gate: the
''' caller's form is built (not its login), its button handler runs, and the modal dialog it opens
''' is filled and saved from a timer, as a user would.
''' </summary>
Public Class FormulariosTests
    Implements IDisposable

    ' The rows a test makes, removed at its end.
    Private od As Odontologo
    Private gestor As Usuario
    Private lab As Laboratorio
    Private contacto As Contacto
    Private mail As String

    Public Sub New()
        Entorno.Preparar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Mias()
            f.Close()
        Next
        If od IsNot Nothing Then BorrarOdontologo(od)
        If lab IsNot Nothing Then BorrarLaboratorio(lab)
        If gestor IsNot Nothing Then Intentar(Sub() Fachada.instancia.EliminarUsuario(gestor))
        If contacto IsNot Nothing Then Intentar(Sub() Fachada.instancia.EliminarContacto(contacto))
        If mail IsNot Nothing Then
            UpdateTests.Ejecutar("gestion", "DELETE FROM invoice WHERE client_id IN (SELECT id FROM client WHERE email=@m)", ("@m", mail))
            UpdateTests.Ejecutar("gestion", "DELETE FROM client WHERE email=@m", ("@m", mail))
        End If
    End Sub

#Region "Ayudas"

    ''' <summary>
    ''' Runs accion (through ConModales). Each modal T it opens is handed to enDialogo, which fills it
    ''' and presses its button; any other modal form (a MsgBox on an error) is closed and its text
    ''' kept, as is a T ConModales had to close. Returns what was closed that way: empty when the
    ''' dialog did its job.
    ''' </summary>
    Private Shared Function ConDialogo(Of T As Form)(ByVal accion As Action, ByVal enDialogo As Action(Of T)) As List(Of String)
        Dim cerrados As New List(Of String)
        Dim abierto As Boolean = False
        Dim vistos As List(Of String) = ConModales(accion,
                                                   Sub(f)
                                                       If TypeOf f Is T Then
                                                           abierto = True
                                                           enDialogo(CType(f, T))
                                                       Else
                                                           cerrados.Add("mensaje: " & If(TextoDelMensaje(f), f.Text))
                                                           f.Close()
                                                       End If
                                                   End Sub)
        cerrados.AddRange(vistos.Where(Function(n) n.EndsWith(" quedó abierto")))
        If Not abierto Then cerrados.Add("no se abrió " & GetType(T).Name)
        Return cerrados
    End Function

#End Region

    ''' <summary>
    ''' The check-up due in the range searched is listed; giving the appointment saves it and moves
    ''' the check-up on by its months, which takes it out of the range and off the grid.
    ''' </summary>
    <Fact>
    Public Sub ControlesDarCitaGuardaLaCitaYCorreElControl()
        od = NuevoOdontologo()
        ' Past the month the form opens on
        Dim fecha As Date = Date.Today.AddMonths(1).AddDays(3)
        ' The dentist works the day of the check-up (the day's name as the program writes it).
        Fachada.instancia.GuardarHorario(New Horario(fecha.ToString("dddd"), "08:00", "20:00", od))
        Dim p As Paciente = NuevoPaciente(od)
        Dim unControl As New Dominio.Control(p, 2, fecha)
        Fachada.instancia.GuardarControl(unControl)

        ' A manager opens Controles from the main window and searches up to that day, with no message
        gestor = NuevoUsuario(TipoUsuario.GESTOR, "clave1")
        Dim iu As IUControles = Nothing
        Assert.Equal(0, Respondiendo(DialogResult.OK,
                                     Sub()
                                         iu = AbrirDesdeElMenu(Of IUControles)(Entrar(gestor.PNombreUsuario, "clave1"), "ControlesToolStripMenuItem")
                                         Ctl(Of DateTimePicker)(iu, "DtpFechaHasta").Value = fecha
                                         Clic(Ctl(Of Button)(iu, "btnBuscar"))
                                     End Sub))
        Dim dgv As DataGridView = Ctl(Of DataGridView)(iu, "DGVControles")
        Dim fila As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = unControl.PIdControl)
        Assert.Equal(fecha.ToShortDateString, fila.Cells(5).Value)
        dgv.CurrentCell = fila.Cells(1)
        Assert.Equal(unControl.PIdControl, iu.ControlSeleccionado.PIdControl)
        Ctl(Of ComboBox)(iu, "cboOdontologos").SelectedItem = od

        Dim cerrados = ConDialogo(Of IUABMCita)(Sub() Pulsar(iu, "btnDarCita_Click"),
                                                Sub(d)
                                                    Ctl(Of MaskedTextBox)(d, "txtHoraSeleccionada").Text = "10:00"
                                                    Pulsar(d, "btnGuardar_Click")
                                                End Sub)

        Assert.Empty(cerrados)
        Assert.Single(Fachada.instancia.CargarCitasXPaciente(p.PIdPaciente))
        Dim guardado As Dominio.Control = Fachada.instancia.CargarControlsXPaciente(p.PIdPaciente)(0)
        Assert.Equal(fecha.AddMonths(2), guardado.PFechaProximo)
        Assert.DoesNotContain(dgv.Rows.Cast(Of DataGridViewRow), Function(r) CInt(r.Cells(0).Value) = unControl.PIdControl)
    End Sub

    ''' <summary>
    ''' A lab job added and then modified through IUABMTrabajo, as IUTrabajosLaboratorio opens
    ''' it; the caller's list and grid show it and the database holds it.
    ''' </summary>
    <Fact>
    Public Sub TrabajoSeAgregaYSeModifica()
        od = NuevoOdontologo()
        Dim p As Paciente = NuevoPaciente(od)
        lab = NuevoLaboratorio()
        Dim descripciones As String() = {Unico("Corona"), Unico("Puente")}
        gestor = NuevoUsuario(TipoUsuario.GESTOR, "clave1")

        Dim iu As New IUTrabajosLaboratorio(gestor, Nothing)
        iu.CargarDatos()
        iu.Show()
        Dim cerrados As List(Of String) = Nothing
        For Each descripcion As String In descripciones
            cerrados = ConDialogo(Of IUABMTrabajo)(Sub() Pulsar(iu, "btnAgregar_Click"),
                                                   Sub(d)
                                                       Dim cboLab = Ctl(Of ComboBox)(d, "cboLaboratorio")
                                                       cboLab.SelectedItem = cboLab.Items.Cast(Of Laboratorio).First(Function(l) l.PIdLaboratorio = lab.PIdLaboratorio)
                                                       Ctl(Of ComboBox)(d, "cboPaciente").SelectedItem = p
                                                       Ctl(Of ComboBox)(d, "cboOdontologo").SelectedItem = od
                                                       Ctl(Of TextBox)(d, "txtDescripcion").Text = descripcion
                                                       Ctl(Of NumericUpDown)(d, "txtCosto").Value = 150
                                                       Pulsar(d, "BtnGuardar_Click")
                                                   End Sub)
            Assert.Empty(cerrados)
        Next
        Dim nuevo As Trabajo = Fachada.instancia.CargarTrabajos.Cast(Of Trabajo).Single(Function(t) t.PDescripcion = descripciones(0))
        Assert.Equal(150D, nuevo.PCosto)
        Assert.Equal(Trabajo.PEENDIENTE, nuevo.PEstado)
        Assert.Contains(iu.ListaTrabajos.Cast(Of Trabajo), Function(t) t.PIdTrabajo = nuevo.PIdTrabajo)
        Dim dgv As DataGridView = Ctl(Of DataGridView)(iu, "DGVTrabajos")
        Dim fila As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = nuevo.PIdTrabajo)
        Dim otra As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(6).Value) = descripciones(1))

        ' With this job's row clicked, the other's Info icon (column 11) shows the other.
        ClicEnFila(dgv, fila.Index, 5)
        Dim mostrado As String = Nothing
        Assert.Empty(ConDialogo(Of IUInfoTrabajo)(Sub() ClicEnFila(dgv, otra.Index, 11), Sub(d)
                                                                                              mostrado = Ctl(Of Label)(d, "TxtDescripcion").Text
                                                                                              d.Close()
                                                                                          End Sub))
        Assert.Equal(descripciones(1), mostrado)

        ClicEnFila(dgv, fila.Index, 5)
        Dim cargado As String = Nothing
        cerrados = ConDialogo(Of IUABMTrabajo)(Sub() Pulsar(iu, "btnModificar_Click"),
                                               Sub(d)
                                                   cargado = Ctl(Of TextBox)(d, "txtDescripcion").Text
                                                   Ctl(Of NumericUpDown)(d, "txtCosto").Value = 200
                                                   Ctl(Of CheckBox)(d, "chkPago").Checked = True
                                                   Pulsar(d, "BtnGuardar_Click")
                                               End Sub)
        Assert.Empty(cerrados)
        Assert.Equal(descripciones(0), cargado)
        Dim modificado As Trabajo = Fachada.instancia.CargarTrabajos.Cast(Of Trabajo).Single(Function(t) t.PIdTrabajo = nuevo.PIdTrabajo)
        Assert.Equal(200D, modificado.PCosto)
        Assert.True(modificado.PPago)
        Assert.Equal("SI", dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = nuevo.PIdTrabajo).Cells(9).Value)

        ' A name filter that hides every job drops the picked one: Eliminar deletes nothing.
        ClicEnFila(dgv, dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(6).Value) = descripciones(1)).Index, 5)
        Ctl(Of TextBox)(iu, "txtFiltroNombre").Text = Unico("Nadie")
        Assert.Equal(0, dgv.Rows.Count)
        Assert.Equal(2, Respondiendo(DialogResult.Yes, Sub() Pulsar(iu, "btnEliminar_Click")))
        Assert.Single(Fachada.instancia.CargarTrabajos.Cast(Of Trabajo), Function(t) t.PDescripcion = descripciones(1))
    End Sub

    ''' <summary>
    ''' A contact added and then modified through IUABMContacto, as IUDirectorio opens it; the
    ''' directory's list shows it and the database holds it.
    ''' </summary>
    <Fact>
    Public Sub ContactoSeAgregaYSeModifica()
        Dim nombre As String = Unico("Contacto")
        Dim iu As New IUDirectorio
        iu.CargarContactos()
        iu.CargarListaContactos()
        iu.Show()
        Dim dgv As DataGridView = Ctl(Of DataGridView)(iu, "dgvDirectorio")

        Dim cerrados = ConDialogo(Of IUABMContacto)(Sub() Pulsar(iu, "btnAgregar_Click"),
                                                    Sub(d)
                                                        Ctl(Of TextBox)(d, "txtNombre").Text = nombre
                                                        Ctl(Of TextBox)(d, "txtTelefono").Text = "24001111"
                                                        Ctl(Of ComboBox)(d, "cboCategoria").Text = "Proveedores"
                                                        Pulsar(d, "BtnGuardar_Click")
                                                    End Sub)
        Assert.Empty(cerrados)
        Dim nuevo As Contacto = Fachada.instancia.CargarContactos.Cast(Of Contacto).Single(Function(c) c.PNombre = nombre)
        contacto = nuevo
        Assert.Equal("Proveedores", nuevo.PCategoria)
        Dim fila As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(1).Value = nombre)

        dgv.CurrentCell = fila.Cells(1)
        Dim categorias As Object() = Nothing
        cerrados = ConDialogo(Of IUABMContacto)(Sub() Pulsar(iu, "btnModificar_Click"),
                                                Sub(d)
                                                    categorias = Ctl(Of ComboBox)(d, "cboCategoria").Items.Cast(Of Object).ToArray
                                                    Ctl(Of TextBox)(d, "txtTelefono").Text = "24002222"
                                                    Pulsar(d, "BtnGuardar_Click")
                                                End Sub)
        Assert.Empty(cerrados)
        Assert.Contains("Proveedores", categorias)
        Dim modificado As Contacto = Fachada.instancia.CargarContactos.Cast(Of Contacto).Single(Function(c) c.PIdContacto = nuevo.PIdContacto)
        Assert.Equal("24002222", modificado.PTelefono)
        Assert.Equal(nombre, modificado.PNombre)
        Assert.Equal("24002222", dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = nuevo.PIdContacto).Cells(2).Value)
    End Sub

    ''' <summary>
    ''' Photos: an image picked in IUAgregarImagenes with a name and description is saved for the
    ''' patient by IUGestionPaciente.GuardarFotos when the dialog closes.
    ''' </summary>
    <Fact>
    Public Sub FotosAgregadasSeGuardanParaElPaciente()
        od = NuevoOdontologo()
        Dim p As Paciente = NuevoPaciente(od)
        Dim archivo As String = IO.Path.Combine(IO.Path.GetTempPath, Unico("img").Replace(" ", "") & ".bmp")
        Using bm As New Bitmap(40, 30)
            bm.Save(archivo, Imaging.ImageFormat.Bmp)
        End Using

        gestor = NuevoUsuario(TipoUsuario.GESTOR, "clave1")
        Dim iu As New IUGestionPaciente(gestor, Nothing)
        iu.pPacienteSeleccionado = p
        Dim cerrados = ConDialogo(Of IUAgregarImagenes)(Sub() Pulsar(iu, "SimpleButton2_Click"),
                                                        Sub(d)
                                                            d.CargarImagen(archivo)
                                                            Ctl(Of TextBox)(d, "txtNombre").Text = "Panorámica"
                                                            Ctl(Of TextBox)(d, "txtDescripcion").Text = "Antes del tratamiento"
                                                            Pulsar(d, "btnListo_Click")
                                                        End Sub)
        IO.File.Delete(archivo)

        Assert.Empty(cerrados)
        Dim foto As Foto = Assert.Single(Fachada.instancia.CargarFotoXIdPaciente(p.PIdPaciente).Cast(Of Foto))
        Assert.Equal("Panorámica", foto.PNombre)
        Assert.Equal("Antes del tratamiento", foto.PDescripcion)
        Assert.Equal(New Size(512, 384), Fachada.instancia.DecodificarFoto(foto.PBase64).Size)
    End Sub

    ''' <summary>
    ''' The unpaid invoices IULogin.VerificarPagos finds are listed; "Continuar" lets the
    ''' program go on, "Salir" leaves pagosVerificados False and the login ends the program.
    ''' </summary>
    <Theory>
    <InlineData("btnContinuar", True)>
    <InlineData("btnSalir", False)>
    Public Sub FacturasImpagasSeListanYSeSigueOSeSale(ByVal boton As String, ByVal sigue As Boolean)
        mail = Instalacion.MailNuevo()
        Dim cliG As New ClienteGestion(0, "Prueba", "Facturas", "clave1", mail, "Clinica", "Uruguay")
        FuncionesGestion.AgregarClienteGestion(cliG)
        Dim f As New Factura(cliG.pId, "A", Unico("F"), "", False, "USD", "Vendedor", "v@example.com", "Prueba", "Facturas", "Uruguay", cliG.pMail, Date.Today.AddDays(10), Date.Today, Date.Today)
        FuncionesGestion.agregarFactura(f)

        Dim login As New IULogin
        Dim filas As String() = Nothing
        Dim aLaVista As Boolean = False
        Dim cerrados = ConDialogo(Of IUFacturasImpagas)(Sub() login.VerificarPagos(cliG),
                                                        Sub(d)
                                                            filas = Ctl(Of DataGridView)(d, "dgvFacturas").Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray
                                                            aLaVista = d.ClientRectangle.Contains(Ctl(Of Button)(d, boton).Bounds)
                                                            Clic(Ctl(Of Button)(d, boton))
                                                        End Sub)

        Assert.Empty(cerrados)
        Assert.Equal({"A" & f.pNr}, filas)
        Assert.True(aLaVista)
        Assert.Equal(sigue, login.pagosVerificados)
    End Sub

End Class
