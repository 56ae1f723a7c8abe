Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Informe de la caja de un mes o de un día, sobre DSInformeCaja. Es un ReportDocument del sustituto de Crystal Reports
''' (stubs/CrystalDecisions): sus secciones tienen los objetos de texto que IUInformes completa.
''' </summary>
Public Class CRCaja
    Inherits ReportDocument

    Public Sub New()
        MyBase.New(New DSInformeCaja)
        AgregarSeccion("Section2", New TextObject("txtFecha", ""), New TextObject("ingresosL", ""), New TextObject("salidasL", ""), New TextObject("saldoL", ""), New TextObject("ingresosS", ""), New TextObject("salidasS", ""), New TextObject("saldoS", ""), New TextObject("Text16", ""), New TextObject("Text15", ""))
    End Sub

    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections("Section2")
        End Get
    End Property

End Class
