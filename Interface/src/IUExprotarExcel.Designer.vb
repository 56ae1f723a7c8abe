<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUExprotarExcel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUExprotarExcel))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnExportar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboMes = New System.Windows.Forms.ComboBox
        Me.cboAño = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.optExportarCaja = New System.Windows.Forms.RadioButton
        Me.optExportarDirectorio = New System.Windows.Forms.RadioButton
        Me.optExportarTratamientosCuentaCorriente = New System.Windows.Forms.RadioButton
        Me.optExportarPacientes = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GrpOdontologos = New System.Windows.Forms.GroupBox
        Me.cboOdontologos = New System.Windows.Forms.ComboBox
        Me.btnImportar = New DevExpress.XtraEditors.SimpleButton
        Me.btnDescargarEjemplo = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtRuta = New System.Windows.Forms.TextBox
        Me.btnExaminar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblIncorrectos = New System.Windows.Forms.Label
        Me.lblProcesar = New System.Windows.Forms.Label
        Me.dgvPacientes = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.txtCantidadDias = New System.Windows.Forms.NumericUpDown
        Me.optExportarAgenda = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GrpOdontologos.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadDias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(12, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(930, 602)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnExportar)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TabPage1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(922, 572)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Exportar"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnExportar
        '
        Me.btnExportar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnExportar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnExportar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnExportar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnExportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnExportar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnExportar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnExportar.Location = New System.Drawing.Point(649, 444)
        Me.btnExportar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnExportar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(112, 31)
        Me.btnExportar.TabIndex = 119
        Me.btnExportar.Text = "Exportar"
        Me.btnExportar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtCantidadDias)
        Me.GroupBox1.Controls.Add(Me.optExportarAgenda)
        Me.GroupBox1.Controls.Add(Me.cboMes)
        Me.GroupBox1.Controls.Add(Me.cboAño)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.optExportarCaja)
        Me.GroupBox1.Controls.Add(Me.optExportarDirectorio)
        Me.GroupBox1.Controls.Add(Me.optExportarTratamientosCuentaCorriente)
        Me.GroupBox1.Controls.Add(Me.optExportarPacientes)
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(136, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(625, 314)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione una opción"
        '
        'cboMes
        '
        Me.cboMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMes.FormattingEnabled = True
        Me.cboMes.Location = New System.Drawing.Point(246, 238)
        Me.cboMes.Name = "cboMes"
        Me.cboMes.Size = New System.Drawing.Size(106, 25)
        Me.cboMes.TabIndex = 53
        '
        'cboAño
        '
        Me.cboAño.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAño.FormattingEnabled = True
        Me.cboAño.Location = New System.Drawing.Point(367, 238)
        Me.cboAño.Name = "cboAño"
        Me.cboAño.Size = New System.Drawing.Size(69, 25)
        Me.cboAño.TabIndex = 51
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(368, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 15)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Año"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(243, 224)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 15)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Mes"
        '
        'optExportarCaja
        '
        Me.optExportarCaja.AutoSize = True
        Me.optExportarCaja.Location = New System.Drawing.Point(123, 236)
        Me.optExportarCaja.Name = "optExportarCaja"
        Me.optExportarCaja.Size = New System.Drawing.Size(113, 21)
        Me.optExportarCaja.TabIndex = 5
        Me.optExportarCaja.Text = "Exportar caja"
        Me.optExportarCaja.UseVisualStyleBackColor = True
        '
        'optExportarDirectorio
        '
        Me.optExportarDirectorio.AutoSize = True
        Me.optExportarDirectorio.Location = New System.Drawing.Point(123, 187)
        Me.optExportarDirectorio.Name = "optExportarDirectorio"
        Me.optExportarDirectorio.Size = New System.Drawing.Size(242, 21)
        Me.optExportarDirectorio.TabIndex = 4
        Me.optExportarDirectorio.Text = "Exportar directorio  de contactos"
        Me.optExportarDirectorio.UseVisualStyleBackColor = True
        '
        'optExportarTratamientosCuentaCorriente
        '
        Me.optExportarTratamientosCuentaCorriente.AutoSize = True
        Me.optExportarTratamientosCuentaCorriente.Location = New System.Drawing.Point(123, 99)
        Me.optExportarTratamientosCuentaCorriente.Name = "optExportarTratamientosCuentaCorriente"
        Me.optExportarTratamientosCuentaCorriente.Size = New System.Drawing.Size(378, 21)
        Me.optExportarTratamientosCuentaCorriente.TabIndex = 2
        Me.optExportarTratamientosCuentaCorriente.Text = "Exportar tratamientos y cuenta corriente de pacientes"
        Me.optExportarTratamientosCuentaCorriente.UseVisualStyleBackColor = True
        '
        'optExportarPacientes
        '
        Me.optExportarPacientes.AutoSize = True
        Me.optExportarPacientes.Checked = True
        Me.optExportarPacientes.Location = New System.Drawing.Point(123, 57)
        Me.optExportarPacientes.Name = "optExportarPacientes"
        Me.optExportarPacientes.Size = New System.Drawing.Size(150, 21)
        Me.optExportarPacientes.TabIndex = 1
        Me.optExportarPacientes.TabStop = True
        Me.optExportarPacientes.Text = "Exportar pacientes"
        Me.optExportarPacientes.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GrpOdontologos)
        Me.TabPage2.Controls.Add(Me.btnDescargarEjemplo)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(922, 572)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Importar Pacientes"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GrpOdontologos
        '
        Me.GrpOdontologos.Controls.Add(Me.cboOdontologos)
        Me.GrpOdontologos.Controls.Add(Me.btnImportar)
        Me.GrpOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpOdontologos.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpOdontologos.Location = New System.Drawing.Point(566, 507)
        Me.GrpOdontologos.Name = "GrpOdontologos"
        Me.GrpOdontologos.Size = New System.Drawing.Size(350, 56)
        Me.GrpOdontologos.TabIndex = 123
        Me.GrpOdontologos.TabStop = False
        Me.GrpOdontologos.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOdontologos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOdontologos.FormattingEnabled = True
        Me.cboOdontologos.Location = New System.Drawing.Point(7, 24)
        Me.cboOdontologos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(187, 25)
        Me.cboOdontologos.TabIndex = 13
        '
        'btnImportar
        '
        Me.btnImportar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnImportar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnImportar.Appearance.Options.UseFont = True
        Me.btnImportar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnImportar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnImportar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnImportar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnImportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnImportar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnImportar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnImportar.Image = CType(resources.GetObject("btnImportar.Image"), System.Drawing.Image)
        Me.btnImportar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnImportar.Location = New System.Drawing.Point(220, 19)
        Me.btnImportar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnImportar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.Size = New System.Drawing.Size(112, 31)
        Me.btnImportar.TabIndex = 121
        Me.btnImportar.Text = "Importar"
        Me.btnImportar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'btnDescargarEjemplo
        '
        Me.btnDescargarEjemplo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnDescargarEjemplo.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDescargarEjemplo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnDescargarEjemplo.Appearance.Options.UseFont = True
        Me.btnDescargarEjemplo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnDescargarEjemplo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnDescargarEjemplo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnDescargarEjemplo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnDescargarEjemplo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnDescargarEjemplo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnDescargarEjemplo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDescargarEjemplo.Image = CType(resources.GetObject("btnDescargarEjemplo.Image"), System.Drawing.Image)
        Me.btnDescargarEjemplo.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnDescargarEjemplo.Location = New System.Drawing.Point(12, 525)
        Me.btnDescargarEjemplo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnDescargarEjemplo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDescargarEjemplo.Name = "btnDescargarEjemplo"
        Me.btnDescargarEjemplo.Size = New System.Drawing.Size(254, 31)
        Me.btnDescargarEjemplo.TabIndex = 122
        Me.btnDescargarEjemplo.Text = "Descargar formato de excel requerido"
        Me.btnDescargarEjemplo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.txtRuta)
        Me.GroupBox3.Controls.Add(Me.btnExaminar)
        Me.GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox3.Location = New System.Drawing.Point(12, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(874, 70)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Buscar planilla excel"
        '
        'txtRuta
        '
        Me.txtRuta.Location = New System.Drawing.Point(180, 28)
        Me.txtRuta.Name = "txtRuta"
        Me.txtRuta.ReadOnly = True
        Me.txtRuta.Size = New System.Drawing.Size(633, 25)
        Me.txtRuta.TabIndex = 121
        '
        'btnExaminar
        '
        Me.btnExaminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnExaminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExaminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnExaminar.Appearance.Options.UseFont = True
        Me.btnExaminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnExaminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnExaminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnExaminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnExaminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnExaminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnExaminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnExaminar.Image = CType(resources.GetObject("btnExaminar.Image"), System.Drawing.Image)
        Me.btnExaminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnExaminar.Location = New System.Drawing.Point(57, 25)
        Me.btnExaminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnExaminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExaminar.Name = "btnExaminar"
        Me.btnExaminar.Size = New System.Drawing.Size(112, 31)
        Me.btnExaminar.TabIndex = 120
        Me.btnExaminar.Text = "Examinar"
        Me.btnExaminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.lblIncorrectos)
        Me.GroupBox2.Controls.Add(Me.lblProcesar)
        Me.GroupBox2.Controls.Add(Me.dgvPacientes)
        Me.GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox2.Location = New System.Drawing.Point(3, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(913, 402)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pacientes a importar"
        '
        'lblIncorrectos
        '
        Me.lblIncorrectos.AutoSize = True
        Me.lblIncorrectos.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectos.ForeColor = System.Drawing.Color.Red
        Me.lblIncorrectos.Location = New System.Drawing.Point(6, 382)
        Me.lblIncorrectos.Name = "lblIncorrectos"
        Me.lblIncorrectos.Size = New System.Drawing.Size(130, 15)
        Me.lblIncorrectos.TabIndex = 21
        Me.lblIncorrectos.Text = "Registros incorrectos: 0"
        '
        'lblProcesar
        '
        Me.lblProcesar.AutoSize = True
        Me.lblProcesar.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesar.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblProcesar.Location = New System.Drawing.Point(6, 358)
        Me.lblProcesar.Name = "lblProcesar"
        Me.lblProcesar.Size = New System.Drawing.Size(120, 15)
        Me.lblProcesar.TabIndex = 20
        Me.lblProcesar.Text = "Registos a procesar: 0"
        '
        'dgvPacientes
        '
        Me.dgvPacientes.AllowUserToAddRows = False
        Me.dgvPacientes.AllowUserToDeleteRows = False
        Me.dgvPacientes.BackgroundColor = System.Drawing.Color.White
        Me.dgvPacientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPacientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.dgvPacientes.Location = New System.Drawing.Point(3, 27)
        Me.dgvPacientes.MultiSelect = False
        Me.dgvPacientes.Name = "dgvPacientes"
        Me.dgvPacientes.ReadOnly = True
        Me.dgvPacientes.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPacientes.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvPacientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPacientes.Size = New System.Drawing.Size(904, 324)
        Me.dgvPacientes.TabIndex = 19
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.FillWeight = 67.89472!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Nombre"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 120
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.FillWeight = 64.77988!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Apellido"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        Me.Column1.HeaderText = "Documento"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 90
        '
        'Column2
        '
        Me.Column2.HeaderText = "Teléfono"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 85
        '
        'Column3
        '
        Me.Column3.HeaderText = "Celular"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 85
        '
        'Column4
        '
        Me.Column4.HeaderText = "Dirección"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 170
        '
        'Column5
        '
        Me.Column5.HeaderText = "Mail"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 120
        '
        'Column6
        '
        Me.Column6.HeaderText = "F. Nac."
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 80
        '
        'txtCantidadDias
        '
        Me.txtCantidadDias.Location = New System.Drawing.Point(263, 142)
        Me.txtCantidadDias.Name = "txtCantidadDias"
        Me.txtCantidadDias.Size = New System.Drawing.Size(38, 25)
        Me.txtCantidadDias.TabIndex = 56
        Me.txtCantidadDias.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'optExportarAgenda
        '
        Me.optExportarAgenda.AutoSize = True
        Me.optExportarAgenda.Location = New System.Drawing.Point(123, 142)
        Me.optExportarAgenda.Name = "optExportarAgenda"
        Me.optExportarAgenda.Size = New System.Drawing.Size(134, 21)
        Me.optExportarAgenda.TabIndex = 55
        Me.optExportarAgenda.Text = "Exportar agenda"
        Me.optExportarAgenda.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(310, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 17)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "días en adelante"
        '
        'IUExprotarExcel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUExprotarExcel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GrpOdontologos.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadDias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExportar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optExportarCaja As System.Windows.Forms.RadioButton
    Friend WithEvents optExportarDirectorio As System.Windows.Forms.RadioButton
    Friend WithEvents optExportarTratamientosCuentaCorriente As System.Windows.Forms.RadioButton
    Friend WithEvents optExportarPacientes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPacientes As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExaminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDescargarEjemplo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRuta As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cboAño As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboMes As System.Windows.Forms.ComboBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblIncorrectos As System.Windows.Forms.Label
    Friend WithEvents lblProcesar As System.Windows.Forms.Label
    Friend WithEvents GrpOdontologos As System.Windows.Forms.GroupBox
    Friend WithEvents cboOdontologos As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCantidadDias As System.Windows.Forms.NumericUpDown
    Friend WithEvents optExportarAgenda As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
