Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Informe de la lista de pacientes, sobre DSInformePacientes. Es un ReportDocument del sustituto de Crystal Reports
''' (stubs/CrystalDecisions): sus secciones tienen los objetos de texto que IUInformes completa.
''' </summary>
Public Class CRInformePacientes
    Inherits ReportDocument

    Public Sub New()
        MyBase.New(New DSInformePacientes)
    End Sub

End Class
