Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Informe de la cuenta corriente de un laboratorio, sobre DSInformeCuentaCorrienteLaboratorio. Es un ReportDocument del sustituto de Crystal Reports
''' (stubs/CrystalDecisions): sus secciones tienen los objetos de texto que IUInformes completa.
''' </summary>
Public Class CRCuentaCorrienteLaboratorio
    Inherits ReportDocument

    Public Sub New()
        MyBase.New(New DSInformeCuentaCorrienteLaboratorio)
        AgregarSeccion("Section2", New TextObject("ingresosL", ""), New TextObject("salidasL", ""), New TextObject("saldoL", ""), New TextObject("ingresosS", ""), New TextObject("salidasS", ""), New TextObject("saldoS", ""), New TextObject("Text12", ""), New TextObject("Text13", ""))
    End Sub

    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections("Section2")
        End Get
    End Property

End Class
