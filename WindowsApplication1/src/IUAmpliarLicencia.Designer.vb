<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUAmpliarLicencia
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUAmpliarLicencia))
        Me.txtCostoP1 = New System.Windows.Forms.Label()
        Me.txtCostoP2 = New System.Windows.Forms.Label()
        Me.txtCostoP3 = New System.Windows.Forms.Label()
        Me.txtCostoP3m = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnSiguiente = New System.Windows.Forms.Button()
        Me.Rb3 = New System.Windows.Forms.RadioButton()
        Me.Rb2 = New System.Windows.Forms.RadioButton()
        Me.rbPlan1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCostoP1
        '
        Me.txtCostoP1.AutoSize = True
        Me.txtCostoP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP1.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtCostoP1.Location = New System.Drawing.Point(14, 197)
        Me.txtCostoP1.Name = "txtCostoP1"
        Me.txtCostoP1.Size = New System.Drawing.Size(0, 29)
        Me.txtCostoP1.TabIndex = 9
        '
        'txtCostoP2
        '
        Me.txtCostoP2.AutoSize = True
        Me.txtCostoP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP2.ForeColor = System.Drawing.Color.SeaGreen
        Me.txtCostoP2.Location = New System.Drawing.Point(191, 197)
        Me.txtCostoP2.Name = "txtCostoP2"
        Me.txtCostoP2.Size = New System.Drawing.Size(0, 29)
        Me.txtCostoP2.TabIndex = 10
        '
        'txtCostoP3
        '
        Me.txtCostoP3.AutoSize = True
        Me.txtCostoP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP3.ForeColor = System.Drawing.Color.Brown
        Me.txtCostoP3.Location = New System.Drawing.Point(373, 197)
        Me.txtCostoP3.Name = "txtCostoP3"
        Me.txtCostoP3.Size = New System.Drawing.Size(0, 29)
        Me.txtCostoP3.TabIndex = 11
        '
        'txtCostoP3m
        '
        Me.txtCostoP3m.AutoSize = True
        Me.txtCostoP3m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoP3m.Location = New System.Drawing.Point(375, 250)
        Me.txtCostoP3m.Name = "txtCostoP3m"
        Me.txtCostoP3m.Size = New System.Drawing.Size(0, 16)
        Me.txtCostoP3m.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnSiguiente)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, 273)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 67)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'BtnSiguiente
        '
        Me.BtnSiguiente.Location = New System.Drawing.Point(197, 19)
        Me.BtnSiguiente.Name = "BtnSiguiente"
        Me.BtnSiguiente.Size = New System.Drawing.Size(135, 28)
        Me.BtnSiguiente.TabIndex = 9
        Me.BtnSiguiente.Text = "Contratar MyOdonto"
        Me.BtnSiguiente.UseVisualStyleBackColor = True
        '
        'Rb3
        '
        Me.Rb3.AutoSize = True
        Me.Rb3.Location = New System.Drawing.Point(473, 64)
        Me.Rb3.Name = "Rb3"
        Me.Rb3.Size = New System.Drawing.Size(14, 13)
        Me.Rb3.TabIndex = 17
        Me.Rb3.UseVisualStyleBackColor = True
        '
        'Rb2
        '
        Me.Rb2.AutoSize = True
        Me.Rb2.Location = New System.Drawing.Point(297, 64)
        Me.Rb2.Name = "Rb2"
        Me.Rb2.Size = New System.Drawing.Size(14, 13)
        Me.Rb2.TabIndex = 16
        Me.Rb2.UseVisualStyleBackColor = True
        '
        'rbPlan1
        '
        Me.rbPlan1.AutoSize = True
        Me.rbPlan1.Checked = True
        Me.rbPlan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPlan1.Location = New System.Drawing.Point(112, 62)
        Me.rbPlan1.Name = "rbPlan1"
        Me.rbPlan1.Size = New System.Drawing.Size(14, 13)
        Me.rbPlan1.TabIndex = 15
        Me.rbPlan1.TabStop = True
        Me.rbPlan1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 276)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'IUAmpliarLicencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(531, 328)
        Me.Controls.Add(Me.Rb3)
        Me.Controls.Add(Me.Rb2)
        Me.Controls.Add(Me.rbPlan1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtCostoP3m)
        Me.Controls.Add(Me.txtCostoP3)
        Me.Controls.Add(Me.txtCostoP2)
        Me.Controls.Add(Me.txtCostoP1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUAmpliarLicencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ampliar Licencia"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCostoP1 As System.Windows.Forms.Label
    Friend WithEvents txtCostoP2 As System.Windows.Forms.Label
    Friend WithEvents txtCostoP3 As System.Windows.Forms.Label
    Friend WithEvents txtCostoP3m As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnSiguiente As System.Windows.Forms.Button
    Friend WithEvents Rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbPlan1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
