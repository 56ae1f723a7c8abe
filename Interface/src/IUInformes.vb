' Builds Crystal Reports documents for patient and laboratory current accounts, cash boxes, text
' messages, patients and attendance, and shows them in this form's viewer. Most loaders relabel
' named text objects with currency names or counts, then bind data fetched from the service facade
' or passed in as a DataSet. Every public loader ends in MostrarInforme, which swaps the viewer's
' source and releases the report previously shown, so the form keeps one report open at a time.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Windows.Forms

Public Class IUInformes

    ''' <summary>
    ''' Six column headers get the Debe/Haber/Saldo prefix plus a currency name, and Text16/Text15
    ''' label the balance totals; each name must exist in Section2 of the report design.
    ''' </summary>
    Public Sub CargarInformeCuentaCorrienteXIdPaciente(ByVal idPaciente As Integer, ByVal monedaLocal As String, ByVal monedaSecundaria As String)
        Dim rpt As New EntidadesDeNegocio.CRCuentaCorriente
        Dim txt As TextObject
        txt = rpt.Section2.ReportObjects("ingresosL")
        txt.Text = "Debe " + monedaLocal
        txt = rpt.Section2.ReportObjects("salidasL")
        txt.Text = "Haber " + monedaLocal
        txt = rpt.Section2.ReportObjects("saldoL")
        txt.Text = "Saldo " + monedaLocal
        txt = rpt.Section2.ReportObjects("ingresosS")
        txt.Text = "Debe " + monedaSecundaria
        txt = rpt.Section2.ReportObjects("salidasS")
        txt.Text = "Haber " + monedaSecundaria
        txt = rpt.Section2.ReportObjects("saldoS")
        txt.Text = "Saldo " + monedaSecundaria
        txt = rpt.Section2.ReportObjects("Text16")
        txt.Text = "Saldo " + monedaLocal
        txt = rpt.Section2.ReportObjects("Text15")
        txt.Text = "Saldo " + monedaSecundaria
        ' Data is bound after the labels are set and is looked up by patient id through the
        ' facade.
        rpt.SetDataSource(Servicios.Fachada.instancia.CargarInformeCuentaCorrienteXPaciente(idPaciente))
        MostrarInforme(rpt)
    End Sub

    Public Sub CargarInformeCaja(ByVal unaCaja As Dominio.Caja, ByVal monedaLocal As String, _
                                 ByVal monedaSecundaria As String, ByVal Dia As Integer, ByVal mes As String, ByVal mesInt As Integer, ByVal año As Integer, _
                                 ByVal todaLasCajas As Boolean)
        ' With no cash box the method does nothing, and the viewer keeps whatever it was showing.
        If Not unaCaja Is Nothing Then
            Dim rpt As New EntidadesDeNegocio.CRCaja
            Dim txt As TextObject
            txt = rpt.Section2.ReportObjects("txtFecha")
            ' Dia 0 selects a whole month, so the label reads "<mes> de <año>"; with Dia 7 it
            ' reads "7 de <mes> de <año>".
            If Dia = 0 Then
                txt.Text = mes + " de " + CStr(año)
            Else
                txt.Text = CStr(Dia) + " de " + mes + " de " + CStr(año)
            End If
            txt = rpt.Section2.ReportObjects("ingresosL")
            txt.Text = "Ingresos " + monedaLocal
            txt = rpt.Section2.ReportObjects("salidasL")
            txt.Text = "Salidas " + monedaLocal
            txt = rpt.Section2.ReportObjects("saldoL")
            txt.Text = "Saldo " + monedaLocal
            txt = rpt.Section2.ReportObjects("ingresosS")
            txt.Text = "Ingresos " + monedaSecundaria
            txt = rpt.Section2.ReportObjects("salidasS")
            txt.Text = "Salidas " + monedaSecundaria
            txt = rpt.Section2.ReportObjects("saldoS")
            txt.Text = "Saldo " + monedaSecundaria
            txt = rpt.Section2.ReportObjects("Text16")
            txt.Text = "Saldo " + monedaLocal
            txt = rpt.Section2.ReportObjects("Text15")
            txt.Text = "Saldo " + monedaSecundaria

            ' The all-boxes query takes the month number, year and day; the single-box query takes
            ' only the box and day, so mesInt and año go unused on that path.
            If todaLasCajas = True Then
                rpt.SetDataSource(Servicios.Fachada.instancia.CargarInformeTodasCajas(unaCaja, mesInt, año, Dia))
            Else
                rpt.SetDataSource(Servicios.Fachada.instancia.CargarInformeCaja(unaCaja, Dia))
            End If
            MostrarInforme(rpt)
        End If
    End Sub

    Public Sub CargarInformeMensajeDeTexto()
        Dim rpt As New EntidadesDeNegocio.CRMensajeDeTexto
        ' Now passes the current date and time to the facade query.
        rpt.SetDataSource(Servicios.Fachada.instancia.CargarInformeMensajeDeTexto(Now))
        MostrarInforme(rpt)
    End Sub

    ''' <summary>
    ''' Same labelling as the patient account, but this report design names its totals Text12 and
    ''' Text13.
    ''' </summary>
    Public Sub CargarInformeCuentaCorrienteXIdLaboratorios(ByVal idLaboratorio As Integer, ByVal monedaLocal As String, ByVal monedaSecundaria As String)
        Dim rpt As New EntidadesDeNegocio.CRCuentaCorrienteLaboratorio
        Dim txt As TextObject
        txt = rpt.Section2.ReportObjects("ingresosL")
        txt.Text = "Debe " + monedaLocal
        txt = rpt.Section2.ReportObjects("salidasL")
        txt.Text = "Haber " + monedaLocal
        txt = rpt.Section2.ReportObjects("saldoL")
        txt.Text = "Saldo " + monedaLocal
        txt = rpt.Section2.ReportObjects("ingresosS")
        txt.Text = "Debe " + monedaSecundaria
        txt = rpt.Section2.ReportObjects("salidasS")
        txt.Text = "Haber " + monedaSecundaria
        txt = rpt.Section2.ReportObjects("saldoS")
        txt.Text = "Saldo " + monedaSecundaria
        txt = rpt.Section2.ReportObjects("Text12")
        txt.Text = "Saldo " + monedaLocal
        txt = rpt.Section2.ReportObjects("Text13")
        txt.Text = "Saldo " + monedaSecundaria
        rpt.SetDataSource(Servicios.Fachada.instancia.CargarInformeCuentaCorrienteXIdLaboratorios(idLaboratorio))
        MostrarInforme(rpt)
    End Sub

    ''' <summary>
    ''' The caller's DataSet is bound unchanged; no labels are set.
    ''' </summary>
    Public Sub CargarInformePaciente(ByVal ds As System.Data.DataSet)
        Dim rpt As New EntidadesDeNegocio.CRInformePacientes
        rpt.SetDataSource(ds)
        MostrarInforme(rpt)
    End Sub

    ''' <summary>
    ''' The counts arrive as strings and are appended verbatim; these labels live in Section1 and
    ''' are set after binding.
    ''' </summary>
    Public Sub CargarInformeAsistenciaXPaciente(ByVal Paciente As String, ByVal CantAsistencia As String, ByVal CantFalto As String, ByVal CantFaltoSinAviso As String, ByVal ds As System.Data.DataSet)
        Dim rpt As New EntidadesDeNegocio.CRInformeAsistencaXPaciente
        rpt.SetDataSource(ds)
        Dim txt As TextObject
        txt = rpt.Section1.ReportObjects("txtPaciente")
        txt.Text = "Paciente " + Paciente
        txt = rpt.Section1.ReportObjects("txtAsistio")
        txt.Text = "Asistió: " + CantAsistencia
        txt = rpt.Section1.ReportObjects("txtFalto")
        txt.Text = "Faltó: " + CantFalto
        txt = rpt.Section1.ReportObjects("txtFaltoSinAviso")
        txt.Text = "Faltó sin aviso: " + CantFaltoSinAviso
        MostrarInforme(rpt)
    End Sub

    ''' <summary>
    ''' Closing the form is this button's only action.
    ''' </summary>
    Private Sub btnELiminarMovimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnELiminarMovimiento.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The old source is captured before the swap so it can be closed and disposed once the viewer
    ''' no longer points at it; a source that is not a ReportDocument is left alone.
    ''' </summary>
    Private Sub MostrarInforme(ByVal rpt As ReportDocument)
        Dim anterior As ReportDocument = TryCast(CrystalReportViewer.ReportSource, ReportDocument)
        CrystalReportViewer.ReportSource = rpt
        If anterior IsNot Nothing Then
            anterior.Close()
            anterior.Dispose()
        End If
    End Sub
End Class
