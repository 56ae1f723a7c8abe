<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUTrabajosLaboratorio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUTrabajosLaboratorio))
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim GroupBox2 As System.Windows.Forms.GroupBox
        Dim GroupBox3 As System.Windows.Forms.GroupBox
        Dim GrpFiltro As System.Windows.Forms.GroupBox
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnModificar = New DevExpress.XtraEditors.SimpleButton
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton
        Me.cboVer = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFiltroNombre = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFinalizado = New DevExpress.XtraEditors.SimpleButton
        Me.btnPago = New DevExpress.XtraEditors.SimpleButton
        Me.DGVTrabajos = New System.Windows.Forms.DataGridView
        Me.IdTrabajo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idpaciente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Idlaboratorio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdMoneda = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdOdontologo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pago = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOdontologo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Info = New System.Windows.Forms.DataGridViewImageColumn
        Me.ChkFiltro = New System.Windows.Forms.CheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.DtpFechaHasta = New System.Windows.Forms.DateTimePicker
        Me.Label32 = New System.Windows.Forms.Label
        Me.DtpFechaDesde = New System.Windows.Forms.DateTimePicker
        GroupBox2 = New System.Windows.Forms.GroupBox
        GroupBox1 = New System.Windows.Forms.GroupBox
        GroupBox3 = New System.Windows.Forms.GroupBox
        GrpFiltro = New System.Windows.Forms.GroupBox
        GroupBox2.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox3.SuspendLayout()
        CType(Me.DGVTrabajos, System.ComponentModel.ISupportInitialize).BeginInit()
        GrpFiltro.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.btnEliminar)
        GroupBox2.Controls.Add(Me.btnModificar)
        GroupBox2.Controls.Add(Me.btnAgregar)
        GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox2.Location = New System.Drawing.Point(566, 12)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(385, 101)
        GroupBox2.TabIndex = 21
        GroupBox2.TabStop = False
        GroupBox2.Text = "Acciones"
        '
        'btnEliminar
        '
        Me.btnEliminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEliminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEliminar.Appearance.Options.UseFont = True
        Me.btnEliminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEliminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEliminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEliminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEliminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnEliminar.Location = New System.Drawing.Point(259, 43)
        Me.btnEliminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEliminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(105, 31)
        Me.btnEliminar.TabIndex = 4
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnModificar
        '
        Me.btnModificar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnModificar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModificar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnModificar.Appearance.Options.UseFont = True
        Me.btnModificar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnModificar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnModificar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnModificar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnModificar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnModificar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnModificar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnModificar.Image = CType(resources.GetObject("btnModificar.Image"), System.Drawing.Image)
        Me.btnModificar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnModificar.Location = New System.Drawing.Point(142, 43)
        Me.btnModificar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnModificar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnModificar.Name = "btnModificar"
        Me.btnModificar.Size = New System.Drawing.Size(95, 31)
        Me.btnModificar.TabIndex = 3
        Me.btnModificar.Text = "Modificar"
        Me.btnModificar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnAgregar
        '
        Me.btnAgregar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnAgregar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnAgregar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnAgregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnAgregar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAgregar.Location = New System.Drawing.Point(26, 43)
        Me.btnAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAgregar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnAgregar.TabIndex = 2
        Me.btnAgregar.Text = "Agregar"
        Me.btnAgregar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(GrpFiltro)
        GroupBox1.Controls.Add(Me.cboVer)
        GroupBox1.Controls.Add(Me.Label2)
        GroupBox1.Controls.Add(Me.txtFiltroNombre)
        GroupBox1.Controls.Add(Me.Label1)
        GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox1.Location = New System.Drawing.Point(12, 12)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(548, 101)
        GroupBox1.TabIndex = 20
        GroupBox1.TabStop = False
        GroupBox1.Text = "Filtro"
        '
        'cboVer
        '
        Me.cboVer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVer.FormattingEnabled = True
        Me.cboVer.Items.AddRange(New Object() {"Todos", "Pagos", "Impagos", "Pendientes", "Finalizados", "Atrasados"})
        Me.cboVer.Location = New System.Drawing.Point(67, 32)
        Me.cboVer.Name = "cboVer"
        Me.cboVer.Size = New System.Drawing.Size(141, 25)
        Me.cboVer.TabIndex = 49
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 15)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Ver"
        '
        'txtFiltroNombre
        '
        Me.txtFiltroNombre.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiltroNombre.Location = New System.Drawing.Point(67, 68)
        Me.txtFiltroNombre.Name = "txtFiltroNombre"
        Me.txtFiltroNombre.Size = New System.Drawing.Size(141, 21)
        Me.txtFiltroNombre.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Paciente"
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.btnFinalizado)
        GroupBox3.Controls.Add(Me.btnPago)
        GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox3.Location = New System.Drawing.Point(663, 560)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(288, 74)
        GroupBox3.TabIndex = 48
        GroupBox3.TabStop = False
        GroupBox3.Text = "Marcar como"
        '
        'btnFinalizado
        '
        Me.btnFinalizado.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnFinalizado.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalizado.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnFinalizado.Appearance.Options.UseFont = True
        Me.btnFinalizado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnFinalizado.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnFinalizado.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnFinalizado.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnFinalizado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnFinalizado.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnFinalizado.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFinalizado.Image = CType(resources.GetObject("btnFinalizado.Image"), System.Drawing.Image)
        Me.btnFinalizado.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnFinalizado.Location = New System.Drawing.Point(161, 26)
        Me.btnFinalizado.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnFinalizado.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFinalizado.Name = "btnFinalizado"
        Me.btnFinalizado.Size = New System.Drawing.Size(105, 31)
        Me.btnFinalizado.TabIndex = 6
        Me.btnFinalizado.Text = "Finalizado"
        Me.btnFinalizado.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnPago
        '
        Me.btnPago.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnPago.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPago.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnPago.Appearance.Options.UseFont = True
        Me.btnPago.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnPago.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnPago.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnPago.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnPago.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnPago.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnPago.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPago.Image = CType(resources.GetObject("btnPago.Image"), System.Drawing.Image)
        Me.btnPago.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnPago.Location = New System.Drawing.Point(28, 26)
        Me.btnPago.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnPago.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPago.Name = "btnPago"
        Me.btnPago.Size = New System.Drawing.Size(105, 31)
        Me.btnPago.TabIndex = 5
        Me.btnPago.Text = "Pago"
        Me.btnPago.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'DGVTrabajos
        '
        Me.DGVTrabajos.AllowUserToAddRows = False
        Me.DGVTrabajos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTrabajos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DGVTrabajos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTrabajos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdTrabajo, Me.idpaciente, Me.Idlaboratorio, Me.IdMoneda, Me.IdOdontologo, Me.DataGridViewTextBoxColumn3, Me.Descripcion, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.Pago, Me.ColOdontologo, Me.Info})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVTrabajos.DefaultCellStyle = DataGridViewCellStyle38
        Me.DGVTrabajos.Location = New System.Drawing.Point(12, 119)
        Me.DGVTrabajos.MultiSelect = False
        Me.DGVTrabajos.Name = "DGVTrabajos"
        Me.DGVTrabajos.ReadOnly = True
        Me.DGVTrabajos.RowHeadersWidth = 20
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black
        Me.DGVTrabajos.RowsDefaultCellStyle = DataGridViewCellStyle39
        Me.DGVTrabajos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVTrabajos.Size = New System.Drawing.Size(939, 435)
        Me.DGVTrabajos.TabIndex = 19
        '
        'IdTrabajo
        '
        Me.IdTrabajo.HeaderText = "IdTrabajo"
        Me.IdTrabajo.Name = "IdTrabajo"
        Me.IdTrabajo.ReadOnly = True
        Me.IdTrabajo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IdTrabajo.Visible = False
        '
        'idpaciente
        '
        Me.idpaciente.HeaderText = "Idpaciente"
        Me.idpaciente.Name = "idpaciente"
        Me.idpaciente.ReadOnly = True
        Me.idpaciente.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.idpaciente.Visible = False
        '
        'Idlaboratorio
        '
        Me.Idlaboratorio.HeaderText = "IdLaboratorio"
        Me.Idlaboratorio.Name = "Idlaboratorio"
        Me.Idlaboratorio.ReadOnly = True
        Me.Idlaboratorio.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Idlaboratorio.Visible = False
        '
        'IdMoneda
        '
        Me.IdMoneda.HeaderText = "IdMoneda"
        Me.IdMoneda.Name = "IdMoneda"
        Me.IdMoneda.ReadOnly = True
        Me.IdMoneda.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IdMoneda.Visible = False
        '
        'IdOdontologo
        '
        Me.IdOdontologo.HeaderText = "IdOdontologo"
        Me.IdOdontologo.Name = "IdOdontologo"
        Me.IdOdontologo.ReadOnly = True
        Me.IdOdontologo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IdOdontologo.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 67.89472!
        Me.DataGridViewTextBoxColumn3.HeaderText = "PACIENTE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'Descripcion
        '
        Me.Descripcion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Descripcion.FillWeight = 90.32359!
        Me.Descripcion.HeaderText = "DESCRIPCIÓN"
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.ReadOnly = True
        Me.Descripcion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.FillWeight = 137.401!
        Me.DataGridViewTextBoxColumn5.HeaderText = "FECHA PROMETIDA"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn2.FillWeight = 64.77988!
        Me.DataGridViewTextBoxColumn2.HeaderText = "ESTADO"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Pago
        '
        Me.Pago.HeaderText = "PAGO"
        Me.Pago.Name = "Pago"
        Me.Pago.ReadOnly = True
        Me.Pago.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColOdontologo
        '
        Me.ColOdontologo.HeaderText = "ODONTOLOGO"
        Me.ColOdontologo.Name = "ColOdontologo"
        Me.ColOdontologo.ReadOnly = True
        Me.ColOdontologo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColOdontologo.Visible = False
        '
        'Info
        '
        Me.Info.HeaderText = "INFO"
        Me.Info.Image = CType(resources.GetObject("Info.Image"), System.Drawing.Image)
        Me.Info.Name = "Info"
        Me.Info.ReadOnly = True
        Me.Info.Width = 35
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
        GrpFiltro.Location = New System.Drawing.Point(214, 24)
        GrpFiltro.Name = "GrpFiltro"
        GrpFiltro.Size = New System.Drawing.Size(328, 65)
        GrpFiltro.TabIndex = 49
        GrpFiltro.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(166, 31)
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
        Me.DtpFechaHasta.Location = New System.Drawing.Point(209, 26)
        Me.DtpFechaHasta.Name = "DtpFechaHasta"
        Me.DtpFechaHasta.Size = New System.Drawing.Size(101, 25)
        Me.DtpFechaHasta.TabIndex = 42
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(12, 31)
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
        Me.DtpFechaDesde.Location = New System.Drawing.Point(57, 26)
        Me.DtpFechaDesde.Name = "DtpFechaDesde"
        Me.DtpFechaDesde.Size = New System.Drawing.Size(101, 25)
        Me.DtpFechaDesde.TabIndex = 41
        '
        'IUTrabajosLaboratorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(Me.DGVTrabajos)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUTrabajosLaboratorio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IUTrabajosLaboratorio"
        GroupBox2.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox3.ResumeLayout(False)
        CType(Me.DGVTrabajos, System.ComponentModel.ISupportInitialize).EndInit()
        GrpFiltro.ResumeLayout(False)
        GrpFiltro.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGVTrabajos As System.Windows.Forms.DataGridView
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnModificar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFiltroNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPago As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFinalizado As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboVer As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IdTrabajo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idpaciente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Idlaboratorio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdMoneda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdOdontologo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColOdontologo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Info As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ChkFiltro As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaDesde As System.Windows.Forms.DateTimePicker
End Class
