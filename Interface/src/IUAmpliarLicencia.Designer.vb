<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUAmpliarLicencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUAmpliarLicencia))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rbPlan1 = New System.Windows.Forms.RadioButton()
        Me.Rb2 = New System.Windows.Forms.RadioButton()
        Me.Rb3 = New System.Windows.Forms.RadioButton()
        Me.txtCostoP1 = New System.Windows.Forms.Label()
        Me.txtCostoP2 = New System.Windows.Forms.Label()
        Me.txtCostoP3 = New System.Windows.Forms.Label()
        Me.txtCostoP3m = New System.Windows.Forms.Label()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 276)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'rbPlan1
        '
        Me.rbPlan1.AutoSize = True
        Me.rbPlan1.Checked = True
        Me.rbPlan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPlan1.Location = New System.Drawing.Point(114, 63)
        Me.rbPlan1.Name = "rbPlan1"
        Me.rbPlan1.Size = New System.Drawing.Size(14, 13)
        Me.rbPlan1.TabIndex = 6
        Me.rbPlan1.TabStop = True
        Me.rbPlan1.UseVisualStyleBackColor = True
        '
        'Rb2
        '
        Me.Rb2.AutoSize = True
        Me.Rb2.Location = New System.Drawing.Point(299, 65)
        Me.Rb2.Name = "Rb2"
        Me.Rb2.Size = New System.Drawing.Size(14, 13)
        Me.Rb2.TabIndex = 7
        Me.Rb2.UseVisualStyleBackColor = True
        '
        'Rb3
        '
        Me.Rb3.AutoSize = True
        Me.Rb3.Location = New System.Drawing.Point(475, 65)
        Me.Rb3.Name = "Rb3"
        Me.Rb3.Size = New System.Drawing.Size(14, 13)
        Me.Rb3.TabIndex = 8
        Me.Rb3.UseVisualStyleBackColor = True
        '
        'txtCostoP1
        '
        Me.txtCostoP1.AutoSize = True
        Me.txtCostoP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP1.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtCostoP1.Location = New System.Drawing.Point(25, 197)
        Me.txtCostoP1.Name = "txtCostoP1"
        Me.txtCostoP1.Size = New System.Drawing.Size(0, 29)
        Me.txtCostoP1.TabIndex = 9
        '
        'txtCostoP2
        '
        Me.txtCostoP2.AutoSize = True
        Me.txtCostoP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP2.ForeColor = System.Drawing.Color.SeaGreen
        Me.txtCostoP2.Location = New System.Drawing.Point(199, 197)
        Me.txtCostoP2.Name = "txtCostoP2"
        Me.txtCostoP2.Size = New System.Drawing.Size(0, 29)
        Me.txtCostoP2.TabIndex = 10
        '
        'txtCostoP3
        '
        Me.txtCostoP3.AutoSize = True
        Me.txtCostoP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP3.ForeColor = System.Drawing.Color.Brown
        Me.txtCostoP3.Location = New System.Drawing.Point(378, 197)
        Me.txtCostoP3.Name = "txtCostoP3"
        Me.txtCostoP3.Size = New System.Drawing.Size(0, 29)
        Me.txtCostoP3.TabIndex = 11
        '
        'txtCostoP3m
        '
        Me.txtCostoP3m.AutoSize = True
        Me.txtCostoP3m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP3m.Location = New System.Drawing.Point(385, 250)
        Me.txtCostoP3m.Name = "txtCostoP3m"
        Me.txtCostoP3m.Size = New System.Drawing.Size(0, 16)
        Me.txtCostoP3m.TabIndex = 12
        '
        'btnAceptar
        '
        Me.btnAceptar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnAceptar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnAceptar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnAceptar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnAceptar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAceptar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAceptar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAceptar.Location = New System.Drawing.Point(197, 18)
        Me.btnAceptar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAceptar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(130, 31)
        Me.btnAceptar.TabIndex = 5
        Me.btnAceptar.Text = "Contratar MyOdonto"
        Me.btnAceptar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAceptar)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, 273)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 67)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'IUAmpliarLicencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(531, 328)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtCostoP3m)
        Me.Controls.Add(Me.txtCostoP3)
        Me.Controls.Add(Me.txtCostoP2)
        Me.Controls.Add(Me.txtCostoP1)
        Me.Controls.Add(Me.Rb3)
        Me.Controls.Add(Me.Rb2)
        Me.Controls.Add(Me.rbPlan1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUAmpliarLicencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ampliar Licencia"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents rbPlan1 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtCostoP1 As System.Windows.Forms.Label
    Friend WithEvents txtCostoP2 As System.Windows.Forms.Label
    Friend WithEvents txtCostoP3 As System.Windows.Forms.Label
    Friend WithEvents txtCostoP3m As System.Windows.Forms.Label
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
