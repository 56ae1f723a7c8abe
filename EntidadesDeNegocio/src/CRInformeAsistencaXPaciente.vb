Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Informe de la asistencia a citas de un paciente, sobre DSInformeAsistenciaXPaciente. Es un ReportDocument del sustituto de Crystal Reports
''' (stubs/CrystalDecisions): sus secciones tienen los objetos de texto que IUInformes completa.
''' </summary>
Public Class CRInformeAsistencaXPaciente
    Inherits ReportDocument

    Public Sub New()
        MyBase.New(New DSInformeAsistenciaXPaciente)
        AgregarSeccion("Section1", New TextObject("txtPaciente", ""), New TextObject("txtAsistio", ""), New TextObject("txtFalto", ""), New TextObject("txtFaltoSinAviso", ""))
    End Sub

    Public ReadOnly Property Section1() As Section
        Get
            Return Me.ReportDefinition.Sections("Section1")
        End Get
    End Property

End Class
