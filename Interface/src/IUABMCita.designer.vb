<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUABMCita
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUABMCita))
        Me.dgvHora = New System.Windows.Forms.DataGridView
        Me.columnaHoraDesde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnBuscarHorarios = New DevExpress.XtraEditors.SimpleButton
        Me.grpBusquedas = New System.Windows.Forms.GroupBox
        Me.btnMaximizarMinimizar = New DevExpress.XtraEditors.SimpleButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboIntervalos = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAPartirDe = New System.Windows.Forms.MaskedTextBox
        Me.btnCrearPaciente = New DevExpress.XtraEditors.SimpleButton
        Me.cboPacientes = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpFechaSeleccionada = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboDuraccionSeleccionada = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtHoraSeleccionada = New System.Windows.Forms.MaskedTextBox
        Me.grpHorasSeleccionadas = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboColor = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        CType(Me.dgvHora, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBusquedas.SuspendLayout()
        Me.grpHorasSeleccionadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvHora
        '
        Me.dgvHora.AllowUserToAddRows = False
        Me.dgvHora.AllowUserToDeleteRows = False
        Me.dgvHora.AllowUserToResizeColumns = False
        Me.dgvHora.AllowUserToResizeRows = False
        Me.dgvHora.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHora.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.columnaHoraDesde})
        Me.dgvHora.Location = New System.Drawing.Point(179, 36)
        Me.dgvHora.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvHora.MultiSelect = False
        Me.dgvHora.Name = "dgvHora"
        Me.dgvHora.ReadOnly = True
        Me.dgvHora.RowHeadersVisible = False
        Me.dgvHora.RowTemplate.Height = 24
        Me.dgvHora.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHora.Size = New System.Drawing.Size(92, 167)
        Me.dgvHora.TabIndex = 4
        '
        'columnaHoraDesde
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.columnaHoraDesde.DefaultCellStyle = DataGridViewCellStyle1
        Me.columnaHoraDesde.Frozen = True
        Me.columnaHoraDesde.HeaderText = "Hora"
        Me.columnaHoraDesde.Name = "columnaHoraDesde"
        Me.columnaHoraDesde.ReadOnly = True
        Me.columnaHoraDesde.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dtpFecha
        '
        Me.dtpFecha.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(31, 56)
        Me.dtpFecha.Margin = New System.Windows.Forms.Padding(2)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(125, 24)
        Me.dtpFecha.TabIndex = 0
        '
        'btnGuardar
        '
        Me.btnGuardar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnGuardar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnGuardar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnGuardar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnGuardar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnGuardar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnGuardar.Location = New System.Drawing.Point(95, 109)
        Me.btnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(93, 31)
        Me.btnGuardar.TabIndex = 4
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindowsLogo
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(31, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Fecha"
        '
        'btnBuscarHorarios
        '
        Me.btnBuscarHorarios.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnBuscarHorarios.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarHorarios.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnBuscarHorarios.Appearance.Options.UseFont = True
        Me.btnBuscarHorarios.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnBuscarHorarios.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnBuscarHorarios.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnBuscarHorarios.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnBuscarHorarios.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnBuscarHorarios.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnBuscarHorarios.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBuscarHorarios.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnBuscarHorarios.Location = New System.Drawing.Point(50, 172)
        Me.btnBuscarHorarios.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBuscarHorarios.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBuscarHorarios.Name = "btnBuscarHorarios"
        Me.btnBuscarHorarios.Size = New System.Drawing.Size(91, 31)
        Me.btnBuscarHorarios.TabIndex = 3
        Me.btnBuscarHorarios.Text = "Buscar"
        Me.btnBuscarHorarios.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindowsLogo
        '
        'grpBusquedas
        '
        Me.grpBusquedas.Controls.Add(Me.btnMaximizarMinimizar)
        Me.grpBusquedas.Controls.Add(Me.Label5)
        Me.grpBusquedas.Controls.Add(Me.cboIntervalos)
        Me.grpBusquedas.Controls.Add(Me.dgvHora)
        Me.grpBusquedas.Controls.Add(Me.Label2)
        Me.grpBusquedas.Controls.Add(Me.dtpFecha)
        Me.grpBusquedas.Controls.Add(Me.txtAPartirDe)
        Me.grpBusquedas.Controls.Add(Me.btnBuscarHorarios)
        Me.grpBusquedas.Controls.Add(Me.Label1)
        Me.grpBusquedas.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBusquedas.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpBusquedas.Location = New System.Drawing.Point(61, 62)
        Me.grpBusquedas.Margin = New System.Windows.Forms.Padding(2)
        Me.grpBusquedas.Name = "grpBusquedas"
        Me.grpBusquedas.Padding = New System.Windows.Forms.Padding(2)
        Me.grpBusquedas.Size = New System.Drawing.Size(292, 217)
        Me.grpBusquedas.TabIndex = 6
        Me.grpBusquedas.TabStop = False
        Me.grpBusquedas.Text = "Buscar horarios disponibles"
        '
        'btnMaximizarMinimizar
        '
        Me.btnMaximizarMinimizar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnMaximizarMinimizar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaximizarMinimizar.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMaximizarMinimizar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnMaximizarMinimizar.Appearance.Options.UseFont = True
        Me.btnMaximizarMinimizar.Appearance.Options.UseForeColor = True
        Me.btnMaximizarMinimizar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnMaximizarMinimizar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnMaximizarMinimizar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnMaximizarMinimizar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnMaximizarMinimizar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnMaximizarMinimizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnMaximizarMinimizar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMaximizarMinimizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnMaximizarMinimizar.Location = New System.Drawing.Point(265, 11)
        Me.btnMaximizarMinimizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnMaximizarMinimizar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMaximizarMinimizar.Name = "btnMaximizarMinimizar"
        Me.btnMaximizarMinimizar.Size = New System.Drawing.Size(24, 20)
        Me.btnMaximizarMinimizar.TabIndex = 19
        Me.btnMaximizarMinimizar.Text = "+"
        Me.btnMaximizarMinimizar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindowsLogo
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(100, 99)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Duración"
        '
        'cboIntervalos
        '
        Me.cboIntervalos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIntervalos.FormattingEnabled = True
        Me.cboIntervalos.Items.AddRange(New Object() {"15", "30", "45", "60"})
        Me.cboIntervalos.Location = New System.Drawing.Point(100, 120)
        Me.cboIntervalos.Name = "cboIntervalos"
        Me.cboIntervalos.Size = New System.Drawing.Size(57, 25)
        Me.cboIntervalos.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(31, 99)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "A partir de"
        '
        'txtAPartirDe
        '
        Me.txtAPartirDe.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAPartirDe.Location = New System.Drawing.Point(31, 120)
        Me.txtAPartirDe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAPartirDe.Mask = "00:00"
        Me.txtAPartirDe.Name = "txtAPartirDe"
        Me.txtAPartirDe.Size = New System.Drawing.Size(42, 24)
        Me.txtAPartirDe.TabIndex = 1
        '
        'btnCrearPaciente
        '
        Me.btnCrearPaciente.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnCrearPaciente.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCrearPaciente.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnCrearPaciente.Appearance.Options.UseFont = True
        Me.btnCrearPaciente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnCrearPaciente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnCrearPaciente.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCrearPaciente.Image = CType(resources.GetObject("btnCrearPaciente.Image"), System.Drawing.Image)
        Me.btnCrearPaciente.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnCrearPaciente.Location = New System.Drawing.Point(360, 8)
        Me.btnCrearPaciente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnCrearPaciente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCrearPaciente.Name = "btnCrearPaciente"
        Me.btnCrearPaciente.Size = New System.Drawing.Size(25, 25)
        Me.btnCrearPaciente.TabIndex = 1
        Me.btnCrearPaciente.Text = "+"
        Me.btnCrearPaciente.ToolTip = "Registrar nuevo paciente"
        Me.btnCrearPaciente.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'cboPacientes
        '
        Me.cboPacientes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPacientes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPacientes.FormattingEnabled = True
        Me.cboPacientes.Location = New System.Drawing.Point(60, 10)
        Me.cboPacientes.Margin = New System.Windows.Forms.Padding(2)
        Me.cboPacientes.Name = "cboPacientes"
        Me.cboPacientes.Size = New System.Drawing.Size(294, 21)
        Me.cboPacientes.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 15)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Paciente"
        '
        'dtpFechaSeleccionada
        '
        Me.dtpFechaSeleccionada.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFechaSeleccionada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaSeleccionada.Location = New System.Drawing.Point(29, 33)
        Me.dtpFechaSeleccionada.Margin = New System.Windows.Forms.Padding(2)
        Me.dtpFechaSeleccionada.Name = "dtpFechaSeleccionada"
        Me.dtpFechaSeleccionada.Size = New System.Drawing.Size(102, 24)
        Me.dtpFechaSeleccionada.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(26, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Fecha"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(203, 16)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 15)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Duración"
        '
        'cboDuraccionSeleccionada
        '
        Me.cboDuraccionSeleccionada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDuraccionSeleccionada.FormattingEnabled = True
        Me.cboDuraccionSeleccionada.Items.AddRange(New Object() {"15", "30", "45", "60"})
        Me.cboDuraccionSeleccionada.Location = New System.Drawing.Point(206, 32)
        Me.cboDuraccionSeleccionada.Name = "cboDuraccionSeleccionada"
        Me.cboDuraccionSeleccionada.Size = New System.Drawing.Size(57, 25)
        Me.cboDuraccionSeleccionada.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(143, 16)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Hora"
        '
        'txtHoraSeleccionada
        '
        Me.txtHoraSeleccionada.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHoraSeleccionada.Location = New System.Drawing.Point(146, 33)
        Me.txtHoraSeleccionada.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHoraSeleccionada.Mask = "00:00"
        Me.txtHoraSeleccionada.Name = "txtHoraSeleccionada"
        Me.txtHoraSeleccionada.Size = New System.Drawing.Size(42, 24)
        Me.txtHoraSeleccionada.TabIndex = 1
        '
        'grpHorasSeleccionadas
        '
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label4)
        Me.grpHorasSeleccionadas.Controls.Add(Me.cboColor)
        Me.grpHorasSeleccionadas.Controls.Add(Me.cboDuraccionSeleccionada)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label7)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label6)
        Me.grpHorasSeleccionadas.Controls.Add(Me.dtpFechaSeleccionada)
        Me.grpHorasSeleccionadas.Controls.Add(Me.Label8)
        Me.grpHorasSeleccionadas.Controls.Add(Me.btnGuardar)
        Me.grpHorasSeleccionadas.Controls.Add(Me.txtHoraSeleccionada)
        Me.grpHorasSeleccionadas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHorasSeleccionadas.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpHorasSeleccionadas.Location = New System.Drawing.Point(60, 288)
        Me.grpHorasSeleccionadas.Name = "grpHorasSeleccionadas"
        Me.grpHorasSeleccionadas.Size = New System.Drawing.Size(294, 146)
        Me.grpHorasSeleccionadas.TabIndex = 5
        Me.grpHorasSeleccionadas.TabStop = False
        Me.grpHorasSeleccionadas.Text = "Cita"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(29, 59)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Color"
        '
        'cboColor
        '
        Me.cboColor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboColor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboColor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColor.FormattingEnabled = True
        Me.cboColor.Location = New System.Drawing.Point(29, 76)
        Me.cboColor.Margin = New System.Windows.Forms.Padding(2)
        Me.cboColor.Name = "cboColor"
        Me.cboColor.Size = New System.Drawing.Size(102, 26)
        Me.cboColor.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(5, 39)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 15)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Obs."
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(60, 38)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(294, 20)
        Me.txtObservaciones.TabIndex = 2
        '
        'IUABMCita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(410, 437)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.grpHorasSeleccionadas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboPacientes)
        Me.Controls.Add(Me.btnCrearPaciente)
        Me.Controls.Add(Me.grpBusquedas)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUABMCita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestíon de citas"
        CType(Me.dgvHora, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBusquedas.ResumeLayout(False)
        Me.grpBusquedas.PerformLayout()
        Me.grpHorasSeleccionadas.ResumeLayout(False)
        Me.grpHorasSeleccionadas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvHora As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnBuscarHorarios As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCrearPaciente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAPartirDe As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cboPacientes As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpBusquedas As System.Windows.Forms.GroupBox
    Friend WithEvents cboIntervalos As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpFechaSeleccionada As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboDuraccionSeleccionada As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHoraSeleccionada As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnMaximizarMinimizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpHorasSeleccionadas As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents columnaHoraDesde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboColor As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
