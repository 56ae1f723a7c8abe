<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUControles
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
        Me.GrpFiltro = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DtpFechaDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DtpFechaHasta = New System.Windows.Forms.DateTimePicker()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.GrpOdontologos = New System.Windows.Forms.GroupBox()
        Me.cboOdontologos = New System.Windows.Forms.ComboBox()
        Me.DGVControles = New System.Windows.Forms.DataGridView()
        Me.grpDatosPaciente = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTelefono = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCelular = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMail = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDireccion = New System.Windows.Forms.TextBox()
        Me.btnDarCita = New System.Windows.Forms.Button()
        Me.IdControl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColPaciente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTelefono = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColCelular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColCada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFechaProximo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrpFiltro.SuspendLayout()
        Me.GrpOdontologos.SuspendLayout()
        Me.grpDatosPaciente.SuspendLayout()
        CType(Me.DGVControles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrpFiltro
        '
        Me.GrpFiltro.Controls.Add(Me.Label1)
        Me.GrpFiltro.Controls.Add(Me.DtpFechaDesde)
        Me.GrpFiltro.Controls.Add(Me.Label2)
        Me.GrpFiltro.Controls.Add(Me.DtpFechaHasta)
        Me.GrpFiltro.Controls.Add(Me.btnBuscar)
        Me.GrpFiltro.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpFiltro.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpFiltro.Location = New System.Drawing.Point(2, 1)
        Me.GrpFiltro.Name = "GrpFiltro"
        Me.GrpFiltro.Size = New System.Drawing.Size(560, 75)
        Me.GrpFiltro.TabIndex = 0
        Me.GrpFiltro.TabStop = False
        Me.GrpFiltro.Text = "Próximos controles"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Desde"
        '
        'DtpFechaDesde
        '
        Me.DtpFechaDesde.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaDesde.Location = New System.Drawing.Point(70, 30)
        Me.DtpFechaDesde.Name = "DtpFechaDesde"
        Me.DtpFechaDesde.Size = New System.Drawing.Size(130, 25)
        Me.DtpFechaDesde.TabIndex = 1
        Me.DtpFechaDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(216, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Hasta"
        '
        'DtpFechaHasta
        '
        Me.DtpFechaHasta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaHasta.Location = New System.Drawing.Point(266, 30)
        Me.DtpFechaHasta.Name = "DtpFechaHasta"
        Me.DtpFechaHasta.Size = New System.Drawing.Size(130, 25)
        Me.DtpFechaHasta.TabIndex = 3
        Me.DtpFechaHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'btnBuscar
        '
        Me.btnBuscar.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscar.ForeColor = System.Drawing.Color.Black
        Me.btnBuscar.Location = New System.Drawing.Point(420, 27)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(95, 31)
        Me.btnBuscar.TabIndex = 4
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'GrpOdontologos
        '
        Me.GrpOdontologos.Controls.Add(Me.cboOdontologos)
        Me.GrpOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpOdontologos.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpOdontologos.Location = New System.Drawing.Point(568, 1)
        Me.GrpOdontologos.Name = "GrpOdontologos"
        Me.GrpOdontologos.Size = New System.Drawing.Size(384, 75)
        Me.GrpOdontologos.TabIndex = 1
        Me.GrpOdontologos.TabStop = False
        Me.GrpOdontologos.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologos.Location = New System.Drawing.Point(16, 30)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(350, 25)
        Me.cboOdontologos.TabIndex = 0
        Me.cboOdontologos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'DGVControles
        '
        Me.DGVControles.Location = New System.Drawing.Point(2, 82)
        Me.DGVControles.Name = "DGVControles"
        Me.DGVControles.Size = New System.Drawing.Size(640, 555)
        Me.DGVControles.TabIndex = 2
        Me.DGVControles.AllowUserToAddRows = False
        Me.DGVControles.AllowUserToDeleteRows = False
        Me.DGVControles.BackgroundColor = System.Drawing.Color.White
        Me.DGVControles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVControles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdControl, Me.ColPaciente, Me.ColTelefono, Me.ColCelular, Me.ColCada, Me.ColFechaProximo})
        Me.DGVControles.MultiSelect = False
        Me.DGVControles.ReadOnly = True
        Me.DGVControles.RowHeadersVisible = False
        Me.DGVControles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'grpDatosPaciente
        '
        Me.grpDatosPaciente.Controls.Add(Me.Label3)
        Me.grpDatosPaciente.Controls.Add(Me.txtNombre)
        Me.grpDatosPaciente.Controls.Add(Me.Label4)
        Me.grpDatosPaciente.Controls.Add(Me.txtTelefono)
        Me.grpDatosPaciente.Controls.Add(Me.Label5)
        Me.grpDatosPaciente.Controls.Add(Me.txtCelular)
        Me.grpDatosPaciente.Controls.Add(Me.Label6)
        Me.grpDatosPaciente.Controls.Add(Me.txtMail)
        Me.grpDatosPaciente.Controls.Add(Me.Label7)
        Me.grpDatosPaciente.Controls.Add(Me.txtDireccion)
        Me.grpDatosPaciente.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDatosPaciente.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpDatosPaciente.Location = New System.Drawing.Point(648, 82)
        Me.grpDatosPaciente.Name = "grpDatosPaciente"
        Me.grpDatosPaciente.Size = New System.Drawing.Size(304, 300)
        Me.grpDatosPaciente.TabIndex = 3
        Me.grpDatosPaciente.TabStop = False
        Me.grpDatosPaciente.Text = "Datos del paciente"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(12, 50)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(280, 25)
        Me.txtNombre.TabIndex = 1
        Me.txtNombre.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Teléfono"
        '
        'txtTelefono
        '
        Me.txtTelefono.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.Location = New System.Drawing.Point(12, 102)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(280, 25)
        Me.txtTelefono.TabIndex = 3
        Me.txtTelefono.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Celular"
        '
        'txtCelular
        '
        Me.txtCelular.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCelular.Location = New System.Drawing.Point(12, 154)
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Size = New System.Drawing.Size(280, 25)
        Me.txtCelular.TabIndex = 5
        Me.txtCelular.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Mail"
        '
        'txtMail
        '
        Me.txtMail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMail.Location = New System.Drawing.Point(12, 206)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(280, 25)
        Me.txtMail.TabIndex = 7
        Me.txtMail.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Dirección"
        '
        'txtDireccion
        '
        Me.txtDireccion.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccion.Location = New System.Drawing.Point(12, 258)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(280, 25)
        Me.txtDireccion.TabIndex = 9
        Me.txtDireccion.ReadOnly = True
        '
        'btnDarCita
        '
        Me.btnDarCita.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDarCita.ForeColor = System.Drawing.Color.Black
        Me.btnDarCita.Location = New System.Drawing.Point(857, 390)
        Me.btnDarCita.Name = "btnDarCita"
        Me.btnDarCita.Size = New System.Drawing.Size(95, 31)
        Me.btnDarCita.TabIndex = 4
        Me.btnDarCita.Text = "Dar cita"
        Me.btnDarCita.UseVisualStyleBackColor = True
        '
        'IdControl
        '
        Me.IdControl.HeaderText = "IdControl"
        Me.IdControl.Name = "IdControl"
        Me.IdControl.ReadOnly = True
        Me.IdControl.Visible = False
        '
        'ColPaciente
        '
        Me.ColPaciente.HeaderText = "Paciente"
        Me.ColPaciente.Name = "ColPaciente"
        Me.ColPaciente.ReadOnly = True
        Me.ColPaciente.Width = 200
        '
        'ColTelefono
        '
        Me.ColTelefono.HeaderText = "Teléfono"
        Me.ColTelefono.Name = "ColTelefono"
        Me.ColTelefono.ReadOnly = True
        Me.ColTelefono.Width = 110
        '
        'ColCelular
        '
        Me.ColCelular.HeaderText = "Celular"
        Me.ColCelular.Name = "ColCelular"
        Me.ColCelular.ReadOnly = True
        Me.ColCelular.Width = 110
        '
        'ColCada
        '
        Me.ColCada.HeaderText = "Cada (meses)"
        Me.ColCada.Name = "ColCada"
        Me.ColCada.ReadOnly = True
        Me.ColCada.Width = 90
        '
        'ColFechaProximo
        '
        Me.ColFechaProximo.HeaderText = "Próximo control"
        Me.ColFechaProximo.Name = "ColFechaProximo"
        Me.ColFechaProximo.ReadOnly = True
        Me.ColFechaProximo.Width = 120
        '
        'IUControles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(Me.btnDarCita)
        Me.Controls.Add(Me.grpDatosPaciente)
        Me.Controls.Add(Me.DGVControles)
        Me.Controls.Add(Me.GrpOdontologos)
        Me.Controls.Add(Me.GrpFiltro)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUControles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Controles"
        Me.GrpFiltro.ResumeLayout(False)
        Me.GrpFiltro.PerformLayout()
        Me.GrpOdontologos.ResumeLayout(False)
        Me.GrpOdontologos.PerformLayout()
        Me.grpDatosPaciente.ResumeLayout(False)
        Me.grpDatosPaciente.PerformLayout()
        CType(Me.DGVControles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrpFiltro As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents GrpOdontologos As System.Windows.Forms.GroupBox
    Friend WithEvents cboOdontologos As System.Windows.Forms.ComboBox
    Friend WithEvents DGVControles As System.Windows.Forms.DataGridView
    Friend WithEvents grpDatosPaciente As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCelular As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents btnDarCita As System.Windows.Forms.Button
    Friend WithEvents IdControl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPaciente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTelefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCelular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFechaProximo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
