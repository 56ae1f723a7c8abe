Partial Class IUConfiguracion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUConfiguracion))
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim GBOdontologos As System.Windows.Forms.GroupBox
        Dim GBUsuarios As System.Windows.Forms.GroupBox
        Dim GBHorarios As System.Windows.Forms.GroupBox
        Dim GBComvenios As System.Windows.Forms.GroupBox
        Dim GBEspecialidades As System.Windows.Forms.GroupBox
        Dim GBLaboratorios As System.Windows.Forms.GroupBox
        Me.btnOdontologoModificar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdontologoEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdontologoAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboOdontologoClinicas = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboOdontologos = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtOdontologoMail = New System.Windows.Forms.TextBox()
        Me.txtOdontologoPassword = New System.Windows.Forms.TextBox()
        Me.txtOdontologoUsuario = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtOdontologoApellido = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtOdontologoNombre = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnUsuarioModificar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUsuarioEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUsuarioAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.cboUsuarioTipoUsuario = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboUsuarioClinicas = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboUsuarios = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtUsuarioPassword = New System.Windows.Forms.TextBox()
        Me.txtUsuarioNombre = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.dgvHorariosOdontologos = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiaOculto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtHorarioHasta = New System.Windows.Forms.MaskedTextBox()
        Me.txtHorarioDesde = New System.Windows.Forms.MaskedTextBox()
        Me.btnHorariosModificar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHorariosEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHorariosAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.cboHorariosDia = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboHorariosOdontolgos = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnModificarConvenio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnConvenioEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnConvenioAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboConvenios = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtConvenioContacto = New System.Windows.Forms.TextBox()
        Me.txtConvenioNombre = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnEspecialidadModificar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEspecialidadEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEspecialidadAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboEspecialidades = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEspecialidadNombre = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtObservacionesLaboratorio = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtMailLaboratorio = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtDireccionLaboratorio = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cboLaboratorios = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtTelefonoLaboratorio = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtContactoLaboratorio = New System.Windows.Forms.TextBox()
        Me.txtNombreLaboratorio = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.btnModoficarLaboratorio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarLaboratorio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarLaboratorio = New DevExpress.XtraEditors.SimpleButton()
        GBOdontologos = New System.Windows.Forms.GroupBox()
        GBUsuarios = New System.Windows.Forms.GroupBox()
        GBHorarios = New System.Windows.Forms.GroupBox()
        GBComvenios = New System.Windows.Forms.GroupBox()
        GBEspecialidades = New System.Windows.Forms.GroupBox()
        GBLaboratorios = New System.Windows.Forms.GroupBox()
        GBOdontologos.SuspendLayout()
        GBUsuarios.SuspendLayout()
        GBHorarios.SuspendLayout()
        CType(Me.dgvHorariosOdontologos, System.ComponentModel.ISupportInitialize).BeginInit()
        GBComvenios.SuspendLayout()
        GBEspecialidades.SuspendLayout()
        GBLaboratorios.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBOdontologos
        '
        GBOdontologos.Controls.Add(Me.btnOdontologoModificar)
        GBOdontologos.Controls.Add(Me.btnOdontologoEliminar)
        GBOdontologos.Controls.Add(Me.btnOdontologoAgregar)
        GBOdontologos.Controls.Add(Me.Label5)
        GBOdontologos.Controls.Add(Me.Label2)
        GBOdontologos.Controls.Add(Me.cboOdontologoClinicas)
        GBOdontologos.Controls.Add(Me.Label1)
        GBOdontologos.Controls.Add(Me.Label4)
        GBOdontologos.Controls.Add(Me.cboOdontologos)
        GBOdontologos.Controls.Add(Me.Label17)
        GBOdontologos.Controls.Add(Me.Label18)
        GBOdontologos.Controls.Add(Me.Label19)
        GBOdontologos.Controls.Add(Me.txtOdontologoMail)
        GBOdontologos.Controls.Add(Me.txtOdontologoPassword)
        GBOdontologos.Controls.Add(Me.txtOdontologoUsuario)
        GBOdontologos.Controls.Add(Me.Label12)
        GBOdontologos.Controls.Add(Me.Label13)
        GBOdontologos.Controls.Add(Me.txtOdontologoApellido)
        GBOdontologos.Controls.Add(Me.Label14)
        GBOdontologos.Controls.Add(Me.txtOdontologoNombre)
        GBOdontologos.Controls.Add(Me.Label21)
        GBOdontologos.Controls.Add(Me.Label24)
        GBOdontologos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GBOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBOdontologos.ForeColor = System.Drawing.Color.SteelBlue
        GBOdontologos.Location = New System.Drawing.Point(1, 1)
        GBOdontologos.Name = "GBOdontologos"
        GBOdontologos.Size = New System.Drawing.Size(313, 344)
        GBOdontologos.TabIndex = 0
        GBOdontologos.TabStop = False
        GBOdontologos.Text = "Odontólogo y usuario"
        GBOdontologos.Visible = False
        '
        'btnOdontologoModificar
        '
        Me.btnOdontologoModificar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnOdontologoModificar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOdontologoModificar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnOdontologoModificar.Appearance.Options.UseFont = True
        Me.btnOdontologoModificar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnOdontologoModificar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnOdontologoModificar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnOdontologoModificar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnOdontologoModificar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnOdontologoModificar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnOdontologoModificar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOdontologoModificar.Image = CType(resources.GetObject("btnOdontologoModificar.Image"), System.Drawing.Image)
        Me.btnOdontologoModificar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnOdontologoModificar.Location = New System.Drawing.Point(103, 299)
        Me.btnOdontologoModificar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnOdontologoModificar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOdontologoModificar.Name = "btnOdontologoModificar"
        Me.btnOdontologoModificar.Size = New System.Drawing.Size(95, 31)
        Me.btnOdontologoModificar.TabIndex = 8
        Me.btnOdontologoModificar.Text = "Modificar"
        Me.btnOdontologoModificar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnOdontologoEliminar
        '
        Me.btnOdontologoEliminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnOdontologoEliminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOdontologoEliminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnOdontologoEliminar.Appearance.Options.UseFont = True
        Me.btnOdontologoEliminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnOdontologoEliminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnOdontologoEliminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnOdontologoEliminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnOdontologoEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnOdontologoEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnOdontologoEliminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOdontologoEliminar.Image = CType(resources.GetObject("btnOdontologoEliminar.Image"), System.Drawing.Image)
        Me.btnOdontologoEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnOdontologoEliminar.Location = New System.Drawing.Point(202, 299)
        Me.btnOdontologoEliminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnOdontologoEliminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOdontologoEliminar.Name = "btnOdontologoEliminar"
        Me.btnOdontologoEliminar.Size = New System.Drawing.Size(105, 31)
        Me.btnOdontologoEliminar.TabIndex = 9
        Me.btnOdontologoEliminar.Text = "Eliminar"
        Me.btnOdontologoEliminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnOdontologoAgregar
        '
        Me.btnOdontologoAgregar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnOdontologoAgregar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOdontologoAgregar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnOdontologoAgregar.Appearance.Options.UseFont = True
        Me.btnOdontologoAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnOdontologoAgregar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnOdontologoAgregar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnOdontologoAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnOdontologoAgregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnOdontologoAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnOdontologoAgregar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOdontologoAgregar.Image = CType(resources.GetObject("btnOdontologoAgregar.Image"), System.Drawing.Image)
        Me.btnOdontologoAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnOdontologoAgregar.Location = New System.Drawing.Point(4, 299)
        Me.btnOdontologoAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnOdontologoAgregar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOdontologoAgregar.Name = "btnOdontologoAgregar"
        Me.btnOdontologoAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnOdontologoAgregar.TabIndex = 7
        Me.btnOdontologoAgregar.Text = "Agregar"
        Me.btnOdontologoAgregar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkRed
        Me.Label5.Location = New System.Drawing.Point(21, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 15)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "*"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(21, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 15)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "*"
        '
        'cboOdontologoClinicas
        '
        Me.cboOdontologoClinicas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOdontologoClinicas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologoClinicas.FormattingEnabled = True
        Me.cboOdontologoClinicas.Location = New System.Drawing.Point(97, 228)
        Me.cboOdontologoClinicas.Name = "cboOdontologoClinicas"
        Me.cboOdontologoClinicas.Size = New System.Drawing.Size(186, 25)
        Me.cboOdontologoClinicas.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(38, 233)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Clinica"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 35)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 19)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOdontologos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOdontologos.BackColor = System.Drawing.Color.White
        Me.cboOdontologos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologos.ForeColor = System.Drawing.Color.Black
        Me.cboOdontologos.FormattingEnabled = True
        Me.cboOdontologos.Location = New System.Drawing.Point(97, 32)
        Me.cboOdontologos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(186, 26)
        Me.cboOdontologos.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkRed
        Me.Label17.Location = New System.Drawing.Point(21, 174)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 15)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "*"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkRed
        Me.Label18.Location = New System.Drawing.Point(21, 233)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 15)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "*"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkRed
        Me.Label19.Location = New System.Drawing.Point(21, 205)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 15)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "*"
        '
        'txtOdontologoMail
        '
        Me.txtOdontologoMail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdontologoMail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOdontologoMail.Location = New System.Drawing.Point(97, 136)
        Me.txtOdontologoMail.Name = "txtOdontologoMail"
        Me.txtOdontologoMail.Size = New System.Drawing.Size(186, 25)
        Me.txtOdontologoMail.TabIndex = 3
        '
        'txtOdontologoPassword
        '
        Me.txtOdontologoPassword.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdontologoPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOdontologoPassword.Location = New System.Drawing.Point(97, 197)
        Me.txtOdontologoPassword.Name = "txtOdontologoPassword"
        Me.txtOdontologoPassword.Size = New System.Drawing.Size(186, 25)
        Me.txtOdontologoPassword.TabIndex = 5
        '
        'txtOdontologoUsuario
        '
        Me.txtOdontologoUsuario.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdontologoUsuario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOdontologoUsuario.Location = New System.Drawing.Point(97, 167)
        Me.txtOdontologoUsuario.Name = "txtOdontologoUsuario"
        Me.txtOdontologoUsuario.Size = New System.Drawing.Size(186, 25)
        Me.txtOdontologoUsuario.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(38, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Nombre"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(38, 141)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 15)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Mail"
        '
        'txtOdontologoApellido
        '
        Me.txtOdontologoApellido.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdontologoApellido.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOdontologoApellido.Location = New System.Drawing.Point(97, 106)
        Me.txtOdontologoApellido.Name = "txtOdontologoApellido"
        Me.txtOdontologoApellido.Size = New System.Drawing.Size(186, 25)
        Me.txtOdontologoApellido.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(38, 202)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 15)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Password"
        '
        'txtOdontologoNombre
        '
        Me.txtOdontologoNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdontologoNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOdontologoNombre.Location = New System.Drawing.Point(97, 75)
        Me.txtOdontologoNombre.Name = "txtOdontologoNombre"
        Me.txtOdontologoNombre.Size = New System.Drawing.Size(186, 25)
        Me.txtOdontologoNombre.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(38, 172)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 15)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Usuario"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(38, 111)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 15)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Apellido"
        '
        'GBUsuarios
        '
        GBUsuarios.Controls.Add(Me.btnUsuarioModificar)
        GBUsuarios.Controls.Add(Me.btnUsuarioEliminar)
        GBUsuarios.Controls.Add(Me.btnUsuarioAgregar)
        GBUsuarios.Controls.Add(Me.cboUsuarioTipoUsuario)
        GBUsuarios.Controls.Add(Me.Label6)
        GBUsuarios.Controls.Add(Me.Label7)
        GBUsuarios.Controls.Add(Me.cboUsuarioClinicas)
        GBUsuarios.Controls.Add(Me.Label9)
        GBUsuarios.Controls.Add(Me.Label10)
        GBUsuarios.Controls.Add(Me.cboUsuarios)
        GBUsuarios.Controls.Add(Me.Label11)
        GBUsuarios.Controls.Add(Me.Label15)
        GBUsuarios.Controls.Add(Me.Label16)
        GBUsuarios.Controls.Add(Me.txtUsuarioPassword)
        GBUsuarios.Controls.Add(Me.txtUsuarioNombre)
        GBUsuarios.Controls.Add(Me.Label23)
        GBUsuarios.Controls.Add(Me.Label25)
        GBUsuarios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GBUsuarios.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBUsuarios.ForeColor = System.Drawing.Color.SteelBlue
        GBUsuarios.Location = New System.Drawing.Point(1, 351)
        GBUsuarios.Name = "GBUsuarios"
        GBUsuarios.Size = New System.Drawing.Size(332, 344)
        GBUsuarios.TabIndex = 1
        GBUsuarios.TabStop = False
        GBUsuarios.Text = "Usuarios"
        GBUsuarios.Visible = False
        '
        'btnUsuarioModificar
        '
        Me.btnUsuarioModificar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnUsuarioModificar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsuarioModificar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnUsuarioModificar.Appearance.Options.UseFont = True
        Me.btnUsuarioModificar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnUsuarioModificar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnUsuarioModificar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnUsuarioModificar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnUsuarioModificar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnUsuarioModificar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnUsuarioModificar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUsuarioModificar.Image = CType(resources.GetObject("btnUsuarioModificar.Image"), System.Drawing.Image)
        Me.btnUsuarioModificar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnUsuarioModificar.Location = New System.Drawing.Point(104, 231)
        Me.btnUsuarioModificar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnUsuarioModificar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUsuarioModificar.Name = "btnUsuarioModificar"
        Me.btnUsuarioModificar.Size = New System.Drawing.Size(95, 31)
        Me.btnUsuarioModificar.TabIndex = 7
        Me.btnUsuarioModificar.Text = "Modificar"
        Me.btnUsuarioModificar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnUsuarioEliminar
        '
        Me.btnUsuarioEliminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnUsuarioEliminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsuarioEliminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnUsuarioEliminar.Appearance.Options.UseFont = True
        Me.btnUsuarioEliminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnUsuarioEliminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnUsuarioEliminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnUsuarioEliminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnUsuarioEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnUsuarioEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnUsuarioEliminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUsuarioEliminar.Image = CType(resources.GetObject("btnUsuarioEliminar.Image"), System.Drawing.Image)
        Me.btnUsuarioEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnUsuarioEliminar.Location = New System.Drawing.Point(203, 231)
        Me.btnUsuarioEliminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnUsuarioEliminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUsuarioEliminar.Name = "btnUsuarioEliminar"
        Me.btnUsuarioEliminar.Size = New System.Drawing.Size(105, 31)
        Me.btnUsuarioEliminar.TabIndex = 8
        Me.btnUsuarioEliminar.Text = "Eliminar"
        Me.btnUsuarioEliminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnUsuarioAgregar
        '
        Me.btnUsuarioAgregar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnUsuarioAgregar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsuarioAgregar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnUsuarioAgregar.Appearance.Options.UseFont = True
        Me.btnUsuarioAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnUsuarioAgregar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnUsuarioAgregar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnUsuarioAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnUsuarioAgregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnUsuarioAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnUsuarioAgregar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnUsuarioAgregar.Image = CType(resources.GetObject("btnUsuarioAgregar.Image"), System.Drawing.Image)
        Me.btnUsuarioAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnUsuarioAgregar.Location = New System.Drawing.Point(5, 231)
        Me.btnUsuarioAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnUsuarioAgregar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUsuarioAgregar.Name = "btnUsuarioAgregar"
        Me.btnUsuarioAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnUsuarioAgregar.TabIndex = 6
        Me.btnUsuarioAgregar.Text = "Agregar"
        Me.btnUsuarioAgregar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboUsuarioTipoUsuario
        '
        Me.cboUsuarioTipoUsuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUsuarioTipoUsuario.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUsuarioTipoUsuario.FormattingEnabled = True
        Me.cboUsuarioTipoUsuario.Location = New System.Drawing.Point(102, 162)
        Me.cboUsuarioTipoUsuario.Name = "cboUsuarioTipoUsuario"
        Me.cboUsuarioTipoUsuario.Size = New System.Drawing.Size(186, 25)
        Me.cboUsuarioTipoUsuario.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(41, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 15)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Tipo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Location = New System.Drawing.Point(26, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 15)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "*"
        '
        'cboUsuarioClinicas
        '
        Me.cboUsuarioClinicas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUsuarioClinicas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUsuarioClinicas.FormattingEnabled = True
        Me.cboUsuarioClinicas.Location = New System.Drawing.Point(102, 131)
        Me.cboUsuarioClinicas.Name = "cboUsuarioClinicas"
        Me.cboUsuarioClinicas.Size = New System.Drawing.Size(186, 25)
        Me.cboUsuarioClinicas.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(41, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 15)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Clínica"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 32)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 19)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Usuarios"
        '
        'cboUsuarios
        '
        Me.cboUsuarios.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboUsuarios.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUsuarios.BackColor = System.Drawing.Color.White
        Me.cboUsuarios.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUsuarios.ForeColor = System.Drawing.Color.Black
        Me.cboUsuarios.FormattingEnabled = True
        Me.cboUsuarios.Location = New System.Drawing.Point(102, 29)
        Me.cboUsuarios.Margin = New System.Windows.Forms.Padding(2)
        Me.cboUsuarios.Name = "cboUsuarios"
        Me.cboUsuarios.Size = New System.Drawing.Size(186, 26)
        Me.cboUsuarios.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkRed
        Me.Label11.Location = New System.Drawing.Point(26, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 15)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkRed
        Me.Label15.Location = New System.Drawing.Point(26, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 15)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkRed
        Me.Label16.Location = New System.Drawing.Point(26, 107)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 15)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "*"
        '
        'txtUsuarioPassword
        '
        Me.txtUsuarioPassword.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuarioPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtUsuarioPassword.Location = New System.Drawing.Point(102, 100)
        Me.txtUsuarioPassword.Name = "txtUsuarioPassword"
        Me.txtUsuarioPassword.Size = New System.Drawing.Size(186, 25)
        Me.txtUsuarioPassword.TabIndex = 3
        '
        'txtUsuarioNombre
        '
        Me.txtUsuarioNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuarioNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtUsuarioNombre.Location = New System.Drawing.Point(102, 70)
        Me.txtUsuarioNombre.Name = "txtUsuarioNombre"
        Me.txtUsuarioNombre.Size = New System.Drawing.Size(186, 25)
        Me.txtUsuarioNombre.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(41, 105)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 15)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Password"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(41, 75)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 15)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Usuario"
        '
        'GBHorarios
        '
        GBHorarios.Controls.Add(Me.dgvHorariosOdontologos)
        GBHorarios.Controls.Add(Me.txtHorarioHasta)
        GBHorarios.Controls.Add(Me.txtHorarioDesde)
        GBHorarios.Controls.Add(Me.btnHorariosModificar)
        GBHorarios.Controls.Add(Me.btnHorariosEliminar)
        GBHorarios.Controls.Add(Me.btnHorariosAgregar)
        GBHorarios.Controls.Add(Me.cboHorariosDia)
        GBHorarios.Controls.Add(Me.Label20)
        GBHorarios.Controls.Add(Me.Label22)
        GBHorarios.Controls.Add(Me.cboHorariosOdontolgos)
        GBHorarios.Controls.Add(Me.Label31)
        GBHorarios.Controls.Add(Me.Label32)
        GBHorarios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GBHorarios.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBHorarios.ForeColor = System.Drawing.Color.SteelBlue
        GBHorarios.Location = New System.Drawing.Point(320, 1)
        GBHorarios.Name = "GBHorarios"
        GBHorarios.Size = New System.Drawing.Size(332, 344)
        GBHorarios.TabIndex = 2
        GBHorarios.TabStop = False
        GBHorarios.Text = "Horarios del odontólogo"
        GBHorarios.Visible = False
        '
        'dgvHorariosOdontologos
        '
        Me.dgvHorariosOdontologos.AllowUserToAddRows = False
        Me.dgvHorariosOdontologos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvHorariosOdontologos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgvHorariosOdontologos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHorariosOdontologos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column6, Me.Column7, Me.Column8, Me.DiaOculto})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvHorariosOdontologos.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgvHorariosOdontologos.Location = New System.Drawing.Point(20, 135)
        Me.dgvHorariosOdontologos.MultiSelect = False
        Me.dgvHorariosOdontologos.Name = "dgvHorariosOdontologos"
        Me.dgvHorariosOdontologos.ReadOnly = True
        Me.dgvHorariosOdontologos.RowHeadersVisible = False
        Me.dgvHorariosOdontologos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHorariosOdontologos.Size = New System.Drawing.Size(273, 160)
        Me.dgvHorariosOdontologos.TabIndex = 4
        '
        'Column10
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column10.HeaderText = "IdHorario"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Visible = False
        Me.Column10.Width = 65
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column6.HeaderText = "Día"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column7
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column7.HeaderText = "Desde"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 80
        '
        'Column8
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column8.HeaderText = "Hasta"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 75
        '
        'DiaOculto
        '
        Me.DiaOculto.HeaderText = "DiaOculto"
        Me.DiaOculto.Name = "DiaOculto"
        Me.DiaOculto.ReadOnly = True
        Me.DiaOculto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DiaOculto.Visible = False
        '
        'txtHorarioHasta
        '
        Me.txtHorarioHasta.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorarioHasta.Location = New System.Drawing.Point(191, 106)
        Me.txtHorarioHasta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHorarioHasta.Mask = "00:00"
        Me.txtHorarioHasta.Name = "txtHorarioHasta"
        Me.txtHorarioHasta.Size = New System.Drawing.Size(42, 24)
        Me.txtHorarioHasta.TabIndex = 3
        '
        'txtHorarioDesde
        '
        Me.txtHorarioDesde.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorarioDesde.Location = New System.Drawing.Point(92, 106)
        Me.txtHorarioDesde.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHorarioDesde.Mask = "00:00"
        Me.txtHorarioDesde.Name = "txtHorarioDesde"
        Me.txtHorarioDesde.Size = New System.Drawing.Size(42, 24)
        Me.txtHorarioDesde.TabIndex = 2
        '
        'btnHorariosModificar
        '
        Me.btnHorariosModificar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnHorariosModificar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorariosModificar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnHorariosModificar.Appearance.Options.UseFont = True
        Me.btnHorariosModificar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnHorariosModificar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnHorariosModificar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnHorariosModificar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnHorariosModificar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnHorariosModificar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnHorariosModificar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnHorariosModificar.Image = CType(resources.GetObject("btnHorariosModificar.Image"), System.Drawing.Image)
        Me.btnHorariosModificar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnHorariosModificar.Location = New System.Drawing.Point(105, 300)
        Me.btnHorariosModificar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnHorariosModificar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnHorariosModificar.Name = "btnHorariosModificar"
        Me.btnHorariosModificar.Size = New System.Drawing.Size(95, 31)
        Me.btnHorariosModificar.TabIndex = 6
        Me.btnHorariosModificar.Text = "Modificar"
        Me.btnHorariosModificar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnHorariosEliminar
        '
        Me.btnHorariosEliminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnHorariosEliminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorariosEliminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnHorariosEliminar.Appearance.Options.UseFont = True
        Me.btnHorariosEliminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnHorariosEliminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnHorariosEliminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnHorariosEliminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnHorariosEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnHorariosEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnHorariosEliminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnHorariosEliminar.Image = CType(resources.GetObject("btnHorariosEliminar.Image"), System.Drawing.Image)
        Me.btnHorariosEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnHorariosEliminar.Location = New System.Drawing.Point(204, 300)
        Me.btnHorariosEliminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnHorariosEliminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnHorariosEliminar.Name = "btnHorariosEliminar"
        Me.btnHorariosEliminar.Size = New System.Drawing.Size(105, 31)
        Me.btnHorariosEliminar.TabIndex = 7
        Me.btnHorariosEliminar.Text = "Eliminar"
        Me.btnHorariosEliminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnHorariosAgregar
        '
        Me.btnHorariosAgregar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnHorariosAgregar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorariosAgregar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnHorariosAgregar.Appearance.Options.UseFont = True
        Me.btnHorariosAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnHorariosAgregar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnHorariosAgregar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnHorariosAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnHorariosAgregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnHorariosAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnHorariosAgregar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnHorariosAgregar.Image = CType(resources.GetObject("btnHorariosAgregar.Image"), System.Drawing.Image)
        Me.btnHorariosAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnHorariosAgregar.Location = New System.Drawing.Point(6, 300)
        Me.btnHorariosAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnHorariosAgregar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnHorariosAgregar.Name = "btnHorariosAgregar"
        Me.btnHorariosAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnHorariosAgregar.TabIndex = 5
        Me.btnHorariosAgregar.Text = "Agregar"
        Me.btnHorariosAgregar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboHorariosDia
        '
        Me.cboHorariosDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHorariosDia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHorariosDia.FormattingEnabled = True
        Me.cboHorariosDia.Location = New System.Drawing.Point(92, 72)
        Me.cboHorariosDia.Name = "cboHorariosDia"
        Me.cboHorariosDia.Size = New System.Drawing.Size(186, 25)
        Me.cboHorariosDia.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(49, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 15)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Día"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 35)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 19)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Odontólogo"
        '
        'cboHorariosOdontolgos
        '
        Me.cboHorariosOdontolgos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboHorariosOdontolgos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHorariosOdontolgos.BackColor = System.Drawing.Color.White
        Me.cboHorariosOdontolgos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHorariosOdontolgos.ForeColor = System.Drawing.Color.Black
        Me.cboHorariosOdontolgos.FormattingEnabled = True
        Me.cboHorariosOdontolgos.Location = New System.Drawing.Point(92, 32)
        Me.cboHorariosOdontolgos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboHorariosOdontolgos.Name = "cboHorariosOdontolgos"
        Me.cboHorariosOdontolgos.Size = New System.Drawing.Size(186, 26)
        Me.cboHorariosOdontolgos.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(149, 111)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 15)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Hasta"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(49, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 15)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Desde"
        '
        'GBComvenios
        '
        GBComvenios.Controls.Add(Me.btnModificarConvenio)
        GBComvenios.Controls.Add(Me.btnConvenioEliminar)
        GBComvenios.Controls.Add(Me.btnConvenioAgregar)
        GBComvenios.Controls.Add(Me.Label27)
        GBComvenios.Controls.Add(Me.cboConvenios)
        GBComvenios.Controls.Add(Me.Label28)
        GBComvenios.Controls.Add(Me.txtConvenioContacto)
        GBComvenios.Controls.Add(Me.txtConvenioNombre)
        GBComvenios.Controls.Add(Me.Label33)
        GBComvenios.Controls.Add(Me.Label34)
        GBComvenios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GBComvenios.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBComvenios.ForeColor = System.Drawing.Color.SteelBlue
        GBComvenios.Location = New System.Drawing.Point(320, 351)
        GBComvenios.Name = "GBComvenios"
        GBComvenios.Size = New System.Drawing.Size(332, 344)
        GBComvenios.TabIndex = 3
        GBComvenios.TabStop = False
        GBComvenios.Text = "Convenios"
        GBComvenios.Visible = False
        '
        'btnModificarConvenio
        '
        Me.btnModificarConvenio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnModificarConvenio.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModificarConvenio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnModificarConvenio.Appearance.Options.UseFont = True
        Me.btnModificarConvenio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnModificarConvenio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnModificarConvenio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnModificarConvenio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnModificarConvenio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnModificarConvenio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnModificarConvenio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnModificarConvenio.Image = CType(resources.GetObject("btnModificarConvenio.Image"), System.Drawing.Image)
        Me.btnModificarConvenio.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnModificarConvenio.Location = New System.Drawing.Point(104, 231)
        Me.btnModificarConvenio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnModificarConvenio.Margin = New System.Windows.Forms.Padding(2)
        Me.btnModificarConvenio.Name = "btnModificarConvenio"
        Me.btnModificarConvenio.Size = New System.Drawing.Size(95, 31)
        Me.btnModificarConvenio.TabIndex = 4
        Me.btnModificarConvenio.Text = "Modificar"
        Me.btnModificarConvenio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnConvenioEliminar
        '
        Me.btnConvenioEliminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnConvenioEliminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvenioEliminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnConvenioEliminar.Appearance.Options.UseFont = True
        Me.btnConvenioEliminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnConvenioEliminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnConvenioEliminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnConvenioEliminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnConvenioEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnConvenioEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnConvenioEliminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnConvenioEliminar.Image = CType(resources.GetObject("btnConvenioEliminar.Image"), System.Drawing.Image)
        Me.btnConvenioEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnConvenioEliminar.Location = New System.Drawing.Point(203, 231)
        Me.btnConvenioEliminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnConvenioEliminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConvenioEliminar.Name = "btnConvenioEliminar"
        Me.btnConvenioEliminar.Size = New System.Drawing.Size(105, 31)
        Me.btnConvenioEliminar.TabIndex = 5
        Me.btnConvenioEliminar.Text = "Eliminar"
        Me.btnConvenioEliminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnConvenioAgregar
        '
        Me.btnConvenioAgregar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnConvenioAgregar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvenioAgregar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnConvenioAgregar.Appearance.Options.UseFont = True
        Me.btnConvenioAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnConvenioAgregar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnConvenioAgregar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnConvenioAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnConvenioAgregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnConvenioAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnConvenioAgregar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnConvenioAgregar.Image = CType(resources.GetObject("btnConvenioAgregar.Image"), System.Drawing.Image)
        Me.btnConvenioAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnConvenioAgregar.Location = New System.Drawing.Point(5, 231)
        Me.btnConvenioAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnConvenioAgregar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConvenioAgregar.Name = "btnConvenioAgregar"
        Me.btnConvenioAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnConvenioAgregar.TabIndex = 3
        Me.btnConvenioAgregar.Text = "Agregar"
        Me.btnConvenioAgregar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 32)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 19)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "Convenios"
        '
        'cboConvenios
        '
        Me.cboConvenios.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConvenios.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConvenios.BackColor = System.Drawing.Color.White
        Me.cboConvenios.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConvenios.ForeColor = System.Drawing.Color.Black
        Me.cboConvenios.FormattingEnabled = True
        Me.cboConvenios.Location = New System.Drawing.Point(100, 29)
        Me.cboConvenios.Margin = New System.Windows.Forms.Padding(2)
        Me.cboConvenios.Name = "cboConvenios"
        Me.cboConvenios.Size = New System.Drawing.Size(186, 26)
        Me.cboConvenios.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkRed
        Me.Label28.Location = New System.Drawing.Point(24, 76)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 15)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "*"
        '
        'txtConvenioContacto
        '
        Me.txtConvenioContacto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvenioContacto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtConvenioContacto.Location = New System.Drawing.Point(100, 100)
        Me.txtConvenioContacto.Name = "txtConvenioContacto"
        Me.txtConvenioContacto.Size = New System.Drawing.Size(186, 25)
        Me.txtConvenioContacto.TabIndex = 2
        '
        'txtConvenioNombre
        '
        Me.txtConvenioNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvenioNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtConvenioNombre.Location = New System.Drawing.Point(100, 70)
        Me.txtConvenioNombre.Name = "txtConvenioNombre"
        Me.txtConvenioNombre.Size = New System.Drawing.Size(186, 25)
        Me.txtConvenioNombre.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(39, 105)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 15)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "Contacto"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(39, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(49, 15)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Nombre"
        '
        'GBEspecialidades
        '
        GBEspecialidades.Controls.Add(Me.btnEspecialidadModificar)
        GBEspecialidades.Controls.Add(Me.btnEspecialidadEliminar)
        GBEspecialidades.Controls.Add(Me.btnEspecialidadAgregar)
        GBEspecialidades.Controls.Add(Me.Label3)
        GBEspecialidades.Controls.Add(Me.cboEspecialidades)
        GBEspecialidades.Controls.Add(Me.Label8)
        GBEspecialidades.Controls.Add(Me.txtEspecialidadNombre)
        GBEspecialidades.Controls.Add(Me.Label29)
        GBEspecialidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GBEspecialidades.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBEspecialidades.ForeColor = System.Drawing.Color.SteelBlue
        GBEspecialidades.Location = New System.Drawing.Point(639, 351)
        GBEspecialidades.Name = "GBEspecialidades"
        GBEspecialidades.Size = New System.Drawing.Size(332, 344)
        GBEspecialidades.TabIndex = 4
        GBEspecialidades.TabStop = False
        GBEspecialidades.Text = "Especialidades"
        GBEspecialidades.Visible = False
        '
        'btnEspecialidadModificar
        '
        Me.btnEspecialidadModificar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEspecialidadModificar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEspecialidadModificar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEspecialidadModificar.Appearance.Options.UseFont = True
        Me.btnEspecialidadModificar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEspecialidadModificar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEspecialidadModificar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEspecialidadModificar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEspecialidadModificar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEspecialidadModificar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEspecialidadModificar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEspecialidadModificar.Image = CType(resources.GetObject("btnEspecialidadModificar.Image"), System.Drawing.Image)
        Me.btnEspecialidadModificar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnEspecialidadModificar.Location = New System.Drawing.Point(105, 231)
        Me.btnEspecialidadModificar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEspecialidadModificar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEspecialidadModificar.Name = "btnEspecialidadModificar"
        Me.btnEspecialidadModificar.Size = New System.Drawing.Size(95, 31)
        Me.btnEspecialidadModificar.TabIndex = 3
        Me.btnEspecialidadModificar.Text = "Modificar"
        Me.btnEspecialidadModificar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEspecialidadEliminar
        '
        Me.btnEspecialidadEliminar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEspecialidadEliminar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEspecialidadEliminar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEspecialidadEliminar.Appearance.Options.UseFont = True
        Me.btnEspecialidadEliminar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEspecialidadEliminar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEspecialidadEliminar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEspecialidadEliminar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEspecialidadEliminar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEspecialidadEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEspecialidadEliminar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEspecialidadEliminar.Image = CType(resources.GetObject("btnEspecialidadEliminar.Image"), System.Drawing.Image)
        Me.btnEspecialidadEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnEspecialidadEliminar.Location = New System.Drawing.Point(204, 231)
        Me.btnEspecialidadEliminar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEspecialidadEliminar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEspecialidadEliminar.Name = "btnEspecialidadEliminar"
        Me.btnEspecialidadEliminar.Size = New System.Drawing.Size(105, 31)
        Me.btnEspecialidadEliminar.TabIndex = 4
        Me.btnEspecialidadEliminar.Text = "Eliminar"
        Me.btnEspecialidadEliminar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEspecialidadAgregar
        '
        Me.btnEspecialidadAgregar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEspecialidadAgregar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEspecialidadAgregar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEspecialidadAgregar.Appearance.Options.UseFont = True
        Me.btnEspecialidadAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEspecialidadAgregar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEspecialidadAgregar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEspecialidadAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEspecialidadAgregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEspecialidadAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEspecialidadAgregar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEspecialidadAgregar.Image = CType(resources.GetObject("btnEspecialidadAgregar.Image"), System.Drawing.Image)
        Me.btnEspecialidadAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnEspecialidadAgregar.Location = New System.Drawing.Point(6, 231)
        Me.btnEspecialidadAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEspecialidadAgregar.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEspecialidadAgregar.Name = "btnEspecialidadAgregar"
        Me.btnEspecialidadAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnEspecialidadAgregar.TabIndex = 2
        Me.btnEspecialidadAgregar.Text = "Agregar"
        Me.btnEspecialidadAgregar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 32)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 19)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Especialidades"
        '
        'cboEspecialidades
        '
        Me.cboEspecialidades.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEspecialidades.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEspecialidades.BackColor = System.Drawing.Color.White
        Me.cboEspecialidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEspecialidades.ForeColor = System.Drawing.Color.Black
        Me.cboEspecialidades.FormattingEnabled = True
        Me.cboEspecialidades.Location = New System.Drawing.Point(109, 28)
        Me.cboEspecialidades.Margin = New System.Windows.Forms.Padding(2)
        Me.cboEspecialidades.Name = "cboEspecialidades"
        Me.cboEspecialidades.Size = New System.Drawing.Size(186, 26)
        Me.cboEspecialidades.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(37, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 15)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "*"
        '
        'txtEspecialidadNombre
        '
        Me.txtEspecialidadNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEspecialidadNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtEspecialidadNombre.Location = New System.Drawing.Point(109, 72)
        Me.txtEspecialidadNombre.Name = "txtEspecialidadNombre"
        Me.txtEspecialidadNombre.Size = New System.Drawing.Size(186, 25)
        Me.txtEspecialidadNombre.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(48, 77)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 15)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Nombre"
        '
        'GBLaboratorios
        '
        GBLaboratorios.Controls.Add(Me.txtObservacionesLaboratorio)
        GBLaboratorios.Controls.Add(Me.Label40)
        GBLaboratorios.Controls.Add(Me.txtMailLaboratorio)
        GBLaboratorios.Controls.Add(Me.Label39)
        GBLaboratorios.Controls.Add(Me.txtDireccionLaboratorio)
        GBLaboratorios.Controls.Add(Me.Label26)
        GBLaboratorios.Controls.Add(Me.Label38)
        GBLaboratorios.Controls.Add(Me.cboLaboratorios)
        GBLaboratorios.Controls.Add(Me.Label30)
        GBLaboratorios.Controls.Add(Me.txtTelefonoLaboratorio)
        GBLaboratorios.Controls.Add(Me.Label35)
        GBLaboratorios.Controls.Add(Me.txtContactoLaboratorio)
        GBLaboratorios.Controls.Add(Me.txtNombreLaboratorio)
        GBLaboratorios.Controls.Add(Me.Label36)
        GBLaboratorios.Controls.Add(Me.Label37)
        GBLaboratorios.Controls.Add(Me.btnModoficarLaboratorio)
        GBLaboratorios.Controls.Add(Me.btnEliminarLaboratorio)
        GBLaboratorios.Controls.Add(Me.btnAgregarLaboratorio)
        GBLaboratorios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GBLaboratorios.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBLaboratorios.ForeColor = System.Drawing.Color.SteelBlue
        GBLaboratorios.Location = New System.Drawing.Point(639, 1)
        GBLaboratorios.Name = "GBLaboratorios"
        GBLaboratorios.Size = New System.Drawing.Size(332, 344)
        GBLaboratorios.TabIndex = 5
        GBLaboratorios.TabStop = False
        GBLaboratorios.Text = "Laboratorios"
        GBLaboratorios.Visible = False
        '
        'txtObservacionesLaboratorio
        '
        Me.txtObservacionesLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacionesLaboratorio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtObservacionesLaboratorio.Location = New System.Drawing.Point(99, 233)
        Me.txtObservacionesLaboratorio.Multiline = True
        Me.txtObservacionesLaboratorio.Name = "txtObservacionesLaboratorio"
        Me.txtObservacionesLaboratorio.Size = New System.Drawing.Size(200, 56)
        Me.txtObservacionesLaboratorio.TabIndex = 6
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(15, 237)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(83, 15)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "Observaciones"
        '
        'txtMailLaboratorio
        '
        Me.txtMailLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMailLaboratorio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMailLaboratorio.Location = New System.Drawing.Point(99, 202)
        Me.txtMailLaboratorio.Name = "txtMailLaboratorio"
        Me.txtMailLaboratorio.Size = New System.Drawing.Size(200, 25)
        Me.txtMailLaboratorio.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(15, 207)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 15)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Mail"
        '
        'txtDireccionLaboratorio
        '
        Me.txtDireccionLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccionLaboratorio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDireccionLaboratorio.Location = New System.Drawing.Point(99, 140)
        Me.txtDireccionLaboratorio.Name = "txtDireccionLaboratorio"
        Me.txtDireccionLaboratorio.Size = New System.Drawing.Size(200, 25)
        Me.txtDireccionLaboratorio.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(15, 146)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 15)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "Dirección"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 34)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(95, 19)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "Laboratorios"
        '
        'cboLaboratorios
        '
        Me.cboLaboratorios.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLaboratorios.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLaboratorios.BackColor = System.Drawing.Color.White
        Me.cboLaboratorios.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLaboratorios.ForeColor = System.Drawing.Color.Black
        Me.cboLaboratorios.FormattingEnabled = True
        Me.cboLaboratorios.Location = New System.Drawing.Point(99, 31)
        Me.cboLaboratorios.Margin = New System.Windows.Forms.Padding(2)
        Me.cboLaboratorios.Name = "cboLaboratorios"
        Me.cboLaboratorios.Size = New System.Drawing.Size(200, 26)
        Me.cboLaboratorios.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkRed
        Me.Label30.Location = New System.Drawing.Point(3, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 15)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "*"
        '
        'txtTelefonoLaboratorio
        '
        Me.txtTelefonoLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefonoLaboratorio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTelefonoLaboratorio.Location = New System.Drawing.Point(99, 109)
        Me.txtTelefonoLaboratorio.Name = "txtTelefonoLaboratorio"
        Me.txtTelefonoLaboratorio.Size = New System.Drawing.Size(200, 25)
        Me.txtTelefonoLaboratorio.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(15, 88)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 15)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "Nombre"
        '
        'txtContactoLaboratorio
        '
        Me.txtContactoLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactoLaboratorio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtContactoLaboratorio.Location = New System.Drawing.Point(99, 171)
        Me.txtContactoLaboratorio.Name = "txtContactoLaboratorio"
        Me.txtContactoLaboratorio.Size = New System.Drawing.Size(200, 25)
        Me.txtContactoLaboratorio.TabIndex = 4
        '
        'txtNombreLaboratorio
        '
        Me.txtNombreLaboratorio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreLaboratorio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNombreLaboratorio.Location = New System.Drawing.Point(99, 78)
        Me.txtNombreLaboratorio.Name = "txtNombreLaboratorio"
        Me.txtNombreLaboratorio.Size = New System.Drawing.Size(200, 25)
        Me.txtNombreLaboratorio.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(14, 116)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 15)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Teléfono"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(14, 181)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 15)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Contacto"
        '
        'btnModoficarLaboratorio
        '
        Me.btnModoficarLaboratorio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnModoficarLaboratorio.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModoficarLaboratorio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnModoficarLaboratorio.Appearance.Options.UseFont = True
        Me.btnModoficarLaboratorio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnModoficarLaboratorio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnModoficarLaboratorio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnModoficarLaboratorio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnModoficarLaboratorio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnModoficarLaboratorio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnModoficarLaboratorio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnModoficarLaboratorio.Image = CType(resources.GetObject("btnModoficarLaboratorio.Image"), System.Drawing.Image)
        Me.btnModoficarLaboratorio.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnModoficarLaboratorio.Location = New System.Drawing.Point(104, 300)
        Me.btnModoficarLaboratorio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnModoficarLaboratorio.Margin = New System.Windows.Forms.Padding(2)
        Me.btnModoficarLaboratorio.Name = "btnModoficarLaboratorio"
        Me.btnModoficarLaboratorio.Size = New System.Drawing.Size(95, 31)
        Me.btnModoficarLaboratorio.TabIndex = 8
        Me.btnModoficarLaboratorio.Text = "Modificar"
        Me.btnModoficarLaboratorio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnEliminarLaboratorio
        '
        Me.btnEliminarLaboratorio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnEliminarLaboratorio.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminarLaboratorio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnEliminarLaboratorio.Appearance.Options.UseFont = True
        Me.btnEliminarLaboratorio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnEliminarLaboratorio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnEliminarLaboratorio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnEliminarLaboratorio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnEliminarLaboratorio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnEliminarLaboratorio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnEliminarLaboratorio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEliminarLaboratorio.Image = CType(resources.GetObject("btnEliminarLaboratorio.Image"), System.Drawing.Image)
        Me.btnEliminarLaboratorio.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnEliminarLaboratorio.Location = New System.Drawing.Point(203, 300)
        Me.btnEliminarLaboratorio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnEliminarLaboratorio.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEliminarLaboratorio.Name = "btnEliminarLaboratorio"
        Me.btnEliminarLaboratorio.Size = New System.Drawing.Size(105, 31)
        Me.btnEliminarLaboratorio.TabIndex = 9
        Me.btnEliminarLaboratorio.Text = "Eliminar"
        Me.btnEliminarLaboratorio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnAgregarLaboratorio
        '
        Me.btnAgregarLaboratorio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnAgregarLaboratorio.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarLaboratorio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAgregarLaboratorio.Appearance.Options.UseFont = True
        Me.btnAgregarLaboratorio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnAgregarLaboratorio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnAgregarLaboratorio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnAgregarLaboratorio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnAgregarLaboratorio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAgregarLaboratorio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnAgregarLaboratorio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAgregarLaboratorio.Image = CType(resources.GetObject("btnAgregarLaboratorio.Image"), System.Drawing.Image)
        Me.btnAgregarLaboratorio.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAgregarLaboratorio.Location = New System.Drawing.Point(5, 300)
        Me.btnAgregarLaboratorio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAgregarLaboratorio.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAgregarLaboratorio.Name = "btnAgregarLaboratorio"
        Me.btnAgregarLaboratorio.Size = New System.Drawing.Size(95, 31)
        Me.btnAgregarLaboratorio.TabIndex = 7
        Me.btnAgregarLaboratorio.Text = "Agregar"
        Me.btnAgregarLaboratorio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'IUConfiguracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(GBLaboratorios)
        Me.Controls.Add(GBEspecialidades)
        Me.Controls.Add(GBComvenios)
        Me.Controls.Add(GBHorarios)
        Me.Controls.Add(GBUsuarios)
        Me.Controls.Add(GBOdontologos)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUConfiguracion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        GBOdontologos.ResumeLayout(False)
        GBOdontologos.PerformLayout()
        GBUsuarios.ResumeLayout(False)
        GBUsuarios.PerformLayout()
        GBHorarios.ResumeLayout(False)
        GBHorarios.PerformLayout()
        CType(Me.dgvHorariosOdontologos, System.ComponentModel.ISupportInitialize).EndInit()
        GBComvenios.ResumeLayout(False)
        GBComvenios.PerformLayout()
        GBEspecialidades.ResumeLayout(False)
        GBEspecialidades.PerformLayout()
        GBLaboratorios.ResumeLayout(False)
        GBLaboratorios.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
