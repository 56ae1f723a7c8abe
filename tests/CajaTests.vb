Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The cash register, as a dentist uses it from the main window's Caja menu (IUCaja): the
''' month opened, movements added, modified and deleted, totals by currency and by specialty,
''' printed, closed. (The Fachada side is in ServiciosCajaTests.)
''' </summary>
Public Class CajaTests
    Implements IDisposable

    Private ReadOnly od As Odontologo
    Private ReadOnly especialidad As Especialidad
    Private iu As IUCaja

    Public Sub New()
        Entorno.Preparar()
        od = NuevoOdontologo()
        especialidad = New Especialidad(Unico("Ortodoncia"))
        Fachada.instancia.GuardarEspecialidad(especialidad)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each m As MDIPrinicipal In Mias().OfType(Of MDIPrinicipal)
            m.Close()
        Next
        BorrarOdontologo(od)
        Intentar(Sub() Fachada.instancia.EliminarEspecialidad(especialidad))
    End Sub

    Private Function Ctl(Of T As System.Windows.Forms.Control)(ByVal nombre As String) As T
        Return Pantallas.Ctl(Of T)(iu, nombre)
    End Function

    Private Sub Clic(ByVal boton As String)
        Ctl(Of Button)(boton).PerformClick()
    End Sub

    ''' <summary>
    ''' Fills the editor and presses Agregar; a specialty of Nothing leaves the combo as it is.
    ''' </summary>
    Private Sub Agregar(ByVal concepto As String, ByVal monto As Decimal, ByVal tipo As String, ByVal moneda As String, ByVal unaEspecialidad As Especialidad)
        Ctl(Of RichTextBox)("txtConcepto").Text = concepto
        Ctl(Of NumericUpDown)("txtMonto").Value = monto
        Ctl(Of RadioButton)(tipo).Checked = True
        Ctl(Of RadioButton)(moneda).Checked = True
        If unaEspecialidad IsNot Nothing Then
            Dim cbo As ComboBox = Ctl(Of ComboBox)("cboEspecialidades")
            cbo.SelectedItem = cbo.Items.Cast(Of Especialidad).First(Function(e) e.PIdEspecialidad = unaEspecialidad.PIdEspecialidad)
        End If
        Clic("btnAgregarMovimiento")
    End Sub

    ''' <summary>
    ''' Clicks the grid row of the movement.
    ''' </summary>
    Private Sub Elegir(ByVal concepto As String)
        Dim dgv As DataGridView = Ctl(Of DataGridView)("dgvCajaMovimientos")
        ClicEnFila(dgv, dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Column1").Value) = concepto).Index)
    End Sub

    Private Function Conceptos() As String()
        Return Ctl(Of DataGridView)("dgvCajaMovimientos").Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Column1").Value)).ToArray
    End Function

    ''' <summary>
    ''' The month's totals: pesos, dollars; then the specialty's line of the summary: pesos, dollars.
    ''' </summary>
    Private Function Totales() As String()
        Dim linea As ListViewItem = Ctl(Of ListView)("ListViewEspecialidades").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = especialidad.PNombre)
        Return {Ctl(Of Label)("lblCajaPesos").Text, Ctl(Of Label)("lblCajaDolares").Text, linea.SubItems(1).Text, linea.SubItems(2).Text}
    End Function

    Private Function Importes(ByVal ParamArray valores() As Decimal) As String()
        Return valores.Select(Function(v) v.ToString("##,##0.00")).ToArray
    End Function

    <Fact>
    Public Sub MesSeAbreSusMovimientosSeTotalizanImprimenYSeCierra()
        Dim m As MDIPrinicipal = Entrar(od.PUnUsuario.PNombreUsuario, "clave")
        iu = AbrirDesdeElMenu(Of IUCaja)(m, "CajaToolStripMenuItem")

        Clic("btnAbrirCaja")
        Assert.Equal("Estado: " & Caja.ABIERTA, Ctl(Of Label)("lblEstado").Text)
        Agregar("Consulta", 100, "optIngreso", "optPesos", especialidad)
        Agregar("Materiales", 30, "optEgreso", "optPesos", Nothing)
        Agregar("Implante", 10, "optIngreso", "optDolar", especialidad)
        Assert.Equal(Importes(70, 10, 100, 10), Totales())

        ' Each click on a row shows its movement, with no message.
        Dim vistos As New List(Of String)
        Assert.Equal(0, Respondiendo(DialogResult.OK, Sub()
                                                          For Each concepto As String In {"Consulta", "Materiales", "Consulta"}
                                                              Elegir(concepto)
                                                              vistos.Add(Ctl(Of RichTextBox)("txtConcepto").Text)
                                                          Next
                                                      End Sub))
        Assert.Equal({"Consulta", "Materiales", "Consulta"}, vistos)
        ' A second click on the selected row empties the editor and leaves no row selected; a third selects it again.
        Elegir("Consulta")
        Assert.Equal("", Ctl(Of RichTextBox)("txtConcepto").Text)
        Assert.Empty(Ctl(Of DataGridView)("dgvCajaMovimientos").SelectedRows)
        Elegir("Consulta")
        Ctl(Of NumericUpDown)("txtMonto").Value = 120
        Clic("btnModificarMovimiento")
        Elegir("Materiales")
        Assert.Equal(1, Respondiendo(DialogResult.Yes, Sub() Clic("btnELiminarMovimiento")))
        Assert.Equal({"Consulta", "Implante"}, Conceptos())
        Assert.Equal(Importes(120, 10, 120, 10), Totales())

        Clic("Btnimprimir")
        Dim informe As IUInformes = m.MdiChildren.OfType(Of IUInformes).Single(Function(f) f.Visible)
        Assert.Equal({"Consulta", "Implante"}, DatosDelInforme(informe).Tables("CAJA_MOVIMIENTOS").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Concepto"))).OrderBy(Function(c) c).ToArray)

        Assert.Equal(1, Respondiendo(DialogResult.Yes, Sub() Clic("btnCerrarCaja")))
        Assert.Equal("Estado: " & Caja.CERRADA, Ctl(Of Label)("lblEstado").Text)
        Assert.Equal(Caja.CERRADA, Fachada.instancia.CargarCajaXMesAño(Date.Today.Month, Date.Today.Year, od).PEstado)
    End Sub
End Class
