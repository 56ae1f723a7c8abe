Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The patient file as the main window opens it, behind the licence gate: a manager logs
''' in through IULogin.login, the Pacientes menu opens IUGestionPaciente, and each tab's controls
''' are used as a user would; the result is read back through the Fachada.
''' </summary>
Public Class PacienteTests
    Implements IDisposable

    ''' <summary>
    ''' The manager is created with this password and logs in with it, so Entrar only returns a main
    ''' window while both uses read the same constant.
    ''' </summary>
    Private Const CLAVE As String = "clave1"

    Private ReadOnly od As Odontologo
    Private ReadOnly p1 As Paciente
    Private ReadOnly p2 As Paciente
    Private ReadOnly gestor As Usuario
    ''' <summary>
    ''' The patient form the constructor opens from the menu; xUnit builds a new instance for each
    ''' test, so each test starts on a freshly opened form, and every Ctl lookup searches this one.
    ''' </summary>
    Private ReadOnly iu As IUGestionPaciente

    ''' <summary>
    ''' A dentist with two patients; a manager (GESTOR) logs in and opens the Pacientes menu.
    ''' </summary>
    Public Sub New()
        Entorno.Preparar()
        ' Both patients belong to this dentist: p1 is the one the tests change, and p2 is the one
        ' that gets deleted or is shown as having no citas.
        od = NuevoOdontologo()
        p1 = NuevoPaciente(od)
        p2 = NuevoPaciente(od)
        gestor = NuevoUsuario(TipoUsuario.GESTOR, CLAVE)
        ' Entrar returns the last main window on this thread, and AbrirDesdeElMenu takes the
        ' single visible IUGestionPaciente child; Single throws when there is none or more than
        ' one, so a failed login or menu stops the constructor before any test body runs.
        iu = AbrirDesdeElMenu(Of IUGestionPaciente)(Entrar(gestor.PNombreUsuario, CLAVE), "PacientesToolStripMenuItem")
    End Sub

    ''' <summary>
    ''' Closes the main window, then removes the dentist with its patients (those the test made
    ''' too) and the manager.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Every main window on this thread is closed, not only the one the constructor opened.
        For Each f As MDIPrinicipal In Mias().OfType(Of MDIPrinicipal)
            f.Close()
        Next
        BorrarOdontologo(od)
        Intentar(Sub() Fachada.instancia.EliminarUsuario(gestor))
    End Sub

#Region "Ayudas"

    ''' <summary>
    ''' Find searches nested containers and is indexed at (0), so an unknown name throws
    ''' IndexOutOfRangeException and a control of another type throws InvalidCastException, rather
    ''' than returning Nothing.
    ''' </summary>
    Private Function Ctl(Of T As System.Windows.Forms.Control)(ByVal nombre As String) As T
        Return Pantallas.Ctl(Of T)(iu, nombre)
    End Function

    Private Shared Sub SoltarBoton(ByVal c As System.Windows.Forms.Control, ByVal boton As MouseButtons)
        ' The protected Control.OnMouseUp is reached by reflection with one click at (5, 5), so
        ' the control's MouseUp handlers run as on a real release, with no window message needed;
        ' the tooth tests use it for right clicks (floating menu) and left clicks (filtering).
        GetType(System.Windows.Forms.Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(boton, 1, 5, 5, 0)})
    End Sub

    Private Sub ElegirPaciente(ByVal p As Paciente)
        Dim cbo As ComboBox = Ctl(Of ComboBox)("cboPacientes")
        ' Matching is by PIdPaciente, not by reference, because the combo holds the form's own
        ' loaded objects; First throws if the patient is not listed, and setting SelectedItem
        ' fires the selection events that load the patient into the tabs.
        cbo.SelectedItem = cbo.Items.Cast(Of Paciente).First(Function(x) x.PIdPaciente = p.PIdPaciente)
    End Sub

    ''' <summary>
    ''' The combo is named by the caller because the account tab uses cboOdontologos1 and the citas
    ''' tab cboOdontologos; either way the test's dentist od is chosen.
    ''' </summary>
    Private Sub ElegirOdontologo(ByVal combo As String)
        Dim cbo As ComboBox = Ctl(Of ComboBox)(combo)
        cbo.SelectedItem = cbo.Items.Cast(Of Odontologo).First(Function(x) x.PIdOdontologo = od.PIdOdontologo)
    End Sub

    Private Sub Pestana(ByVal nombre As String)
        Dim tc As TabControl = Ctl(Of TabControl)("TCPaciente")
        ' TabPages is looked up by the page's Name, and selecting the page raises the tab change
        ' events a user's click would.
        tc.SelectedTab = tc.TabPages(nombre)
    End Sub

    ''' <summary>
    ''' Reads the stored movements through the Fachada, not the grid: first the patient's account,
    ''' then its movements, so asserts check what was saved.
    ''' </summary>
    Private Function Movimientos(ByVal p As Paciente) As List(Of Movimiento)
        Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(p)
        Return Fachada.instancia.CargarMovimientosXCuentaCorriente(cuenta).Cast(Of Movimiento).ToList
    End Function

    Private Function Importe(ByVal valor As Decimal) As String
        ' Formats an amount as the balance label shows it, with the current culture's separators:
        ' 250 gives "250.00" and 1500 gives "1,500.00" where comma groups and point is the
        ' decimal.
        Return valor.ToString("##,##0.00")
    End Function

