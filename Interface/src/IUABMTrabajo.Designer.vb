<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUABMTrabajo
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
        Me.grpDatos = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboLaboratorio = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboPaciente = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCosto = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpEntregaPrometida = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboEstado = New System.Windows.Forms.ComboBox()
        Me.chkPago = New System.Windows.Forms.CheckBox()
        Me.lblOdontologo = New System.Windows.Forms.Label()
        Me.cboOdontologo = New System.Windows.Forms.ComboBox()
        Me.optPesos = New System.Windows.Forms.RadioButton()
        Me.optDolar = New System.Windows.Forms.RadioButton()
        Me.BtnGuardar = New System.Windows.Forms.Button()
        Me.grpDatos.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtCosto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpDatos
        '
        Me.grpDatos.Controls.Add(Me.Label1)
        Me.grpDatos.Controls.Add(Me.cboLaboratorio)
        Me.grpDatos.Controls.Add(Me.Label2)
        Me.grpDatos.Controls.Add(Me.cboPaciente)
        Me.grpDatos.Controls.Add(Me.Label3)
        Me.grpDatos.Controls.Add(Me.txtDescripcion)
        Me.grpDatos.Controls.Add(Me.Label4)
        Me.grpDatos.Controls.Add(Me.txtCosto)
        Me.grpDatos.Controls.Add(Me.GroupBox1)
        Me.grpDatos.Controls.Add(Me.Label5)
        Me.grpDatos.Controls.Add(Me.dtpFecha)
        Me.grpDatos.Controls.Add(Me.Label6)
        Me.grpDatos.Controls.Add(Me.dtpEntregaPrometida)
        Me.grpDatos.Controls.Add(Me.Label7)
        Me.grpDatos.Controls.Add(Me.cboEstado)
        Me.grpDatos.Controls.Add(Me.chkPago)
        Me.grpDatos.Controls.Add(Me.lblOdontologo)
        Me.grpDatos.Controls.Add(Me.cboOdontologo)
        Me.grpDatos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDatos.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpDatos.Location = New System.Drawing.Point(12, 12)
        Me.grpDatos.Name = "grpDatos"
        Me.grpDatos.Size = New System.Drawing.Size(550, 284)
        Me.grpDatos.TabIndex = 0
        Me.grpDatos.TabStop = False
        Me.grpDatos.Text = "Datos del trabajo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Laboratorio"
        '
        'cboLaboratorio
        '
        Me.cboLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLaboratorio.Location = New System.Drawing.Point(16, 48)
        Me.cboLaboratorio.Name = "cboLaboratorio"
        Me.cboLaboratorio.Size = New System.Drawing.Size(250, 25)
        Me.cboLaboratorio.TabIndex = 1
        Me.cboLaboratorio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(282, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Paciente"
        '
        'cboPaciente
        '
        Me.cboPaciente.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaciente.Location = New System.Drawing.Point(282, 48)
        Me.cboPaciente.Name = "cboPaciente"
        Me.cboPaciente.Size = New System.Drawing.Size(250, 25)
        Me.cboPaciente.TabIndex = 3
        Me.cboPaciente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Descripción"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Location = New System.Drawing.Point(16, 104)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(516, 50)
        Me.txtDescripcion.TabIndex = 5
        Me.txtDescripcion.Multiline = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Costo"
        '
        'txtCosto
        '
        Me.txtCosto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCosto.Location = New System.Drawing.Point(16, 186)
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.Size = New System.Drawing.Size(143, 25)
        Me.txtCosto.TabIndex = 7
        Me.txtCosto.DecimalPlaces = 2
        Me.txtCosto.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optPesos)
        Me.GroupBox1.Controls.Add(Me.optDolar)
        Me.GroupBox1.Location = New System.Drawing.Point(170, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(113, 37)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(300, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fecha"
        '
        'dtpFecha
        '
        Me.dtpFecha.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFecha.Location = New System.Drawing.Point(300, 186)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(110, 25)
        Me.dtpFecha.TabIndex = 10
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(422, 166)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Entrega prometida"
        '
        'dtpEntregaPrometida
        '
        Me.dtpEntregaPrometida.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEntregaPrometida.Location = New System.Drawing.Point(422, 186)
        Me.dtpEntregaPrometida.Name = "dtpEntregaPrometida"
        Me.dtpEntregaPrometida.Size = New System.Drawing.Size(110, 25)
        Me.dtpEntregaPrometida.TabIndex = 12
        Me.dtpEntregaPrometida.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Estado"
        '
        'cboEstado
        '
        Me.cboEstado.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEstado.Location = New System.Drawing.Point(16, 242)
        Me.cboEstado.Name = "cboEstado"
        Me.cboEstado.Size = New System.Drawing.Size(143, 25)
        Me.cboEstado.TabIndex = 14
        Me.cboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'chkPago
        '
        Me.chkPago.ForeColor = System.Drawing.Color.Black
        Me.chkPago.Location = New System.Drawing.Point(170, 244)
        Me.chkPago.Name = "chkPago"
        Me.chkPago.Size = New System.Drawing.Size(80, 21)
        Me.chkPago.TabIndex = 15
        Me.chkPago.AutoSize = True
        Me.chkPago.Text = "Pago"
        Me.chkPago.UseVisualStyleBackColor = True
        '
        'lblOdontologo
        '
        Me.lblOdontologo.AutoSize = True
        Me.lblOdontologo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblOdontologo.ForeColor = System.Drawing.Color.Black
        Me.lblOdontologo.Location = New System.Drawing.Point(282, 222)
        Me.lblOdontologo.Name = "lblOdontologo"
        Me.lblOdontologo.TabIndex = 16
        Me.lblOdontologo.Text = "Odontólogo"
        Me.lblOdontologo.Visible = False
        '
        'cboOdontologo
        '
        Me.cboOdontologo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologo.Location = New System.Drawing.Point(282, 242)
        Me.cboOdontologo.Name = "cboOdontologo"
        Me.cboOdontologo.Size = New System.Drawing.Size(250, 25)
        Me.cboOdontologo.TabIndex = 17
        Me.cboOdontologo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOdontologo.Visible = False
        '
        'optPesos
        '
        Me.optPesos.AutoSize = True
        Me.optPesos.Checked = True
        Me.optPesos.TabStop = True
        Me.optPesos.ForeColor = System.Drawing.Color.Black
        Me.optPesos.Location = New System.Drawing.Point(12, 12)
        Me.optPesos.Name = "optPesos"
        Me.optPesos.Size = New System.Drawing.Size(40, 21)
        Me.optPesos.TabIndex = 0
        Me.optPesos.Text = "$"
        Me.optPesos.UseVisualStyleBackColor = True
        '
        'optDolar
        '
        Me.optDolar.AutoSize = True
        Me.optDolar.ForeColor = System.Drawing.Color.Black
        Me.optDolar.Location = New System.Drawing.Point(52, 12)
        Me.optDolar.Name = "optDolar"
        Me.optDolar.Size = New System.Drawing.Size(40, 21)
        Me.optDolar.TabIndex = 1
        Me.optDolar.Text = "U$S"
        Me.optDolar.UseVisualStyleBackColor = True
        '
        'BtnGuardar
        '
        Me.BtnGuardar.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuardar.Location = New System.Drawing.Point(467, 304)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(95, 31)
        Me.BtnGuardar.TabIndex = 1
        Me.BtnGuardar.Text = "Guardar"
        Me.BtnGuardar.UseVisualStyleBackColor = True
        '
        'IUABMTrabajo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(574, 345)
        Me.Controls.Add(Me.BtnGuardar)
        Me.Controls.Add(Me.grpDatos)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUABMTrabajo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trabajo"
        Me.grpDatos.ResumeLayout(False)
        Me.grpDatos.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtCosto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpDatos As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboLaboratorio As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboPaciente As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCosto As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpEntregaPrometida As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents chkPago As System.Windows.Forms.CheckBox
    Friend WithEvents lblOdontologo As System.Windows.Forms.Label
    Friend WithEvents cboOdontologo As System.Windows.Forms.ComboBox
    Friend WithEvents optPesos As System.Windows.Forms.RadioButton
    Friend WithEvents optDolar As System.Windows.Forms.RadioButton
    Friend WithEvents BtnGuardar As System.Windows.Forms.Button
End Class
