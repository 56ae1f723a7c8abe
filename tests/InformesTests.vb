Imports CrystalDecisions.CrystalReports.Engine
Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' C11: the reports of the Informes menu, behind the licence gate: a manager logs in, opens them as
''' a user does, and the report viewer (IUInformes) shows the data read from the database. (The
''' statements printed from the patient file, the lab accounts and the cash register are tested
''' with those forms and, for their data, through the Fachada.)
''' </summary>
Public Class InformesTests
    Implements IDisposable

    Private ReadOnly gestor As Usuario
    Private ReadOnly od As Odontologo
    Private ReadOnly p As Paciente
    Private ReadOnly m As MDIPrinicipal

    Public Sub New()
        Entorno.Preparar()
        Dim clinica As New Clinica
        clinica.PIdClinica = 1
        od = New Odontologo("Prueba", Unico("Informe"), "prueba@example.com", New ArrayList, New Usuario(Unico("o"), "clave1", clinica, New TipoUsuario(1, TipoUsuario.ODONTOLOGO)))
        Fachada.instancia.GuardarOdontologo(od)
        Dim convenio As New Convenio
        convenio.PIdConvenio = 1
        p = New Paciente("Ana", Unico("Informe"), Unico(""), "099123456", "Calle 1", "24000000", "p@example.com", New Date(1990, 1, 1), "", "", "", "", "", "", "", "", convenio, False, "", "", od, "", "", "", "", "")
        p.PFoto = "Sin foto"
        Fachada.instancia.GuardarPaciente(p)

        gestor = New Usuario(Unico("i"), "clave1", clinica, New TipoUsuario(3, TipoUsuario.GESTOR))
        Fachada.instancia.GuardarUsuario(gestor)
        Dim login As New IULogin
        login.Controls.Find("txtUsuarioNombre", True)(0).Text = gestor.PNombreUsuario
        login.Controls.Find("txtUsuarioPassword", True)(0).Text = "clave1"
        login.login()
        m = Application.OpenForms.OfType(Of MDIPrinicipal).Last
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m.Close()
        Fachada.instancia.EliminarPaciente(p)
        Fachada.instancia.EliminarOdontologo(od)
        Fachada.instancia.EliminarUsuario(gestor)
    End Sub

    Private Shared Function Unico(ByVal prefijo As String) As String
        Return prefijo & Guid.NewGuid.ToString("N").Substring(0, 10)
    End Function

    ''' <summary>
    ''' The data of the report the viewer shows, once it is on screen.
    ''' </summary>
    Private Function Informe(Of T As ReportDocument)() As DataSet
        Dim visor As IUInformes = m.MdiChildren.OfType(Of IUInformes).Last(Function(f) f.Visible)
        Dim rpt As ReportDocument = CType(visor.Controls.Find("CrystalReportViewer", True)(0), CrystalDecisions.Windows.Forms.CrystalReportViewer).ReportSource
        Assert.IsType(Of T)(rpt)
        Return rpt.DataSourceDataSet
    End Function

    <Fact>
    Public Sub InformeDePacientesMuestraLosPacientesFiltrados()
        Dim informes As ToolStripMenuItem = CType(CType(m.Controls.Find("MenuStrip", True)(0), MenuStrip).Items("InformesToolStripMenuItem"), ToolStripMenuItem)
        informes.DropDownItems("InformeDePacientesToolStripMenuItem").PerformClick()
        Dim iu As IUInformePacientes = m.MdiChildren.OfType(Of IUInformePacientes).Single
        iu.Controls.Find("txtFiltroNombre", True)(0).Text = p.PApellido

        Dim imprimir As Reflection.MethodInfo = GetType(IUInformePacientes).GetMethod("Btnimprimir_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        imprimir.Invoke(iu, {iu, EventArgs.Empty})

        Dim fila As DataRow = Assert.Single(Informe(Of EntidadesDeNegocio.CRInformePacientes).Tables("Pacientes").Rows.Cast(Of DataRow))
        Assert.Equal({p.PIdPaciente.ToString, "Ana " & p.PApellido, p.PCi, "099123456", "Prueba " & od.PApellido},
                     {fila("Id_Paciente").ToString, fila("Nombre"), fila("Cedula"), fila("Celular"), fila("Odontologo")})
    End Sub

    ''' <summary>
    ''' The SMS report, as the main window opens it when the tray balloon telling of reminders that
    ''' could not be sent is clicked: today's reminders with their appointment and error.
    ''' </summary>
    <Fact>
    Public Sub InformeDeMensajesDeTextoMuestraLosRecordatoriosDeHoy()
        Dim cita As New CitaPaciente(Date.Today, "10:00", "10:30", Date.Today, "09:00", p, od, "", 0)
        Fachada.instancia.GuardarCita(cita)
        Dim r As New Recordatorio("Recuerde su cita", Date.Today, "09:00", False, cita, "Número inválido")
        Fachada.instancia.GuardarRecordatorio(r)
        Try
            Dim globo As Reflection.MethodInfo = GetType(MDIPrinicipal).GetMethod("NotifyIconErrorSMS_BalloonTipClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            globo.Invoke(m, {m, EventArgs.Empty})

            Dim fila As DataRow = Informe(Of EntidadesDeNegocio.CRMensajeDeTexto).Tables("RECORDATORIOS").Rows.Cast(Of DataRow).Single(Function(x) CInt(x("IdRecordatorio")) = r.PIdRecordatorio)
            Assert.Equal({"Ana", p.PApellido, "099123456", "Número inválido", od.PApellido, "10:00"},
                         {fila("NombrePaciente"), fila("ApellidoPaciente"), fila("Celular"), fila("MensajeError"), fila("ApellidoOdontologo"), fila("HoraCita")})
        Finally
            r.Eliminar()
            Fachada.instancia.EliminarCita(cita)
        End Try
    End Sub
End Class
