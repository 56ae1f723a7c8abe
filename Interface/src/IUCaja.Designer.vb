<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUCaja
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUCaja))
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim GroupBox4 As System.Windows.Forms.GroupBox
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim GroupBox3 As System.Windows.Forms.GroupBox
        Me.Btnimprimir = New DevExpress.XtraEditors.SimpleButton
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboEspecialidades = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtConcepto = New System.Windows.Forms.RichTextBox
        Me.btnModificarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.optDolar = New System.Windows.Forms.RadioButton
        Me.optPesos = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.optEgreso = New System.Windows.Forms.RadioButton
        Me.optIngreso = New System.Windows.Forms.RadioButton
        Me.btnELiminarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtMonto = New System.Windows.Forms.NumericUpDown
        Me.btnAgregarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.chkVerTodos = New System.Windows.Forms.CheckBox
        Me.GrpOdontologos = New System.Windows.Forms.GroupBox
        Me.cboOdontologos = New System.Windows.Forms.ComboBox
        Me.lblEstado = New System.Windows.Forms.Label
        Me.chkHabilitarDias = New System.Windows.Forms.CheckBox
        Me.GrpOdontologos1 = New System.Windows.Forms.GroupBox
        Me.btnCerrarCaja = New DevExpress.XtraEditors.SimpleButton
        Me.btnAbrirCaja = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboDia = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboAño = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboMes = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListViewEspecialidades = New System.Windows.Forms.ListView
        Me.Especialidad = New System.Windows.Forms.ColumnHeader
        Me.TotalPesos = New System.Windows.Forms.ColumnHeader
        Me.TotalDolares = New System.Windows.Forms.ColumnHeader
        Me.lblCajaPesos = New System.Windows.Forms.Label
        Me.lblCajaDolares = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.dgvCajaMovimientos = New System.Windows.Forms.DataGridView
        Me.Id_Movimiento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ingresosL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.salidasL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.saldoL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ingresosS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.salidasS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.saldoS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOdontologo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        GroupBox4 = New System.Windows.Forms.GroupBox
        GroupBox1 = New System.Windows.Forms.GroupBox
        GroupBox3 = New System.Windows.Forms.GroupBox
        GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        Me.GrpOdontologos.SuspendLayout()
        Me.GrpOdontologos1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        GroupBox3.SuspendLayout()
        CType(Me.dgvCajaMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Me.Btnimprimir)
        GroupBox4.Controls.Add(Me.dtpFecha)
        GroupBox4.Controls.Add(Me.Label5)
        GroupBox4.Controls.Add(Me.cboEspecialidades)
        GroupBox4.Controls.Add(Me.Label2)
        GroupBox4.Controls.Add(Me.txtConcepto)
        GroupBox4.Controls.Add(Me.btnModificarMovimiento)
        GroupBox4.Controls.Add(Me.GroupBox6)
        GroupBox4.Controls.Add(Me.GroupBox5)
        GroupBox4.Controls.Add(Me.btnELiminarMovimiento)
        GroupBox4.Controls.Add(Me.Label27)
        GroupBox4.Controls.Add(Me.txtMonto)
        GroupBox4.Controls.Add(Me.btnAgregarMovimiento)
        GroupBox4.Controls.Add(Me.Label28)
        GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox4.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox4.Location = New System.Drawing.Point(2, 521)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(949, 106)
        GroupBox4.TabIndex = 41
        GroupBox4.TabStop = False
        GroupBox4.Text = "Operaciones"
        '
        'Btnimprimir
        '
        Me.Btnimprimir.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.Btnimprimir.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btnimprimir.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Btnimprimir.Appearance.Options.UseFont = True
        Me.Btnimprimir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Btnimprimir.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Btnimprimir.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Btnimprimir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Btnimprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.Btnimprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.Btnimprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Btnimprimir.Image = CType(resources.GetObject("Btnimprimir.Image"), System.Drawing.Image)
        Me.Btnimprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.Btnimprimir.Location = New System.Drawing.Point(816, 67)
        Me.Btnimprimir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Btnimprimir.Margin = New System.Windows.Forms.Padding(2)
        Me.Btnimprimir.Name = "Btnimprimir"
        Me.Btnimprimir.Size = New System.Drawing.Size(95, 31)
        Me.Btnimprimir.TabIndex = 44
        Me.Btnimprimir.Text = "Imprimir"
        Me.Btnimprimir.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'dtpFecha
        '
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(428, 34)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(95, 25)
        Me.dtpFecha.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(426, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 15)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Fecha"
        '
        'cboEspecialidades
        '
        Me.cboEspecialidades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEspecialidades.FormattingEnabled = True
        Me.cboEspecialidades.Location = New System.Drawing.Point(319, 73)
        Me.cboEspecialidades.Name = "cboEspecialidades"
        Me.cboEspecialidades.Size = New System.Drawing.Size(204, 25)
        Me.cboEspecialidades.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(319, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 15)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Especialidad"
        '
        'txtConcepto
        '
        Me.txtConcepto.Location = New System.Drawing.Point(6, 34)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(307, 63)
        Me.txtConcepto.TabIndex = 0
        Me.txtConcepto.Text = ""
        '
        'btnModificarMovimiento
        '
        Me.btnModificarMovimiento.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnModificarMovimiento.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModificarMovimiento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnModificarMovimiento.Appearance.Options.UseFont = True
        Me.btnModificarMovimiento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnModificarMovimiento.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnModificarMovimiento.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnModificarMovimiento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnModificarMovimiento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnModificarMovimiento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnModificarMovimiento.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnModificarMovimiento.Image = CType(resources.GetObject("btnModificarMovimiento.Image"), System.Drawing.Image)
        Me.btnModificarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnModificarMovimiento.Location = New System.Drawing.Point(712, 66)
        Me.btnModificarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnModificarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnModificarMovimiento.Name = "btnModificarMovimiento"
        Me.btnModificarMovimiento.Size = New System.Drawing.Size(95, 31)
        Me.btnModificarMovimiento.TabIndex = 3
        Me.btnModificarMovimiento.Text = "Modificar"
        Me.btnModificarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optDolar)
        Me.GroupBox6.Controls.Add(Me.optPesos)
        Me.GroupBox6.Location = New System.Drawing.Point(529, 63)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(158, 37)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        '
        'optDolar
        '
        Me.optDolar.AutoSize = True
        Me.optDolar.Location = New System.Drawing.Point(48, 12)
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
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.optEgreso)
        Me.GroupBox5.Controls.Add(Me.optIngreso)
        Me.GroupBox5.Location = New System.Drawing.Point(529, 22)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(158, 37)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'optEgreso
        '
        Me.optEgreso.AutoSize = True
        Me.optEgreso.Location = New System.Drawing.Point(82, 11)
        Me.optEgreso.Name = "optEgreso"
        Me.optEgreso.Size = New System.Drawing.Size(73, 21)
        Me.optEgreso.TabIndex = 1
        Me.optEgreso.Text = "Egreso"
        Me.optEgreso.UseVisualStyleBackColor = True
        '
        'optIngreso
        '
        Me.optIngreso.AutoSize = True
        Me.optIngreso.Checked = True
        Me.optIngreso.Location = New System.Drawing.Point(8, 11)
        Me.optIngreso.Name = "optIngreso"
        Me.optIngreso.Size = New System.Drawing.Size(77, 21)
        Me.optIngreso.TabIndex = 0
        Me.optIngreso.TabStop = True
        Me.optIngreso.Text = "Ingreso"
        Me.optIngreso.UseVisualStyleBackColor = True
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
        Me.btnELiminarMovimiento.Image = CType(resources.GetObject("btnELiminarMovimiento.Image"), System.Drawing.Image)
        Me.btnELiminarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnELiminarMovimiento.Location = New System.Drawing.Point(816, 26)
        Me.btnELiminarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnELiminarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnELiminarMovimiento.Name = "btnELiminarMovimiento"
        Me.btnELiminarMovimiento.Size = New System.Drawing.Size(95, 31)
        Me.btnELiminarMovimiento.TabIndex = 4
        Me.btnELiminarMovimiento.Text = "Eliminar"
        Me.btnELiminarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(6, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 15)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "Concepto"
        '
        'txtMonto
        '
        Me.txtMonto.DecimalPlaces = 2
        Me.txtMonto.Location = New System.Drawing.Point(319, 34)
        Me.txtMonto.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Size = New System.Drawing.Size(95, 25)
        Me.txtMonto.TabIndex = 2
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
        Me.btnAgregarMovimiento.Image = CType(resources.GetObject("btnAgregarMovimiento.Image"), System.Drawing.Image)
        Me.btnAgregarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAgregarMovimiento.Location = New System.Drawing.Point(712, 26)
        Me.btnAgregarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAgregarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAgregarMovimiento.Name = "btnAgregarMovimiento"
        Me.btnAgregarMovimiento.Size = New System.Drawing.Size(95, 31)
        Me.btnAgregarMovimiento.TabIndex = 6
        Me.btnAgregarMovimiento.Text = "Agregar"
        Me.btnAgregarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(316, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 15)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "Monto"
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.chkVerTodos)
        GroupBox1.Controls.Add(Me.GrpOdontologos)
        GroupBox1.Controls.Add(Me.lblEstado)
        GroupBox1.Controls.Add(Me.chkHabilitarDias)
        GroupBox1.Controls.Add(Me.GrpOdontologos1)
        GroupBox1.Controls.Add(Me.GroupBox2)
        GroupBox1.Controls.Add(Me.cboAño)
        GroupBox1.Controls.Add(Me.Label3)
        GroupBox1.Controls.Add(Me.cboMes)
        GroupBox1.Controls.Add(Me.Label1)
        GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox1.Location = New System.Drawing.Point(2, 0)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(395, 163)
        GroupBox1.TabIndex = 43
        GroupBox1.TabStop = False
        GroupBox1.Text = "Período"
        '
        'chkVerTodos
        '
        Me.chkVerTodos.AutoSize = True
        Me.chkVerTodos.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkVerTodos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVerTodos.ForeColor = System.Drawing.Color.SteelBlue
        Me.chkVerTodos.Location = New System.Drawing.Point(306, 16)
        Me.chkVerTodos.Name = "chkVerTodos"
        Me.chkVerTodos.Size = New System.Drawing.Size(77, 19)
        Me.chkVerTodos.TabIndex = 57
        Me.chkVerTodos.Text = "Ver todos"
        Me.chkVerTodos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkVerTodos, "Muestra los movimientos generados por todos los odontólogos")
        Me.chkVerTodos.UseVisualStyleBackColor = True
        '
        'GrpOdontologos
        '
        Me.GrpOdontologos.Controls.Add(Me.cboOdontologos)
        Me.GrpOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpOdontologos.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpOdontologos.Location = New System.Drawing.Point(213, 16)
        Me.GrpOdontologos.Name = "GrpOdontologos"
        Me.GrpOdontologos.Size = New System.Drawing.Size(176, 55)
        Me.GrpOdontologos.TabIndex = 67
        Me.GrpOdontologos.TabStop = False
        Me.GrpOdontologos.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOdontologos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOdontologos.FormattingEnabled = True
        Me.cboOdontologos.Location = New System.Drawing.Point(12, 21)
        Me.cboOdontologos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(156, 25)
        Me.cboOdontologos.TabIndex = 48
        '
        'lblEstado
        '
        Me.lblEstado.AutoSize = True
        Me.lblEstado.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.ForeColor = System.Drawing.Color.Black
        Me.lblEstado.Location = New System.Drawing.Point(214, 77)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(53, 17)
        Me.lblEstado.TabIndex = 52
        Me.lblEstado.Text = "Estado"
        '
        'chkHabilitarDias
        '
        Me.chkHabilitarDias.AutoSize = True
        Me.chkHabilitarDias.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkHabilitarDias.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkHabilitarDias.ForeColor = System.Drawing.Color.Black
        Me.chkHabilitarDias.Location = New System.Drawing.Point(19, 79)
        Me.chkHabilitarDias.Name = "chkHabilitarDias"
        Me.chkHabilitarDias.Size = New System.Drawing.Size(143, 19)
        Me.chkHabilitarDias.TabIndex = 55
        Me.chkHabilitarDias.Text = "Habilitar filtro por día"
        Me.chkHabilitarDias.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkHabilitarDias.UseVisualStyleBackColor = True
        '
        'GrpOdontologos1
        '
        Me.GrpOdontologos1.Controls.Add(Me.btnCerrarCaja)
        Me.GrpOdontologos1.Controls.Add(Me.btnAbrirCaja)
        Me.GrpOdontologos1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpOdontologos1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpOdontologos1.Location = New System.Drawing.Point(213, 77)
        Me.GrpOdontologos1.Name = "GrpOdontologos1"
        Me.GrpOdontologos1.Size = New System.Drawing.Size(176, 76)
        Me.GrpOdontologos1.TabIndex = 66
        Me.GrpOdontologos1.TabStop = False
        '
        'btnCerrarCaja
        '
        Me.btnCerrarCaja.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnCerrarCaja.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrarCaja.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnCerrarCaja.Appearance.Options.UseFont = True
        Me.btnCerrarCaja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnCerrarCaja.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnCerrarCaja.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnCerrarCaja.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnCerrarCaja.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnCerrarCaja.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnCerrarCaja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCerrarCaja.Image = CType(resources.GetObject("btnCerrarCaja.Image"), System.Drawing.Image)
        Me.btnCerrarCaja.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnCerrarCaja.Location = New System.Drawing.Point(42, 28)
        Me.btnCerrarCaja.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnCerrarCaja.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCerrarCaja.Name = "btnCerrarCaja"
        Me.btnCerrarCaja.Size = New System.Drawing.Size(82, 31)
        Me.btnCerrarCaja.TabIndex = 51
        Me.btnCerrarCaja.Text = "Cerrar"
        Me.btnCerrarCaja.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnAbrirCaja
        '
        Me.btnAbrirCaja.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnAbrirCaja.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbrirCaja.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAbrirCaja.Appearance.Options.UseFont = True
        Me.btnAbrirCaja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnAbrirCaja.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnAbrirCaja.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnAbrirCaja.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnAbrirCaja.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAbrirCaja.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnAbrirCaja.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAbrirCaja.Image = CType(resources.GetObject("btnAbrirCaja.Image"), System.Drawing.Image)
        Me.btnAbrirCaja.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAbrirCaja.Location = New System.Drawing.Point(42, 28)
        Me.btnAbrirCaja.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAbrirCaja.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAbrirCaja.Name = "btnAbrirCaja"
        Me.btnAbrirCaja.Size = New System.Drawing.Size(83, 31)
        Me.btnAbrirCaja.TabIndex = 50
        Me.btnAbrirCaja.Text = "Abrir"
        Me.btnAbrirCaja.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboDia)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox2.Location = New System.Drawing.Point(10, 77)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(192, 76)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        '
        'cboDia
        '
        Me.cboDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDia.Enabled = False
        Me.cboDia.FormattingEnabled = True
        Me.cboDia.Location = New System.Drawing.Point(68, 36)
        Me.cboDia.Name = "cboDia"
        Me.cboDia.Size = New System.Drawing.Size(69, 25)
        Me.cboDia.TabIndex = 56
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(36, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 15)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Día"
        '
        'cboAño
        '
        Me.cboAño.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAño.FormattingEnabled = True
        Me.cboAño.Location = New System.Drawing.Point(133, 33)
        Me.cboAño.Name = "cboAño"
        Me.cboAño.Size = New System.Drawing.Size(69, 25)
        Me.cboAño.TabIndex = 48
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(134, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 15)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Año"
        '
        'cboMes
        '
        Me.cboMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMes.FormattingEnabled = True
        Me.cboMes.Location = New System.Drawing.Point(8, 33)
        Me.cboMes.Name = "cboMes"
        Me.cboMes.Size = New System.Drawing.Size(106, 25)
        Me.cboMes.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 15)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Mes"
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.ListViewEspecialidades)
        GroupBox3.Controls.Add(Me.lblCajaPesos)
        GroupBox3.Controls.Add(Me.lblCajaDolares)
        GroupBox3.Controls.Add(Me.Label31)
        GroupBox3.Controls.Add(Me.Label37)
        GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox3.Location = New System.Drawing.Point(403, 0)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(548, 163)
        GroupBox3.TabIndex = 42
        GroupBox3.TabStop = False
        GroupBox3.Text = "Resumen"
        '
        'ListViewEspecialidades
        '
        Me.ListViewEspecialidades.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Especialidad, Me.TotalPesos, Me.TotalDolares})
        Me.ListViewEspecialidades.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewEspecialidades.ForeColor = System.Drawing.Color.Black
        Me.ListViewEspecialidades.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewEspecialidades.HideSelection = False
        Me.ListViewEspecialidades.Location = New System.Drawing.Point(200, 18)
        Me.ListViewEspecialidades.MultiSelect = False
        Me.ListViewEspecialidades.Name = "ListViewEspecialidades"
        Me.ListViewEspecialidades.Size = New System.Drawing.Size(342, 139)
        Me.ListViewEspecialidades.TabIndex = 15
        Me.ListViewEspecialidades.UseCompatibleStateImageBehavior = False
        Me.ListViewEspecialidades.View = System.Windows.Forms.View.Details
        '
        'Especialidad
        '
        Me.Especialidad.Text = "Especialidad"
        Me.Especialidad.Width = 160
        '
        'TotalPesos
        '
        Me.TotalPesos.Text = "Total $"
        Me.TotalPesos.Width = 86
        '
        'TotalDolares
        '
        Me.TotalDolares.Text = "Total U$S"
        Me.TotalDolares.Width = 74
        '
        'lblCajaPesos
        '
        Me.lblCajaPesos.AutoSize = True
        Me.lblCajaPesos.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCajaPesos.ForeColor = System.Drawing.Color.Black
        Me.lblCajaPesos.Location = New System.Drawing.Point(76, 61)
        Me.lblCajaPesos.Name = "lblCajaPesos"
        Me.lblCajaPesos.Size = New System.Drawing.Size(0, 15)
        Me.lblCajaPesos.TabIndex = 13
        '
        'lblCajaDolares
        '
        Me.lblCajaDolares.AutoSize = True
        Me.lblCajaDolares.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCajaDolares.ForeColor = System.Drawing.Color.Black
        Me.lblCajaDolares.Location = New System.Drawing.Point(76, 92)
        Me.lblCajaDolares.Name = "lblCajaDolares"
        Me.lblCajaDolares.Size = New System.Drawing.Size(0, 15)
        Me.lblCajaDolares.TabIndex = 14
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(8, 61)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Caja $"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(8, 92)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(57, 15)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "Caja U$S"
        '
        'dgvCajaMovimientos
        '
        Me.dgvCajaMovimientos.AllowUserToAddRows = False
        Me.dgvCajaMovimientos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCajaMovimientos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgvCajaMovimientos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCajaMovimientos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Movimiento, Me.Column3, Me.Column1, Me.Column2, Me.Column5, Me.ingresosL, Me.salidasL, Me.saldoL, Me.ingresosS, Me.salidasS, Me.saldoS, Me.ColOdontologo})
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCajaMovimientos.DefaultCellStyle = DataGridViewCellStyle24
        Me.dgvCajaMovimientos.Location = New System.Drawing.Point(2, 169)
        Me.dgvCajaMovimientos.MultiSelect = False
        Me.dgvCajaMovimientos.Name = "dgvCajaMovimientos"
        Me.dgvCajaMovimientos.ReadOnly = True
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCajaMovimientos.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgvCajaMovimientos.RowHeadersVisible = False
        Me.dgvCajaMovimientos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCajaMovimientos.Size = New System.Drawing.Size(949, 351)
        Me.dgvCajaMovimientos.TabIndex = 17
        '
        'Id_Movimiento
        '
        Me.Id_Movimiento.HeaderText = "IdMovimiento"
        Me.Id_Movimiento.Name = "Id_Movimiento"
        Me.Id_Movimiento.ReadOnly = True
        Me.Id_Movimiento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Id_Movimiento.Visible = False
        '
        'Column3
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column3.FillWeight = 90.32359!
        Me.Column3.HeaderText = "Tipo Mov."
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 75
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 64.77988!
        Me.Column1.HeaderText = "Concepto"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        'Column5
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column5.FillWeight = 139.6008!
        Me.Column5.HeaderText = "Especialidad"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 80
        '
        'ingresosL
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ingresosL.DefaultCellStyle = DataGridViewCellStyle28
        Me.ingresosL.FillWeight = 137.401!
        Me.ingresosL.HeaderText = "Ingresos $"
        Me.ingresosL.Name = "ingresosL"
        Me.ingresosL.ReadOnly = True
        Me.ingresosL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ingresosL.Width = 70
        '
        'salidasL
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.salidasL.DefaultCellStyle = DataGridViewCellStyle29
        Me.salidasL.HeaderText = "Salidas $"
        Me.salidasL.Name = "salidasL"
        Me.salidasL.ReadOnly = True
        Me.salidasL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.salidasL.Width = 65
        '
        'saldoL
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.saldoL.DefaultCellStyle = DataGridViewCellStyle30
        Me.saldoL.HeaderText = "Saldo $"
        Me.saldoL.Name = "saldoL"
        Me.saldoL.ReadOnly = True
        Me.saldoL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.saldoL.Width = 65
        '
        'ingresosS
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ingresosS.DefaultCellStyle = DataGridViewCellStyle31
        Me.ingresosS.HeaderText = "Ingresos U$S"
        Me.ingresosS.Name = "ingresosS"
        Me.ingresosS.ReadOnly = True
        Me.ingresosS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ingresosS.Width = 85
        '
        'salidasS
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.salidasS.DefaultCellStyle = DataGridViewCellStyle32
        Me.salidasS.HeaderText = "Salidas U$S"
        Me.salidasS.Name = "salidasS"
        Me.salidasS.ReadOnly = True
        Me.salidasS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.salidasS.Width = 80
        '
        'saldoS
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.saldoS.DefaultCellStyle = DataGridViewCellStyle33
        Me.saldoS.HeaderText = "SaldoU$S"
        Me.saldoS.Name = "saldoS"
        Me.saldoS.ReadOnly = True
        Me.saldoS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.saldoS.Width = 75
        '
        'ColOdontologo
        '
        Me.ColOdontologo.HeaderText = "Odontologo"
        Me.ColOdontologo.Name = "ColOdontologo"
        Me.ColOdontologo.ReadOnly = True
        '
        'IUCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(GroupBox4)
        Me.Controls.Add(Me.dgvCajaMovimientos)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUCaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Me.GrpOdontologos.ResumeLayout(False)
        Me.GrpOdontologos1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(Me.dgvCajaMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvCajaMovimientos As System.Windows.Forms.DataGridView
    Friend WithEvents cboEspecialidades As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtConcepto As System.Windows.Forms.RichTextBox
    Friend WithEvents btnModificarMovimiento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optDolar As System.Windows.Forms.RadioButton
    Friend WithEvents optPesos As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents optEgreso As System.Windows.Forms.RadioButton
    Friend WithEvents optIngreso As System.Windows.Forms.RadioButton
    Friend WithEvents btnELiminarMovimiento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtMonto As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnAgregarMovimiento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboAño As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboMes As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCerrarCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbrirCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblCajaDolares As System.Windows.Forms.Label
    Friend WithEvents lblCajaPesos As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ListViewEspecialidades As System.Windows.Forms.ListView
    Friend WithEvents Especialidad As System.Windows.Forms.ColumnHeader
    Friend WithEvents TotalPesos As System.Windows.Forms.ColumnHeader
    Friend WithEvents TotalDolares As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btnimprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHabilitarDias As System.Windows.Forms.CheckBox
    Friend WithEvents cboDia As System.Windows.Forms.ComboBox
    Friend WithEvents cboOdontologos As System.Windows.Forms.ComboBox
    Friend WithEvents GrpOdontologos1 As System.Windows.Forms.GroupBox
    Friend WithEvents GrpOdontologos As System.Windows.Forms.GroupBox
    Friend WithEvents chkVerTodos As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Id_Movimiento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ingresosL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents salidasL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saldoL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ingresosS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents salidasS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saldoS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColOdontologo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
