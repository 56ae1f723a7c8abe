Imports CrystalDecisions.CrystalReports.Engine
Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The reports of the Informes menu, behind the licence gate: a manager logs in, opens them as
''' a user does, and the report viewer (IUInformes) shows the data read from the database. (The
''' statements printed from the patient file, the lab accounts and the cash register are tested
''' with those forms and, for their data, through the Fachada; the SMS report, opened from the
''' tray balloon, in FondoTests.)
''' </summary>
Public Class InformesTests
    Implements IDisposable

    Private ReadOnly gestor As Usuario
    Private ReadOnly od As Odontologo
    Private ReadOnly p As Paciente
    Private ReadOnly m As MDIPrinicipal

    Public Sub New()
        Entorno.Preparar()
        od = NuevoOdontologo()
        Dim convenio As New Convenio
        convenio.PIdConvenio = 1
        p = New Paciente("Ana", Unico("Informe"), Unico("CI"), "099123456", "Calle 1", "24000000", "p@example.com", New Date(1990, 1, 1), "", "", "", "", "", "", "", "", convenio, False, "", "", od, "", "", "", "", "")
        p.PFoto = "Sin foto"
        Fachada.instancia.GuardarPaciente(p)

        gestor = NuevoUsuario(TipoUsuario.GESTOR, "clave1")
        m = Entrar(gestor.PNombreUsuario, "clave1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m.Close()
        BorrarOdontologo(od)
        Fachada.instancia.EliminarUsuario(gestor)
    End Sub

    ''' <summary>
    ''' The data of the report the viewer shows, once it is on screen.
    ''' </summary>
    Private Function Informe(Of T As ReportDocument)() As DataSet
        Dim rpt As ReportDocument = Reporte(m.MdiChildren.OfType(Of IUInformes).Last(Function(f) f.Visible))
        Assert.IsType(Of T)(rpt)
        Return rpt.DataSourceDataSet
    End Function

    <Fact>
    Public Sub InformeDePacientesMuestraLosPacientesFiltrados()
        Dim iu As IUInformePacientes = AbrirDesdeElMenu(Of IUInformePacientes)(m, "InformeDePacientesToolStripMenuItem")
        iu.Controls.Find("txtFiltroNombre", True)(0).Text = p.PApellido

        Pulsar(iu, "Btnimprimir_Click")

        Dim fila As DataRow = Assert.Single(Informe(Of EntidadesDeNegocio.CRInformePacientes).Tables("Pacientes").Rows.Cast(Of DataRow))
        Assert.Equal({p.PIdPaciente.ToString, "Ana " & p.PApellido, p.PCi, "099123456", od.PNombre & " " & od.PApellido},
                     {fila("Id_Paciente").ToString, fila("Nombre"), fila("Cedula"), fila("Celular"), fila("Odontologo")})
    End Sub
End Class