#End Region

    <Fact>
    Public Sub SeAbreDesdeElMenuYCadaPestanaMuestraAlPacienteElegido()
        Dim tc As TabControl = Ctl(Of TabControl)("TCPaciente")
        ' The tab order is asserted exactly, so adding or reordering a tab changes this line.
        Assert.Equal({"TPDatos", "TPCuenta", "TPHC", "TPFotos", "TPCita"}, tc.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).ToArray)
        Assert.Contains(Ctl(Of ComboBox)("cboPacientes").Items.Cast(Of Paciente), Function(x) x.PIdPaciente = p2.PIdPaciente)

        ' Everything inside the lambda runs under one Respondiendo, so a message box from choosing
        ' a patient or switching any tab is counted and makes the zero at 326 fail.
        Dim mensajes As Integer = Respondiendo(DialogResult.OK,
            Sub()
                ElegirPaciente(p1)
                Assert.Equal(p1.PNombre, Ctl(Of TextBox)("txtNombre").Text)
                ElegirPaciente(p2)
                Assert.Equal(p2.PNombre, Ctl(Of TextBox)("txtNombre").Text)
                ' The loop ends on TPDatos, so txtNombre is read back on the data tab after every
                ' other tab has loaded p2.
                For Each nombre As String In {"TPCuenta", "TPHC", "TPFotos", "TPCita", "TPDatos"}
                    Pestana(nombre)
                Next
            End Sub)

        Assert.Equal(0, mensajes)
        Assert.Equal(p2.PNombre, Ctl(Of TextBox)("txtNombre").Text)
        ' A manager's account tab takes the patient's dentist.
        Assert.Equal(od.PIdOdontologo, CType(Ctl(Of ComboBox)("cboOdontologos1").SelectedItem, Odontologo).PIdOdontologo)
    End Sub

    <Fact>
    Public Sub NuevoPacienteQuedaElegidoEnLaFicha()
        ' The surname is what the asserts find the new patient by: in the stored list, in the
        ' combo and in the text box.
        Dim apellido As String = Unico("Nuevo")

        ' The responder fills and saves the IUABMPacientes dialog; any other modal is the message
        ' that follows, which setting DialogResult closes.
        Dim modales As List(Of String) = ConModales(Sub() Clic(Ctl(Of Button)("btnCrearPaciente")),
            Sub(f)
                If TypeOf f Is IUABMPacientes Then
                    f.Controls.Find("txtNombre", True)(0).Text = "Carla"
                    f.Controls.Find("txtApellido", True)(0).Text = apellido
                    Dim cbo As ComboBox = CType(f.Controls.Find("cboOdontologos", True)(0), ComboBox)
                    cbo.SelectedItem = cbo.Items.Cast(Of Odontologo).First(Function(x) x.PIdOdontologo = od.PIdOdontologo)
                    CType(f.Controls.Find("BtnGuardar", True)(0), Button).PerformClick()
                Else
                    f.DialogResult = DialogResult.OK
                End If
            End Sub)

        ' The dialog, then its message.
        Assert.Equal(2, modales.Count)
        ' The first modal must be the dialog; the second one's name is not checked.
        Assert.Equal("IUABMPacientes", modales(0))
        Assert.Contains(Fachada.instancia.CargarPacientes.Cast(Of Paciente), Function(x) x.PApellido = apellido)
        Assert.Equal(apellido, CType(Ctl(Of ComboBox)("cboPacientes").SelectedItem, Paciente).PApellido)
        Assert.Equal(apellido, Ctl(Of TextBox)("txtApellido").Text)
    End Sub

    <Fact>
    Public Sub GuardarModificaAlPacienteYSuControl()
        ElegirPaciente(p1)
        Ctl(Of TextBox)("txtTelefono").Text = "26001234"
        ' The months combo is set by its Text; saving turns "6" into a stored Control with PCada
        ' 6.
        Ctl(Of ComboBox)("CboMesesContoles").Text = "6"

        ' Exactly one message box follows a save.
        Assert.Equal(1, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("BtnGuardar"))))

        Assert.Equal("26001234", Fachada.instancia.CargarPacienteXId(p1.PIdPaciente).PTelefono)
        ' Only the first of the patient's Controls is read.
        Assert.Equal(6, CType(Fachada.instancia.CargarControlsXPaciente(p1.PIdPaciente)(0), Dominio.Control).PCada)

        ' "-" takes the check-up away.
        Ctl(Of ComboBox)("CboMesesContoles").Text = "-"
        ' The message count is not checked here, only that "-" leaves no Control stored.
        Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("BtnGuardar")))
        Assert.Empty(Fachada.instancia.CargarControlsXPaciente(p1.PIdPaciente))
    End Sub

    <Fact>
    Public Sub MovimientoSeAgregaModificaYEliminaConSusSaldos()
        ElegirPaciente(p1)
        Pestana("TPCuenta")
        ' A dentist is chosen on the account tab before any movement is added.
        ElegirOdontologo("cboOdontologos1")
        Dim grilla As DataGridView = Ctl(Of DataGridView)("dgvCuentasCorrientes")

        Ctl(Of RichTextBox)("txtDescripcion").Text = "Consulta"
        Ctl(Of NumericUpDown)("txtMonto").Value = 150
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnAgregarMovimiento"))))

        ' Single also proves that the one click stored exactly one movement.
        Dim mov As Movimiento = Assert.Single(Movimientos(p1))
        Assert.Equal("Consulta", mov.PDescripcion)
        Assert.Equal(1, grilla.Rows.Count)
        ' The balance label shows 150 after the first movement; the second, 50, brings it to 200
        ' before the edit.
        Assert.Equal(Importe(150), Ctl(Of Label)("lblSaldoPesos").Text)
        Ctl(Of RichTextBox)("txtDescripcion").Text = "Radiografía"
        Ctl(Of NumericUpDown)("txtMonto").Value = 50
        Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnAgregarMovimiento")))

        ' Each click on a row loads its movement into the editor, with no message.
        Dim vistos As New List(Of String)
        ' Rows 0, 1, 0 are clicked, which assumes the grid lists Consulta first.
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub()
                                                          For Each fila As Integer In {0, 1, 0}
                                                              ClicEnFila(grilla, fila)
                                                              ' CInt keeps the amount as a whole number, so the
                                                              ' list reads "150" whatever decimals the
                                                              ' NumericUpDown keeps.
                                                              vistos.Add(Ctl(Of RichTextBox)("txtDescripcion").Text & " " & CInt(Ctl(Of NumericUpDown)("txtMonto").Value))
                                                          Next
                                                      End Sub))
        Assert.Equal({"Consulta 150", "Radiografía 50", "Consulta 150"}, vistos)
        Ctl(Of RichTextBox)("txtDescripcion").Text = "Consulta y limpieza"
        Ctl(Of NumericUpDown)("txtMonto").Value = 200
        ' The editor still holds row 0 from the last click, so Modificar changes Consulta: 200 +
        ' 50 makes the 250 asserted at 408.
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnModificarMovimiento"))))
        ' The movement is reloaded by its id, since the earlier object kept the old values.
        mov = Movimientos(p1).Single(Function(m) m.PIdMovimiento = mov.PIdMovimiento)
        Assert.Equal("Consulta y limpieza", mov.PDescripcion)
        Assert.Equal(200D, mov.PDebe)
        Assert.Equal(Importe(250), Ctl(Of Label)("lblSaldoPesos").Text)

        ' A second click on the selected row empties the editor and leaves no row selected; a third selects it again.
        ClicEnFila(grilla, 0)
        ' The second click on the same row clears the selection and the editor; the click at 415
        ' selects row 0 again so there is something to delete.
        ClicEnFila(grilla, 0)
        Assert.Equal("", Ctl(Of RichTextBox)("txtDescripcion").Text)
        Assert.Empty(grilla.SelectedRows)
        ClicEnFila(grilla, 0)
        ' Deleting asks one confirmation, answered Yes; Radiografía, 50, is what remains.
        Assert.Equal(1, Respondiendo(DialogResult.Yes, Sub() Clic(Ctl(Of Button)("btnELiminarMovimiento"))))
        Assert.Equal("Radiografía", Assert.Single(Movimientos(p1)).PDescripcion)
        Assert.Equal(1, grilla.Rows.Count)
        Assert.Equal(Importe(50), Ctl(Of Label)("lblSaldoPesos").Text)
    End Sub

    <Fact>
    Public Sub VaciarCuentaBorraTodosLosMovimientos()
        ElegirPaciente(p1)
        Pestana("TPCuenta")
        ElegirOdontologo("cboOdontologos1")
        ' Two movements of 10 and 20 are added, each with its message answered OK.
        For Each monto As Decimal In {10D, 20D}
            Ctl(Of RichTextBox)("txtDescripcion").Text = "Sesión"
            Ctl(Of NumericUpDown)("txtMonto").Value = monto
            Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnAgregarMovimiento")))
        Next
        Assert.Equal(2, Movimientos(p1).Count)

        ' Emptying the account asks one question, answered Yes, and removes every movement both
        ' from storage and from the grid.
        Assert.Equal(1, Respondiendo(DialogResult.Yes, Sub() Clic(Ctl(Of Button)("btnLimpiarCuenta"))))

        Assert.Empty(Movimientos(p1))
        Assert.Equal(0, Ctl(Of DataGridView)("dgvCuentasCorrientes").Rows.Count)
    End Sub

    ''' <summary>
    ''' Right click on a tooth opens the floating menu; "Arreglos" shows its repaired picture and
    ''' stores the state; a movement on a tooth marks it repaired too.
    ''' </summary>
    <Fact>
    Public Sub PiezaSeMarcaArregladaDesdeElMenuYConUnMovimiento()
        ElegirPaciente(p1)
        Pestana("TPCuenta")
        Dim d11 As PictureBox = Ctl(Of PictureBox)("d11")
        ' The floating menu is looked up in the patient form, not in the main window's menu.
        Dim menu As MenuStrip = Ctl(Of MenuStrip)("MenuStrip")

        ' A right release on tooth 11 shows the menu; choosing Arreglos hides it, hides d11 and
        ' shows its repaired picture d11a.
        SoltarBoton(d11, MouseButtons.Right)
        Assert.True(menu.Visible)
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() menu.Items("ArreglosToolStripMenuItem").PerformClick()))

        Assert.False(menu.Visible)
        Assert.False(d11.Visible)
        Assert.True(Ctl(Of PictureBox)("d11a").Visible)
        ' The teeth are reloaded on each call, so estado reads the stored state; First throws if
        ' that tooth number is not stored.
        Dim estado = Function(n As Integer) Fachada.instancia.CargarDientesXPaciente(p1.PIdPaciente).Cast(Of Diente).First(Function(d) d.PNumero = n).PEstado
        Assert.Equal(Diente.MODIFICADO, estado(11))

        ElegirOdontologo("cboOdontologos1")
        ' The tooth is given by cboPieza's Text; the movement stores it as PNroPieza, and the
        ' tooth is marked MODIFICADO with d36a shown.
        Ctl(Of ComboBox)("cboPieza").Text = "36"
        Ctl(Of RichTextBox)("txtDescripcion").Text = "Arreglo"
        Ctl(Of NumericUpDown)("txtMonto").Value = 10
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnAgregarMovimiento"))))
        Assert.Equal(36, Assert.Single(Movimientos(p1)).PNroPieza)
        Assert.Equal(Diente.MODIFICADO, estado(36))
        Assert.True(Ctl(Of PictureBox)("d36a").Visible)

        ' A left click on a tooth lists only its movements, and a movement added next is on that tooth.
        Dim grilla As DataGridView = Ctl(Of DataGridView)("dgvCuentasCorrientes")
        ' Left-clicking tooth 36 filters the grid to its own movement; the next movement is added
        ' with no tooth typed and still lands on 36, as 477 checks across all stored movements.
        SoltarBoton(Ctl(Of PictureBox)("d36a"), MouseButtons.Left)
        Assert.Equal(1, grilla.Rows.Count)
        Ctl(Of RichTextBox)("txtDescripcion").Text = "Control"
        Ctl(Of NumericUpDown)("txtMonto").Value = 5
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnAgregarMovimiento"))))
        Assert.Equal({36, 36}, Movimientos(p1).Select(Function(m) m.PNroPieza))
        ' Another tooth lists only its own, its highlighted movement highlighted; a second click on it lists them all again.
        Ctl(Of ComboBox)("cboPieza").Text = "11"
        Ctl(Of RichTextBox)("txtDescripcion").Text = "Corona"
        Ctl(Of NumericUpDown)("txtMonto").Value = 5
        Ctl(Of CheckBox)("ChkDestacado").Checked = True
        ' The Corona movement on tooth 11 and the click on d11a share one Respondiendo, so neither
        ' may show a message.
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub()
                                                          Clic(Ctl(Of Button)("btnAgregarMovimiento"))
                                                          SoltarBoton(Ctl(Of PictureBox)("d11a"), MouseButtons.Left)
                                                      End Sub))
        ' Tooth 11 has only the Corona row, and its cell 1 is YellowGreen because ChkDestacado was
        ' checked.
        Assert.Equal(Color.YellowGreen, Assert.Single(grilla.Rows.Cast(Of DataGridViewRow)).Cells(1).Style.BackColor)
        ' A second click on the same tooth lifts the filter: 36, 36 and 11 make three rows.
        SoltarBoton(Ctl(Of PictureBox)("d11a"), MouseButtons.Left)
        Assert.Equal(3, grilla.Rows.Count)
    End Sub

    <Fact>
    Public Sub ImprimirMuestraElEstadoDeCuenta()
        ElegirPaciente(p1)
        Pestana("TPCuenta")
        ElegirOdontologo("cboOdontologos1")
        Ctl(Of RichTextBox)("txtDescripcion").Text = "Consulta"
        Ctl(Of NumericUpDown)("txtMonto").Value = 100
        Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("btnAgregarMovimiento")))

        ' Printing shows no message and opens an IUInformes as a visible child of the same main
        ' window, reached through iu.MdiParent.
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("Btnimprimir"))))

        Assert.Contains(iu.MdiParent.MdiChildren, Function(f) TypeOf f Is IUInformes AndAlso f.Visible)
    End Sub

    <Fact>
    Public Sub EliminarPacienteLoBorra()
        ElegirPaciente(p2)

        ' Deleting a patient brings two message boxes, both answered Yes.
        Assert.Equal(2, Respondiendo(DialogResult.Yes, Sub() Clic(Ctl(Of Button)("SimpleButton1"))))

        Assert.DoesNotContain(Fachada.instancia.CargarPacientes.Cast(Of Paciente), Function(x) x.PIdPaciente = p2.PIdPaciente)
        Assert.DoesNotContain(Ctl(Of ComboBox)("cboPacientes").Items.Cast(Of Paciente), Function(x) x.PIdPaciente = p2.PIdPaciente)
    End Sub

    <Fact>
    Public Sub CitaSeAgregaDesdeLaFichaYSeMarcaLaAsistencia()
        ElegirPaciente(p1)
        Pestana("TPCita")
        ' The citas tab has its own dentist combo, cboOdontologos.
        ElegirOdontologo("cboOdontologos")

        For Each hora As String In {"10:00", "11:00"}
            ' The responder types the hour into IUABMCita and saves; any other modal is closed,
            ' and 532 then fails because only the dialog may appear.
            Dim modales As List(Of String) = ConModales(Sub() Clic(Ctl(Of Button)("BtnAgregarCita")),
                Sub(f)
                    If TypeOf f Is IUABMCita Then
                        f.Controls.Find("txtHoraSeleccionada", True)(0).Text = hora
                        CType(f.Controls.Find("btnGuardar", True)(0), Button).PerformClick()
                    Else
                        f.Close()
                    End If
                End Sub)
            Assert.Equal({"IUABMCita"}, modales.ToArray)
        Next

        Assert.Equal(2, Fachada.instancia.CargarCitasXPaciente(p1.PIdPaciente).Count)
        Dim grilla As DataGridView = Ctl(Of DataGridView)("DGVCitas")
        Assert.Equal(2, grilla.Rows.Count)
        ' The id in cell 0 of row 0 is kept, because row 0 is the last row clicked before Faltó.
        Dim clicada As Integer = CInt(grilla.Rows(0).Cells(0).Value)

        ' Clicks on the rows, the first again last, show no message; Faltó marks the row clicked (a new cita counts as attended).
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub()
                                                          ' Row 0 is clicked last, so btnFalto marks the cita
                                                          ' whose id was kept; 548 checks that it is the only
                                                          ' one stored as FALTO.
                                                          For Each fila As Integer In {0, 1, 0}
                                                              ClicEnFila(grilla, fila)
                                                          Next
                                                          Clic(Ctl(Of Button)("btnFalto"))
                                                      End Sub))

        Assert.Equal({clicada}, Fachada.instancia.CargarCitasXPaciente(p1.PIdPaciente).Cast(Of Cita).Where(Function(c) c.Pasistencia = Cita.FALTO).Select(Function(c) c.PIdCita))
        Assert.Equal("1", Ctl(Of Label)("lblCantFalto").Text)
        ' Column 7 of that cita's row turns red, found by its id in cell 0 rather than by
        ' position.
        Assert.Equal(Color.Red, grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = clicada).Cells(7).Style.BackColor)

        ' A patient with no citas shows none of the first one's counts.
        ElegirPaciente(p2)
        ' Choosing p2 resets the counts: its absence count is 0 and it has no pending cita.
        Assert.Equal("0", Ctl(Of Label)("lblCantFalto").Text)
        Assert.Equal("No tiene cita pendiente en la agenda", Ctl(Of Label)("lblProxCita").Text)
    End Sub

    <Fact>
    Public Sub CuotaSeAgregaYSeQuita()
        ElegirPaciente(p1)
        ' Two plans of 10 payments of 500 on day 5 are added; each asks one question, and
        ' answering No leaves no movement, as 573 checks.
        For Each descripcion As String In {"Ortodoncia", "Implante"}
            Ctl(Of TextBox)("txtDescripcionCuota").Text = descripcion
            Ctl(Of NumericUpDown)("NUDValorCuota").Value = 500
            Ctl(Of NumericUpDown)("NUDCantidadCuotas").Value = 10
            Ctl(Of ComboBox)("CboDiacuota").Text = "5"
            ' The question about generating this month's movement is answered No.
            Assert.Equal(1, Respondiendo(DialogResult.No, Sub() Clic(Ctl(Of Button)("BtnAgregarCuota"))))
        Next

        ' Single by description also proves that Ortodoncia was stored once.
        Dim cuota As Cuota = Fachada.instancia.CargarCuotasXPaciente(p1.PIdPaciente).Cast(Of Cuota).Single(Function(c) c.PDescripcion = "Ortodoncia")
        Assert.Equal(5, cuota.PDia)
        Assert.True(cuota.PActiva)
        Assert.Empty(Movimientos(p1))
        Dim grilla As DataGridView = Ctl(Of DataGridView)("DGVCuotas")
        Assert.Equal(2, grilla.Rows.Count)

        ' Each click on a row shows its plan, with no message.
        Dim vistos As New List(Of String)
        ' Clicking rows 0, 1, 0 assumes Ortodoncia is listed first.
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub()
                                                          For Each fila As Integer In {0, 1, 0}
                                                              ClicEnFila(grilla, fila)
                                                              vistos.Add(Ctl(Of TextBox)("txtDescripcionCuota").Text)
                                                          Next
                                                      End Sub))
        Assert.Equal({"Ortodoncia", "Implante", "Ortodoncia"}, vistos)
        ' The Down key moves to the next plan, which Modificar changes; a click on the first still shows the first.
        GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grilla, {New KeyEventArgs(Keys.Down)})
        ' The protected OnKeyDown, invoked above by reflection, moves from row 0, the last
        ' clicked, to row 1, so Modificar then changes Implante to 600.
        Assert.Equal("Implante", Ctl(Of TextBox)("txtDescripcionCuota").Text)
        Ctl(Of NumericUpDown)("NUDValorCuota").Value = 600
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub() Clic(Ctl(Of Button)("BtnModificarCuota"))))
        ClicEnFila(grilla, 0)
        Assert.Equal("Ortodoncia", Ctl(Of TextBox)("txtDescripcionCuota").Text)
        ' A second click on the selected row empties the form and leaves no row selected; a third selects it again.
        ClicEnFila(grilla, 0)
        ' The second click on row 0 clears the form and the selection; the third, at 597, selects
        ' it again so Quitar removes Ortodoncia after one confirmation.
        Assert.Equal("", Ctl(Of TextBox)("txtDescripcionCuota").Text)
        Assert.Empty(grilla.SelectedRows)
        ClicEnFila(grilla, 0)
        Assert.Equal(1, Respondiendo(DialogResult.Yes, Sub() Clic(Ctl(Of Button)("BtnQuitarCuota"))))

        ' Only Implante is left, both stored and in the grid.
        Assert.Equal("Implante", Assert.Single(Fachada.instancia.CargarCuotasXPaciente(p1.PIdPaciente).Cast(Of Cuota)).PDescripcion)
        Assert.Equal(1, grilla.Rows.Count)
    End Sub
End Class
