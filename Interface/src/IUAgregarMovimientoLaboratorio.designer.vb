<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUAgregarMovimientoLaboratorio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUAgregarMovimientoLaboratorio))
        Me.grpHorasSeleccionadas = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optDolar = New System.Windows.Forms.RadioButton()
        Me.optPesos = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.optHaber = New System.Windows.Forms.RadioButton()
        Me.optDebe = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtImporte = New System.Windows.Forms.NumericUpDown()
        Me.txtConcepto = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.BtnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.grpHorasSeleccionadas.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpHorasSeleccionadas
        '
        Me.grpHorasSeleccionadas.Controls.Add(Me.GroupBox1)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label1)
        Me.grpHorasSeleccionadas.Controls.Add(Me.GroupBox6)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label2)
        Me.grpHorasSeleccionadas.Controls.Add(Me.txtImporte)
        Me.grpHorasSeleccionadas.Controls.Add(Me.txtConcepto)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label12)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label6)
        Me.grpHorasSeleccionadas.Controls.Add(Me.dtpFecha)
        Me.grpHorasSeleccionadas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHorasSeleccionadas.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpHorasSeleccionadas.Location = New System.Drawing.Point(12, 12)
        Me.grpHorasSeleccionadas.Name = "grpHorasSeleccionadas"
        Me.grpHorasSeleccionadas.Size = New System.Drawing.Size(320, 220)
        Me.grpHorasSeleccionadas.TabIndex = 25
        Me.grpHorasSeleccionadas.TabStop = False
        Me.grpHorasSeleccionadas.Text = "Datos del movimiento"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optDolar)
        Me.GroupBox1.Controls.Add(Me.optPesos)
        Me.GroupBox1.Location = New System.Drawing.Point(181, 154)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(113, 37)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'optDolar
        '
        Me.optDolar.AutoSize = True
        Me.optDolar.Location = New System.Drawing.Point(52, 12)
        Me.optDolar.Name = "optDolar"
        Me.optDolar.Size = New System.Drawing.Size(53, 21)
        Me.optDolar.TabIndex = 1
        Me.optDolar.Text = "U$S"
        Me.optDolar.UseVisualStyleBackColor = True
        '
        'optPesos
        '
        Me.optPesos.AutoSize = True
        Me.optPesos.Checked = True
        Me.optPesos.Location = New System.Drawing.Point(12, 12)
        Me.optPesos.Name = "optPesos"
        Me.optPesos.Size = New System.Drawing.Size(34, 21)
        Me.optPesos.TabIndex = 0
        Me.optPesos.TabStop = True
        Me.optPesos.Text = "$"
        Me.optPesos.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(25, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Movimiento"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optHaber)
        Me.GroupBox6.Controls.Add(Me.optDebe)
        Me.GroupBox6.Location = New System.Drawing.Point(26, 154)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(149, 37)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        '
        'optHaber
        '
        Me.optHaber.AutoSize = True
        Me.optHaber.ForeColor = System.Drawing.Color.Black
        Me.optHaber.Location = New System.Drawing.Point(74, 12)
        Me.optHaber.Name = "optHaber"
        Me.optHaber.Size = New System.Drawing.Size(67, 21)
        Me.optHaber.TabIndex = 1
        Me.optHaber.Text = "Haber"
        Me.optHaber.UseVisualStyleBackColor = True
        '
        'optDebe
        '
        Me.optDebe.AutoSize = True
        Me.optDebe.Checked = True
        Me.optDebe.ForeColor = System.Drawing.Color.Black
        Me.optDebe.Location = New System.Drawing.Point(7, 12)
        Me.optDebe.Name = "optDebe"
        Me.optDebe.Size = New System.Drawing.Size(61, 21)
        Me.optDebe.TabIndex = 0
        Me.optDebe.TabStop = True
        Me.optDebe.Text = "Debe"
        Me.optDebe.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(165, 27)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Importe"
        '
        'txtImporte
        '
        Me.txtImporte.DecimalPlaces = 2
        Me.txtImporte.Location = New System.Drawing.Point(165, 47)
        Me.txtImporte.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(143, 25)
        Me.txtImporte.TabIndex = 1
        '
        'txtConcepto
        '
        Me.txtConcepto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConcepto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtConcepto.Location = New System.Drawing.Point(26, 105)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(281, 25)
        Me.txtConcepto.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(23, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 17)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Concepto"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(23, 25)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Fecha"
        '
        'dtpFecha
        '
        Me.dtpFecha.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(26, 47)
        Me.dtpFecha.Margin = New System.Windows.Forms.Padding(2)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(118, 24)
        Me.dtpFecha.TabIndex = 0
        '
        'BtnGuardar
        '
        Me.BtnGuardar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnGuardar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuardar.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnGuardar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnGuardar.Appearance.Options.UseFont = True
        Me.BtnGuardar.Appearance.Options.UseForeColor = True
        Me.BtnGuardar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnGuardar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnGuardar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnGuardar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnGuardar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.BtnGuardar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnGuardar.Image = CType(resources.GetObject("BtnGuardar.Image"), System.Drawing.Image)
        Me.BtnGuardar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnGuardar.Location = New System.Drawing.Point(237, 237)
        Me.BtnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnGuardar.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(95, 31)
        Me.BtnGuardar.TabIndex = 26
        Me.BtnGuardar.Text = "Guardar"
        Me.BtnGuardar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindowsLogo
        '
        'IUAgregarMovimientoLaboratorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(347, 277)
        Me.Controls.Add(Me.BtnGuardar)
        Me.Controls.Add(Me.grpHorasSeleccionadas)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUAgregarMovimientoLaboratorio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Agregar movimiento"
        Me.grpHorasSeleccionadas.ResumeLayout(False)
        Me.grpHorasSeleccionadas.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHorasSeleccionadas As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optHaber As System.Windows.Forms.RadioButton
    Friend WithEvents optDebe As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtImporte As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtConcepto As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optDolar As System.Windows.Forms.RadioButton
    Friend WithEvents optPesos As System.Windows.Forms.RadioButton
    Friend WithEvents BtnGuardar As DevExpress.XtraEditors.SimpleButton
End Class
