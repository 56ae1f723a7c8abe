' Stand-in for CrystalDecisions.CrystalReports.Engine (ReportDocument, ReportDefinition, Section, ReportObject,
' TextObject) of Crystal Reports for .NET: no package registry serves it. A report here is its sections with
' their named text objects plus the data given to SetDataSource; CrystalReportViewer shows both.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportObject
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
    End Class

    Public Class TextObject
        Inherits ReportObject

        Public Sub New(ByVal name As String, ByVal text As String)
            MyBase.New(name)
            Me.Text = text
        End Sub

        Public Property Text As String
    End Class

    ''' <summary>Objetos de una sección, por nombre o por posición.</summary>
    Public Class ReportObjects
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, ReportObject)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As ReportObject) As String
            Return item.Name
        End Function
    End Class

    Public Class Section
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class Sections
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, Section)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As Section) As String
            Return item.Name
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class ReportDocument
        Implements IDisposable

        Private ReadOnly esquema As DataSet
        Private losDatos As DataSet

        Public Sub New()
        End Sub

        ''' <summary>Informe ligado a un DataSet: sus datos se toman de las tablas de ese esquema.</summary>
        Protected Sub New(ByVal esquema As DataSet)
            Me.esquema = esquema
        End Sub

        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ''' <summary>Los datos del informe (Nothing hasta SetDataSource).</summary>
        Public ReadOnly Property DataSourceDataSet As DataSet
            Get
                Return losDatos
            End Get
        End Property

        ''' <summary>
        ''' Toma los datos del informe. Si el informe está ligado a un DataSet, sólo se toman sus tablas y
        ''' columnas (por nombre); si no, el DataSet tal cual.
        ''' </summary>
        Public Sub SetDataSource(ByVal dataSet As DataSet)
            If esquema Is Nothing OrElse dataSet Is Nothing Then
                losDatos = dataSet
            Else
                losDatos = esquema.Clone()
                losDatos.EnforceConstraints = False
                losDatos.Merge(dataSet, False, MissingSchemaAction.Ignore)
            End If
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            Dim ds As New DataSet
            ds.Tables.Add(dataTable.Copy())
            SetDataSource(ds)
        End Sub

        ''' <summary>Agrega una sección con sus objetos de texto (nombre y texto inicial).</summary>
        Protected Function AgregarSeccion(ByVal nombre As String, ByVal ParamArray textos() As TextObject) As Section
            Dim seccion As New Section(nombre)
            For Each t As TextObject In textos
                seccion.ReportObjects.Add(t)
            Next
            ReportDefinition.Sections.Add(seccion)
            Return seccion
        End Function

        Public Sub Close()
            losDatos = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
