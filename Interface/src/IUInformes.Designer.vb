<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUInformes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.btnELiminarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'CrystalReportViewer
        '
        Me.CrystalReportViewer.ActiveViewIndex = -1
        Me.CrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer.DisplayGroupTree = False
        Me.CrystalReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer.Name = "CrystalReportViewer"
        Me.CrystalReportViewer.SelectionFormula = ""
        Me.CrystalReportViewer.ShowCloseButton = False
        Me.CrystalReportViewer.ShowExportButton = False
        Me.CrystalReportViewer.ShowGotoPageButton = False
        Me.CrystalReportViewer.ShowGroupTreeButton = False
        Me.CrystalReportViewer.ShowRefreshButton = False
        Me.CrystalReportViewer.ShowTextSearchButton = False
        Me.CrystalReportViewer.ShowZoomButton = False
        Me.CrystalReportViewer.Size = New System.Drawing.Size(954, 639)
        Me.CrystalReportViewer.TabIndex = 0
        Me.CrystalReportViewer.ViewTimeSelectionFormula = ""
        '
        'btnELiminarMovimiento
        '
        Me.btnELiminarMovimiento.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnELiminarMovimiento.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnELiminarMovimiento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnELiminarMovimiento.Appearance.Options.UseFont = True
        Me.btnELiminarMovimiento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnELiminarMovimiento.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnELiminarMovimiento.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnELiminarMovimiento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnELiminarMovimiento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnELiminarMovimiento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnELiminarMovimiento.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnELiminarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnELiminarMovimiento.Location = New System.Drawing.Point(853, 4)
        Me.btnELiminarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnELiminarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnELiminarMovimiento.Name = "btnELiminarMovimiento"
        Me.btnELiminarMovimiento.Size = New System.Drawing.Size(95, 22)
        Me.btnELiminarMovimiento.TabIndex = 5
        Me.btnELiminarMovimiento.Text = "Cerrar"
        Me.btnELiminarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'IUInformes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(Me.btnELiminarMovimiento)
        Me.Controls.Add(Me.CrystalReportViewer)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUInformes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IUInformes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnELiminarMovimiento As DevExpress.XtraEditors.SimpleButton
End Class
