Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' C8, a laboratory account: a movement added through IUAgregarMovimientoLaboratorio, as
''' IUCuentaLaboratio opens it, keeps the date picked in the dialog.
''' </summary>
Public Class CuentaLaboratorioTests

    Public Sub New()
        Entorno.Preparar()
    End Sub

    <Fact>
    Public Sub MovimientoSeGuardaConLaFechaElegida()
        Dim clinica As New Clinica
        clinica.PIdClinica = 1
        Dim od As New Odontologo("Prueba", "Laboratorio", "prueba@example.com", New ArrayList, New Usuario("t" & Guid.NewGuid.ToString("N").Substring(0, 12), "clave1", clinica, New TipoUsuario(1, TipoUsuario.ODONTOLOGO)))
        Fachada.instancia.GuardarOdontologo(od)
        Dim lab As New Laboratorio
        lab.PNombre = "Lab " & Guid.NewGuid.ToString("N").Substring(0, 8)
        lab.PTelefono = "24003333"
        lab.PContacto = ""
        lab.PDireccion = ""
        lab.PMail = ""
        lab.PObservaciones = ""
        Fachada.instancia.GuardarLaboratorio(lab)
        Dim fecha As Date = Date.Today.AddDays(-10)

        Dim iu As New IUCuentaLaboratio(od)
        iu.cargarDatos()
        iu.Show()
        Dim cbo As ComboBox = CType(iu.Controls.Find("cboLaboratorio", True)(0), ComboBox)
        cbo.SelectedItem = cbo.Items.Cast(Of Laboratorio).First(Function(l) l.PIdLaboratorio = lab.PIdLaboratorio)
        ' The dialog is modal: a timer fills it and presses Guardar; any other modal form (a
        ' message box on an error) is closed and kept, so a failing test does not hang.
        Dim relleno As Boolean = False
        Dim otros As New List(Of String)
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       ' Only this test's forms: other test classes may run at the same time.
                                       If Not f.Modal OrElse f.InvokeRequired Then Continue For
                                       If TypeOf f Is IUAgregarMovimientoLaboratorio AndAlso Not relleno Then
                                           relleno = True
                                           f.BeginInvoke(Sub()
                                                             CType(f.Controls.Find("dtpFecha", True)(0), DateTimePicker).Value = fecha
                                                             f.Controls.Find("txtConcepto", True)(0).Text = "Pago de prueba"
                                                             CType(f.Controls.Find("txtImporte", True)(0), NumericUpDown).Value = 100
                                                             CType(f.Controls.Find("optHaber", True)(0), RadioButton).Checked = True
                                                             CType(f.Controls.Find("optPesos", True)(0), RadioButton).Checked = True
                                                             CType(f.Controls.Find("BtnGuardar", True)(0), Button).PerformClick()
                                                         End Sub)
                                       Else
                                           otros.Add(f.GetType.Name & " " & f.Text)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            CType(iu.Controls.Find("btnAgregarMovimiento", True)(0), Button).PerformClick()
        Finally
            reloj.Dispose()
            iu.Close()
        End Try

        Assert.True(relleno)
        Assert.Empty(otros)
        Dim cuenta As CuentaCorrienteLaboratorio = Fachada.instancia.CargarCuentaCorrienteXLaboratorio(lab)
        Dim movimientos = Fachada.instancia.CargarMovimientosXCuentaCorrienteLaboratorio(cuenta).Cast(Of MovimientoLaboratorio)
        Assert.Equal(fecha, Assert.Single(movimientos, Function(m) m.PDescripcion = "Pago de prueba").PFecha.Date)
    End Sub
End Class
