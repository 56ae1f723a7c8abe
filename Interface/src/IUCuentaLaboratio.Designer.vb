<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUCuentaLaboratio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUCuentaLaboratio))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim GrpFiltro As System.Windows.Forms.GroupBox
        Me.ChkFiltro = New System.Windows.Forms.CheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.DtpFechaHasta = New System.Windows.Forms.DateTimePicker
        Me.Label32 = New System.Windows.Forms.Label
        Me.DtpFechaDesde = New System.Windows.Forms.DateTimePicker
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Me.lblSaldoPesos = New System.Windows.Forms.Label
        Me.lblSaldoDolares = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Dim GroupBox2 As System.Windows.Forms.GroupBox
        Me.cboLaboratorio = New System.Windows.Forms.ComboBox
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.btnAgregarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.dgvCuentasCorrientes = New System.Windows.Forms.DataGridView
        Me.Id_Movimiento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Desc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DebeL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HaberL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaldoL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DebeS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HaberS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaldoS = New System.Windows.Forms.DataGridViewTextBoxColumn
        GrpFiltro = New System.Windows.Forms.GroupBox
        GroupBox1 = New System.Windows.Forms.GroupBox
        GroupBox2 = New System.Windows.Forms.GroupBox
        GrpFiltro.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        CType(Me.dgvCuentasCorrientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrpFiltro
        '
        GrpFiltro.Controls.Add(Me.ChkFiltro)
        GrpFiltro.Controls.Add(Me.Label33)
        GrpFiltro.Controls.Add(Me.DtpFechaHasta)
        GrpFiltro.Controls.Add(Me.Label32)
        GrpFiltro.Controls.Add(Me.DtpFechaDesde)
        GrpFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GrpFiltro.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrpFiltro.ForeColor = System.Drawing.Color.SteelBlue
        GrpFiltro.Location = New System.Drawing.Point(577, 7)
        GrpFiltro.Name = "GrpFiltro"
        GrpFiltro.Size = New System.Drawing.Size(344, 71)
        GrpFiltro.TabIndex = 140
        GrpFiltro.TabStop = False
        AddHandler GrpFiltro.Enter, AddressOf Me.GrpFiltro_Enter
        '
        'ChkFiltro
        '
        Me.ChkFiltro.AutoSize = True
        Me.ChkFiltro.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFiltro.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChkFiltro.Location = New System.Drawing.Point(11, 0)
        Me.ChkFiltro.Name = "ChkFiltro"
        Me.ChkFiltro.Size = New System.Drawing.Size(182, 19)
        Me.ChkFiltro.TabIndex = 43
        Me.ChkFiltro.Text = "Habilitar filtrar entre fechas"
        Me.ChkFiltro.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(180, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 15)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "Hasta"
        '
        'DtpFechaHasta
        '
        Me.DtpFechaHasta.Enabled = False
        Me.DtpFechaHasta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFechaHasta.Location = New System.Drawing.Point(223, 30)
        Me.DtpFechaHasta.Name = "DtpFechaHasta"
        Me.DtpFechaHasta.Size = New System.Drawing.Size(101, 25)
        Me.DtpFechaHasta.TabIndex = 42
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(16, 35)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 15)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Desde"
        '
        'DtpFechaDesde
        '
        Me.DtpFechaDesde.Enabled = False
        Me.DtpFechaDesde.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFechaDesde.Location = New System.Drawing.Point(61, 30)
        Me.DtpFechaDesde.Name = "DtpFechaDesde"
        Me.DtpFechaDesde.Size = New System.Drawing.Size(101, 25)
        Me.DtpFechaDesde.TabIndex = 41
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.lblSaldoPesos)
        GroupBox1.Controls.Add(Me.lblSaldoDolares)
        GroupBox1.Controls.Add(Me.Label31)
        GroupBox1.Controls.Add(Me.Label37)
        GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox1.Location = New System.Drawing.Point(356, 7)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(226, 71)
        GroupBox1.TabIndex = 105
        GroupBox1.TabStop = False
        GroupBox1.Text = "Detalles de la cuenta corriente"
        '
        'lblSaldoPesos
        '
        Me.lblSaldoPesos.AutoSize = True
        Me.lblSaldoPesos.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoPesos.ForeColor = System.Drawing.Color.Black
        Me.lblSaldoPesos.Location = New System.Drawing.Point(85, 22)
        Me.lblSaldoPesos.Name = "lblSaldoPesos"
        Me.lblSaldoPesos.Size = New System.Drawing.Size(0, 15)
        Me.lblSaldoPesos.TabIndex = 13
        '
        'lblSaldoDolares
        '
        Me.lblSaldoDolares.AutoSize = True
        Me.lblSaldoDolares.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoDolares.ForeColor = System.Drawing.Color.Black
        Me.lblSaldoDolares.Location = New System.Drawing.Point(85, 43)
        Me.lblSaldoDolares.Name = "lblSaldoDolares"
        Me.lblSaldoDolares.Size = New System.Drawing.Size(0, 15)
        Me.lblSaldoDolares.TabIndex = 14
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(17, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Saldo $"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(17, 43)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(62, 15)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "Saldo U$S"
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.cboLaboratorio)
        GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox2.Location = New System.Drawing.Point(34, 7)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(325, 71)
        GroupBox2.TabIndex = 141
        GroupBox2.TabStop = False
        GroupBox2.Text = "Laboratorio"
        '
        'cboLaboratorio
        '
        Me.cboLaboratorio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLaboratorio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLaboratorio.BackColor = System.Drawing.Color.White
        Me.cboLaboratorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLaboratorio.ForeColor = System.Drawing.Color.Black
        Me.cboLaboratorio.FormattingEnabled = True
        Me.cboLaboratorio.Location = New System.Drawing.Point(15, 29)
        Me.cboLaboratorio.Margin = New System.Windows.Forms.Padding(2)
        Me.cboLaboratorio.Name = "cboLaboratorio"
        Me.cboLaboratorio.Size = New System.Drawing.Size(302, 26)
        Me.cboLaboratorio.TabIndex = 103
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnImprimir.BackColor = System.Drawing.Color.White
        Me.btnImprimir.BackgroundImage = CType(resources.GetObject("btnImprimir.BackgroundImage"), System.Drawing.Image)
        Me.btnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnImprimir.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImprimir.Location = New System.Drawing.Point(863, 546)
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(4)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(58, 46)
        Me.btnImprimir.TabIndex = 137
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'btnAgregarMovimiento
        '
        Me.btnAgregarMovimiento.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnAgregarMovimiento.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarMovimiento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAgregarMovimiento.Appearance.Options.UseFont = True
        Me.btnAgregarMovimiento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnAgregarMovimiento.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnAgregarMovimiento.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnAgregarMovimiento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnAgregarMovimiento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAgregarMovimiento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnAgregarMovimiento.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAgregarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAgregarMovimiento.Location = New System.Drawing.Point(705, 555)
        Me.btnAgregarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAgregarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAgregarMovimiento.Name = "btnAgregarMovimiento"
        Me.btnAgregarMovimiento.Size = New System.Drawing.Size(130, 31)
        Me.btnAgregarMovimiento.TabIndex = 138
        Me.btnAgregarMovimiento.Text = "Agregar movimiento"
        Me.btnAgregarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'dgvCuentasCorrientes
        '
        Me.dgvCuentasCorrientes.AllowUserToAddRows = False
        Me.dgvCuentasCorrientes.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvCuentasCorrientes.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCuentasCorrientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvCuentasCorrientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCuentasCorrientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Movimiento, Me.Desc, Me.Column2, Me.DebeL, Me.HaberL, Me.SaldoL, Me.DebeS, Me.HaberS, Me.SaldoS})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCuentasCorrientes.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgvCuentasCorrientes.Location = New System.Drawing.Point(34, 88)
        Me.dgvCuentasCorrientes.MultiSelect = False
        Me.dgvCuentasCorrientes.Name = "dgvCuentasCorrientes"
        Me.dgvCuentasCorrientes.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCuentasCorrientes.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvCuentasCorrientes.RowHeadersVisible = False
        Me.dgvCuentasCorrientes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvCuentasCorrientes.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCuentasCorrientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCuentasCorrientes.Size = New System.Drawing.Size(887, 451)
        Me.dgvCuentasCorrientes.TabIndex = 139
        '
        'Id_Movimiento
        '
        Me.Id_Movimiento.HeaderText = "IdMovimiento"
        Me.Id_Movimiento.Name = "Id_Movimiento"
        Me.Id_Movimiento.ReadOnly = True
        Me.Id_Movimiento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Id_Movimiento.Visible = False
        '
        'Desc
        '
        Me.Desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Desc.FillWeight = 64.77988!
        Me.Desc.HeaderText = "Descripción"
        Me.Desc.Name = "Desc"
        Me.Desc.ReadOnly = True
        Me.Desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.FillWeight = 67.89472!
        Me.Column2.HeaderText = "Fecha"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 70
        '
        'DebeL
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DebeL.DefaultCellStyle = DataGridViewCellStyle2
        Me.DebeL.FillWeight = 90.32359!
        Me.DebeL.HeaderText = "Debe $"
        Me.DebeL.Name = "DebeL"
        Me.DebeL.ReadOnly = True
        Me.DebeL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DebeL.Width = 60
        '
        'HaberL
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HaberL.DefaultCellStyle = DataGridViewCellStyle3
        Me.HaberL.FillWeight = 137.401!
        Me.HaberL.HeaderText = "Haber $"
        Me.HaberL.Name = "HaberL"
        Me.HaberL.ReadOnly = True
        Me.HaberL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HaberL.Width = 60
        '
        'SaldoL
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SaldoL.DefaultCellStyle = DataGridViewCellStyle4
        Me.SaldoL.FillWeight = 139.6008!
        Me.SaldoL.HeaderText = "Saldo $"
        Me.SaldoL.Name = "SaldoL"
        Me.SaldoL.ReadOnly = True
        Me.SaldoL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SaldoL.Width = 60
        '
        'DebeS
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DebeS.DefaultCellStyle = DataGridViewCellStyle5
        Me.DebeS.HeaderText = "DebeU$S"
        Me.DebeS.Name = "DebeS"
        Me.DebeS.ReadOnly = True
        Me.DebeS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DebeS.Width = 60
        '
        'HaberS
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HaberS.DefaultCellStyle = DataGridViewCellStyle6
        Me.HaberS.HeaderText = "HaberU$S"
        Me.HaberS.Name = "HaberS"
        Me.HaberS.ReadOnly = True
        Me.HaberS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HaberS.Width = 60
        '
        'SaldoS
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SaldoS.DefaultCellStyle = DataGridViewCellStyle7
        Me.SaldoS.HeaderText = "SaldoU$S"
        Me.SaldoS.Name = "SaldoS"
        Me.SaldoS.ReadOnly = True
        Me.SaldoS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SaldoS.Width = 60
        '
        'IUCuentaLaboratio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(GrpFiltro)
        Me.Controls.Add(Me.dgvCuentasCorrientes)
        Me.Controls.Add(Me.btnAgregarMovimiento)
        Me.Controls.Add(Me.btnImprimir)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUCuentaLaboratio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        GrpFiltro.ResumeLayout(False)
        GrpFiltro.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        CType(Me.dgvCuentasCorrientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnAgregarMovimiento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgvCuentasCorrientes As System.Windows.Forms.DataGridView
    Friend WithEvents ChkFiltro As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboLaboratorio As System.Windows.Forms.ComboBox
    Friend WithEvents lblSaldoPesos As System.Windows.Forms.Label
    Friend WithEvents lblSaldoDolares As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Id_Movimiento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebeL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HaberL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebeS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HaberS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoS As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
