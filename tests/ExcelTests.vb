Imports System.IO
Imports Dominio
Imports Servicios
Imports [Interface]
Imports OfficeOpenXml

''' <summary>
''' Importar / Exportar as the main window opens it, behind the licence gate: an administrator
''' logs in through IULogin.login and opens IUExprotarExcel from its menu; the save and open file
''' dialogs get a file name typed in, and the written .xlsx is read back with EPPlus. A dentist made
''' before the form opens is in its list, and takes the imported patient.
''' </summary>
Public Class ExcelTests
    Implements IDisposable

    Private Const CLAVE As String = "clave1"

    Private admin As Usuario
    Private od As Odontologo
    Private iu As IUExprotarExcel
    Private carpeta As String

    Public Sub New()
        Entorno.Preparar()
        carpeta = Path.Combine(Path.GetTempPath, Unico("excel").Replace(" ", ""))
        Directory.CreateDirectory(carpeta)
        od = NuevoOdontologo()
        admin = NuevoUsuario(TipoUsuario.ADMINISTRADOR, CLAVE)
        iu = AbrirDesdeElMenu(Of IUExprotarExcel)(Entrar(admin.PNombreUsuario, CLAVE), "ExcelToolStripMenuItem1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Mias()
            f.Close()
        Next
        BorrarOdontologo(od)
        Intentar(Sub() Fachada.instancia.EliminarUsuario(admin))
        Intentar(Sub() Directory.Delete(carpeta, True))
    End Sub

#Region "Ayudas"

    Private Function Ctl(Of T As System.Windows.Forms.Control)(ByVal nombre As String) As T
        Return Pantallas.Ctl(Of T)(iu, nombre)
    End Function

    Private Sub Pestana(ByVal nombre As String)
        Dim tc As TabControl = Ctl(Of TabControl)("TabControl1")
        tc.SelectedTab = tc.TabPages(nombre)
    End Sub

    ''' <summary>
    ''' Clicks the button while a timer answers, as a user would, each modal form it opens: a file
    ''' dialog gets the file name typed in (under carpeta) and its Save/Open button; a message box
    ''' is answered Yes (or OK). Returns the texts of the message boxes, in order.
    ''' </summary>
    Private Function Pulsar(ByVal boton As String, ByVal archivo As String) As List(Of String)
        Dim mensajes As New List(Of String)
        ConModales(Sub() Ctl(Of Button)(boton).PerformClick(),
                   Sub(f)
                       Dim texto As String = TextoDelMensaje(f)
                       If texto IsNot Nothing Then
                           mensajes.Add(texto)
                           f.DialogResult = DialogResult.Yes
                       Else
                           f.Controls.OfType(Of ComboBox).First(Function(c) c.GetType Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Path.Combine(carpeta, archivo)
                           CType(f.AcceptButton, Button).PerformClick()
                       End If
                   End Sub)
        Return mensajes
    End Function

    Private Shared Function Hoja(ByVal ruta As String) As ExcelWorksheet
        Return New ExcelPackage(New FileInfo(ruta)).Workbook.Worksheets.First
    End Function

    ''' <summary>
    ''' The row (from 1) of the first cell in the column that holds texto.
    ''' </summary>
    Private Shared Function Fila(ByVal h As ExcelWorksheet, ByVal columna As String, ByVal texto As String) As Integer
        For r As Integer = 1 To h.Dimension.End.Row
            If h.Cells(columna & r).Text = texto Then Return r
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Picks the export option and exports to archivo; returns the written sheet.
    ''' </summary>
    Private Function Exportar(ByVal opcion As String, ByVal archivo As String) As ExcelWorksheet
        Pestana("TabPage1")
        Ctl(Of RadioButton)(opcion).Checked = True
        Dim ruta As String = Path.Combine(carpeta, archivo)
        Assert.Equal({"Esta operación puede demorar varios minutos. ¿Desea continuar con la operación?", "Archivo generado en " & ruta}, Pulsar("btnExportar", archivo))
        Return Hoja(ruta)
    End Function

#End Region

    ''' <summary>
    ''' Each export writes its .xlsx with the rows of the database: the patient, its account with
    ''' its movement, its appointment tomorrow in the dentist's agenda, the dentist's cash of the
    ''' month with its movement, and a contact of the directory.
    ''' </summary>
    <Fact>
    Public Sub CadaExportacionEscribeLosDatosDeLaBase()
        Dim unContacto As Contacto = Nothing
        Dim otros As New List(Of Odontologo)
        Try
            Dim p As Paciente = NuevoPaciente(od)
            Dim cuenta As CuentaCorriente = Fachada.instancia.CargarCuentaCorrienteXPaciente(p)
            Fachada.instancia.AgregarMovimientoACuentaCorriente(cuenta, New Movimiento(cuenta, Pesos, "Consulta", Date.Today, 100, 0, 0, General, False, False), od)
            Dim manana As Date = Date.Today.AddDays(1)
            Fachada.instancia.GuardarCita(New CitaPaciente(manana, "09:30", "10:00", Date.Today, "08:00", p, od, "Control", 2))
            Dim unaCaja As Caja = NuevaCaja(od)
            Fachada.instancia.AgregarMovimientoACaja(unaCaja, New CajaMovimiento("Materiales", Date.Today, 30, CajaMovimiento.EGRESO, unaCaja, Pesos, General))
            unContacto = NuevoContacto()

            Dim h As ExcelWorksheet = Exportar("optExportarPacientes", "pacientes.xlsx")
            Dim r As Integer = Fila(h, "A", p.PNombre)
            Assert.Equal({"Nombre", "Apellido", "Documento"}, {h.Cells("A1").Text, h.Cells("B1").Text, h.Cells("C1").Text})
            Assert.Equal({p.PApellido, p.PTelefono, p.PCelular, p.PDireccion, New Date(1990, 5, 17).ToShortDateString, od.PNombre},
                         {h.Cells("B" & r).Text, h.Cells("D" & r).Text, h.Cells("E" & r).Text, h.Cells("F" & r).Text, h.Cells("H" & r).Text, h.Cells("J" & r).Text})

            h = Exportar("optExportarTratamientosCuentaCorriente", "cuentas.xlsx")
            r = Fila(h, "A", p.PNombre & " " & p.PApellido & " " & p.PCi)
            Assert.NotEqual(0, r)
            Assert.EndsWith((100D).ToString("##,##0.00"), h.Cells("A" & r + 1).Text)
            Assert.Equal({"Consulta", Date.Today.ToShortDateString}, {h.Cells("B" & r + 5).Text, h.Cells("C" & r + 5).Text})
            Assert.Equal(100D, CDec(h.Cells("D" & r + 5).Text))

            h = Exportar("optExportarAgenda", "agenda.xlsx")
            r = Fila(h, "B", od.ToString)
            Assert.NotEqual(0, r)
            Assert.Equal({"09:30 - 10:00", p.ToString, "Control"}, {h.Cells("A" & r + 3).Text, h.Cells("B" & r + 3).Text, h.Cells("C" & r + 3).Text})

            h = Exportar("optExportarCaja", "caja.xlsx")
            Dim titulo = Function(o As Odontologo) "Caja de " & o.PApellido & " " & o.PNombre & " " & Ctl(Of ComboBox)("cboMes").Text & " " & Date.Today.Year
            r = Fila(h, "A", titulo(od))
            Assert.NotEqual(0, r)
            Assert.Equal(Caja.ABIERTA, h.Cells("A" & r + 1).Text)
            Assert.Equal({CajaMovimiento.EGRESO, "Materiales", "General", "30", "-30"},
                         {h.Cells("B" & r + 6).Text, h.Cells("C" & r + 6).Text, h.Cells("E" & r + 6).Text, h.Cells("G" & r + 6).Text, h.Cells("H" & r + 6).Text})
            ' A dentist with no cash of the month keeps its heading above the next dentist's.
            otros.AddRange({NuevoOdontologo(), NuevoOdontologo()})
            NuevaCaja(otros(1))
            h = Exportar("optExportarCaja", "caja2.xlsx")
            Assert.InRange(Fila(h, "A", titulo(otros(0))), 1, Fila(h, "A", titulo(otros(1))) - 1)

            h = Exportar("optExportarDirectorio", "directorio.xlsx")
            r = Fila(h, "A", unContacto.PNombre)
            Assert.Equal({unContacto.PTelefono, unContacto.PCategoria, unContacto.PDireccion, unContacto.PMail, unContacto.PPaginaWeb},
                         {h.Cells("B" & r).Text, h.Cells("C" & r).Text, h.Cells("D" & r).Text, h.Cells("F" & r).Text, h.Cells("G" & r).Text})
        Finally
            If unContacto IsNot Nothing Then Intentar(Sub() Fachada.instancia.EliminarContacto(unContacto))
            otros.ForEach(AddressOf BorrarOdontologo)
        End Try
    End Sub

    ''' <summary>
    ''' The template downloaded, filled with two patients, one without its surname: Examinar loads
    ''' both and paints the incomplete one red; Importar adds only the other, with the chosen dentist.
    ''' </summary>
    <Fact>
    Public Sub PlantillaConDosPacientesImportaSoloElCompleto()
        Pestana("TabPage2")
        Dim ruta As String = Path.Combine(carpeta, "ejemplo.xlsx")
        Assert.Equal({"Archivo generado en " & ruta}, Pulsar("btnDescargarEjemplo", "ejemplo.xlsx"))

        Dim completo As String = Unico("Importado")
        Dim incompleto As String = Unico("SinApellido")
        Using paquete As New ExcelPackage(New FileInfo(ruta))
            Dim h As ExcelWorksheet = paquete.Workbook.Worksheets.First
            Assert.Equal({"Nombre", "Apellido", "Documento", "Teléfono", "Celular", "Dirección", "Mail", "F.Nac"},
                         Enumerable.Range(1, 8).Select(Function(c) h.Cells(1, c).Text).ToArray)
            h.Cells("A2").Value = completo
            h.Cells("B2").Value = "Excel"
            h.Cells("D2").Value = "24001234"
            h.Cells("E2").Value = "099111222"
            h.Cells("F2").Value = "Calle 4"
            h.Cells("G2").Value = "importado@prueba.uy"
            h.Cells("H2").Value = New Date(1985, 3, 9)
            h.Cells("H2").Style.Numberformat.Format = "mm-dd-yy"
            h.Cells("A3").Value = incompleto
            h.Cells("D3").Value = "24005678"
            paquete.Save()
        End Using

        Assert.Empty(Pulsar("btnExaminar", "ejemplo.xlsx"))
        Dim dgv As DataGridView = Ctl(Of DataGridView)("dgvPacientes")
        Assert.Equal({completo, incompleto}, dgv.Rows.Cast(Of DataGridViewRow).Select(Function(f) CStr(f.Cells(0).Value)).ToArray)
        Assert.NotEqual(Color.Red, dgv.Rows(0).Cells(0).Style.BackColor)
        Assert.Equal(Color.Red, dgv.Rows(1).Cells(0).Style.BackColor)
        Assert.Equal("Registos a procesar: 1", Ctl(Of Label)("lblProcesar").Text)
        Assert.Equal("Registros incorrectos: 1", Ctl(Of Label)("lblIncorrectos").Text)

        Dim cbo As ComboBox = Ctl(Of ComboBox)("cboOdontologos")
        cbo.SelectedItem = cbo.Items.Cast(Of Odontologo).First(Function(x) x.PIdOdontologo = od.PIdOdontologo)
        Assert.Equal({"Esta operación puede demorar varios minutos. ¿Desea continuar con la operación?", "El proceso se realizó correctamente."}, Pulsar("btnImportar", ""))

        Dim p As Paciente = Assert.Single(Fachada.instancia.CargarPacientesXOdontologo(od.PIdOdontologo).Cast(Of Paciente))
        Assert.Equal({completo, "Excel", "24001234", "099111222", "Calle 4", "importado@prueba.uy"}, {p.PNombre, p.PApellido, p.PTelefono, p.PCelular, p.PDireccion, p.PMail})
        Assert.Equal(New Date(1985, 3, 9), p.PFechaNac)
        Assert.DoesNotContain(Fachada.instancia.CargarPacientes.Cast(Of Paciente), Function(x) x.PNombre = incompleto)
    End Sub
End Class
