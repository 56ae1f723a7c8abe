' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer of Crystal Reports for .NET: no package
' registry serves it. When ReportSource is set it shows the report's text objects (section by section) and
' each of its data tables in a read-only grid.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly txtTextos As New TextBox
        Private ReadOnly tabTablas As New TabControl
        Private elInforme As Object

        Public Sub New()
            txtTextos.Multiline = True
            txtTextos.ReadOnly = True
            txtTextos.ScrollBars = ScrollBars.Vertical
            txtTextos.Dock = DockStyle.Top
            txtTextos.Height = 90
            txtTextos.BackColor = Color.White
            tabTablas.Dock = DockStyle.Fill
            Controls.Add(tabTablas)
            Controls.Add(txtTextos)
        End Sub

        Public Property ActiveViewIndex As Integer = -1
        ''' <summary>
        ''' Toolbar and group-tree settings are only stored; the Crystal viewer shows or hides those
        ''' parts with them.
        ''' </summary>
        Public Property DisplayGroupTree As Boolean = True
        ''' <summary>
        ''' Selection formulas are never applied here; the Crystal viewer filters records with them.
        ''' </summary>
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowGotoPageButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowTextSearchButton As Boolean = True
        Public Property ShowZoomButton As Boolean = True

        ''' <summary>El informe que se muestra (un ReportDocument).</summary>
        Public Property ReportSource As Object
            Get
                Return elInforme
            End Get
            Set(ByVal value As Object)
                elInforme = value
                ' A report file path, which the Crystal viewer would load, leaves this view empty.
                Mostrar(TryCast(value, ReportDocument))
            End Set
        End Property

        Private Sub Mostrar(ByVal informe As ReportDocument)
            txtTextos.Clear()
            For Each pagina As TabPage In tabTablas.TabPages
                pagina.Dispose()
            Next
            tabTablas.TabPages.Clear()
            If informe Is Nothing Then Exit Sub

            Dim lineas As New List(Of String)
            For Each seccion As Section In informe.ReportDefinition.Sections
                For Each objeto As ReportObject In seccion.ReportObjects
                    If TypeOf objeto Is TextObject Then lineas.Add(CType(objeto, TextObject).Text)
                Next
            Next
            txtTextos.Lines = lineas.ToArray
            txtTextos.Visible = lineas.Count > 0

            If informe.DataSourceDataSet Is Nothing Then Exit Sub
            For Each tabla As DataTable In informe.DataSourceDataSet.Tables
                Dim grilla As New DataGridView
                grilla.Dock = DockStyle.Fill
                grilla.ReadOnly = True
                grilla.AllowUserToAddRows = False
                grilla.AllowUserToDeleteRows = False
                grilla.RowHeadersVisible = False
                grilla.BackgroundColor = Color.White
                grilla.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                grilla.DataSource = tabla
                Dim pagina As New TabPage(tabla.TableName & " (" & tabla.Rows.Count & ")")
                pagina.Controls.Add(grilla)
                tabTablas.TabPages.Add(pagina)
            Next
        End Sub
    End Class

End Namespace
