Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' A laboratory's account, as a dentist uses it from Laboratorios → Cuentas corrientes
''' (IUCuentaLaboratio): balances per currency, a movement added through
''' IUAgregarMovimientoLaboratorio (keeping the date picked in the dialog), printed.
''' </summary>
Public Class CuentaLaboratorioTests
    Implements IDisposable

    Private ReadOnly od As Odontologo
    Private ReadOnly lab As Laboratorio

    Public Sub New()
        Entorno.Preparar()
        od = NuevoOdontologo()
        lab = NuevoLaboratorio()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each m As MDIPrinicipal In Mias().OfType(Of MDIPrinicipal)
            m.Close()
        Next
        BorrarLaboratorio(lab)
        BorrarOdontologo(od)
    End Sub

    <Fact>
    Public Sub MovimientoSeAgregaConLaFechaElegidaSeVeEnLosSaldosYSeImprime()
        ' The account already holds a charge in dollars.
        Dim cuenta As CuentaCorrienteLaboratorio = Fachada.instancia.CargarCuentaCorrienteXLaboratorio(lab)
        Fachada.instancia.AgregarMovimientoACuentaCorrienteLaboratorio(cuenta, New MovimientoLaboratorio(cuenta, Dolares, "Puente", Date.Today, 0, 40), od)
        Dim fecha As Date = Date.Today.AddDays(-10)
        Dim m As MDIPrinicipal = Entrar(od.PUnUsuario.PNombreUsuario, "clave")
        Dim iu As IUCuentaLaboratio = AbrirDesdeElMenu(Of IUCuentaLaboratio)(m, "CuentasCorrientesToolStripMenuItem")
        Dim ctl = Function(nombre As String) iu.Controls.Find(nombre, True)(0)
        Dim cbo As ComboBox = CType(ctl("cboLaboratorio"), ComboBox)
        cbo.SelectedItem = cbo.Items.Cast(Of Laboratorio).First(Function(l) l.PIdLaboratorio = lab.PIdLaboratorio)

        ' The dialog is modal: it is filled and saved as a user would. A message box means Guardar
        ' failed: it and the dialog are closed, so the test ends.
        Dim modales As List(Of String) = ConModales(
            Sub() CType(ctl("btnAgregarMovimiento"), Button).PerformClick(),
            Sub(f)
                If TypeOf f Is IUAgregarMovimientoLaboratorio Then
                    CType(f.Controls.Find("dtpFecha", True)(0), DateTimePicker).Value = fecha
                    f.Controls.Find("txtConcepto", True)(0).Text = "Corona"
                    CType(f.Controls.Find("txtImporte", True)(0), NumericUpDown).Value = 100
                    CType(f.Controls.Find("optHaber", True)(0), RadioButton).Checked = True
                    CType(f.Controls.Find("optPesos", True)(0), RadioButton).Checked = True
                    CType(f.Controls.Find("BtnGuardar", True)(0), Button).PerformClick()
                Else
                    f.Close()
                    For Each d As Form In Mias().OfType(Of IUAgregarMovimientoLaboratorio)
                        d.Close()
                    Next
                End If
            End Sub)

        Assert.Equal({"IUAgregarMovimientoLaboratorio"}, modales)
        Assert.Equal((-100D).ToString("##,##0.00"), ctl("lblSaldoPesos").Text)
        Assert.Equal((-40D).ToString("##,##0.00"), ctl("lblSaldoDolares").Text)
        Dim movimientos = Fachada.instancia.CargarMovimientosXCuentaCorrienteLaboratorio(cuenta).Cast(Of MovimientoLaboratorio)
        Assert.Equal(fecha, Assert.Single(movimientos, Function(mov) mov.PDescripcion = "Corona").PFecha.Date)

        CType(ctl("btnImprimir"), Button).PerformClick()
        Dim informe As IUInformes = m.MdiChildren.OfType(Of IUInformes).Single(Function(f) f.Visible)
        Assert.Equal({"Corona", "Puente"}, DatosDelInforme(informe).Tables("MOVIMIENTOS_LABORATORIOS").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Descripcion"))).OrderBy(Function(d) d).ToArray)
    End Sub
End Class
