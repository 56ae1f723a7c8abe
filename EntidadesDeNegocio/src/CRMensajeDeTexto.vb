Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Informe de los recordatorios por mensaje de texto, sobre DSInformeMensajeDeTexto. Es un ReportDocument del sustituto de Crystal Reports
''' (stubs/CrystalDecisions): sus secciones tienen los objetos de texto que IUInformes completa.
''' </summary>
Public Class CRMensajeDeTexto
    Inherits ReportDocument

    Public Sub New()
        MyBase.New(New DSInformeMensajeDeTexto)
    End Sub

End Class
