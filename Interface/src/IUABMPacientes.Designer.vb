<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUABMPacientes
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
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUABMPacientes))
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.CboConvenio = New System.Windows.Forms.ComboBox
        Me.DTPFechaNac = New System.Windows.Forms.DateTimePicker
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtCelular = New System.Windows.Forms.TextBox
        Me.txtTelefono = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtdireccion = New System.Windows.Forms.TextBox
        Me.txtCi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtApellido = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtExamenExtrabucal = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtProtesis = New System.Windows.Forms.TextBox
        Me.LableProtesis = New System.Windows.Forms.Label
        Me.txtEstadoO = New System.Windows.Forms.TextBox
        Me.txtEstadoGP = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtAlteracionesA = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAlteracuinesM = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTomaM = New System.Windows.Forms.TextBox
        Me.txtAlteracionesSistemicas = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPin = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.chkEnviarSMS = New System.Windows.Forms.CheckBox
        Me.BtnGuardar = New DevExpress.XtraEditors.SimpleButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtNroRX = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboOdontologos = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtInfoAdicional = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TxtContactoMadre = New System.Windows.Forms.TextBox
        Me.TxtContactoPadre = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtMadre = New System.Windows.Forms.TextBox
        Me.txtPadre = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        GroupBox1 = New System.Windows.Forms.GroupBox
        GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.Label17)
        GroupBox1.Controls.Add(Me.Label18)
        GroupBox1.Controls.Add(Me.CboConvenio)
        GroupBox1.Controls.Add(Me.DTPFechaNac)
        GroupBox1.Controls.Add(Me.txtMail)
        GroupBox1.Controls.Add(Me.Label3)
        GroupBox1.Controls.Add(Me.Label16)
        GroupBox1.Controls.Add(Me.txtCelular)
        GroupBox1.Controls.Add(Me.txtTelefono)
        GroupBox1.Controls.Add(Me.Label1)
        GroupBox1.Controls.Add(Me.txtdireccion)
        GroupBox1.Controls.Add(Me.txtCi)
        GroupBox1.Controls.Add(Me.Label4)
        GroupBox1.Controls.Add(Me.txtApellido)
        GroupBox1.Controls.Add(Me.Label10)
        GroupBox1.Controls.Add(Me.txtNombre)
        GroupBox1.Controls.Add(Me.Label11)
        GroupBox1.Controls.Add(Me.Label14)
        GroupBox1.Controls.Add(Me.Label12)
        GroupBox1.Controls.Add(Me.Label13)
        GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox1.Location = New System.Drawing.Point(16, 12)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(786, 149)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "Datos Personales"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkRed
        Me.Label17.Location = New System.Drawing.Point(10, 70)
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
        Me.Label18.Location = New System.Drawing.Point(11, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 15)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "*"
        '
        'CboConvenio
        '
        Me.CboConvenio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboConvenio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboConvenio.FormattingEnabled = True
        Me.CboConvenio.Location = New System.Drawing.Point(621, 61)
        Me.CboConvenio.Name = "CboConvenio"
        Me.CboConvenio.Size = New System.Drawing.Size(159, 25)
        Me.CboConvenio.TabIndex = 7
        '
        'DTPFechaNac
        '
        Me.DTPFechaNac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPFechaNac.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPFechaNac.Location = New System.Drawing.Point(625, 96)
        Me.DTPFechaNac.Name = "DTPFechaNac"
        Me.DTPFechaNac.Size = New System.Drawing.Size(98, 25)
        Me.DTPFechaNac.TabIndex = 8
        '
        'txtMail
        '
        Me.txtMail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMail.Location = New System.Drawing.Point(621, 25)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(159, 25)
        Me.txtMail.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(554, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Fecha Nac."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(554, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 15)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Convenio"
        '
        'txtCelular
        '
        Me.txtCelular.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCelular.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtCelular.Location = New System.Drawing.Point(361, 63)
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Size = New System.Drawing.Size(186, 25)
        Me.txtCelular.TabIndex = 4
        '
        'txtTelefono
        '
        Me.txtTelefono.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTelefono.Location = New System.Drawing.Point(361, 30)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(186, 25)
        Me.txtTelefono.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(25, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nombre"
        '
        'txtdireccion
        '
        Me.txtdireccion.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdireccion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtdireccion.Location = New System.Drawing.Point(361, 96)
        Me.txtdireccion.Name = "txtdireccion"
        Me.txtdireccion.Size = New System.Drawing.Size(186, 25)
        Me.txtdireccion.TabIndex = 5
        '
        'txtCi
        '
        Me.txtCi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtCi.Location = New System.Drawing.Point(89, 92)
        Me.txtCi.Name = "txtCi"
        Me.txtCi.Size = New System.Drawing.Size(186, 25)
        Me.txtCi.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(554, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Mail"
        '
        'txtApellido
        '
        Me.txtApellido.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApellido.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtApellido.Location = New System.Drawing.Point(89, 61)
        Me.txtApellido.Name = "txtApellido"
        Me.txtApellido.Size = New System.Drawing.Size(186, 25)
        Me.txtApellido.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(299, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 15)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Celular"
        '
        'txtNombre
        '
        Me.txtNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNombre.Location = New System.Drawing.Point(89, 30)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(186, 25)
        Me.txtNombre.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(299, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Teléfono"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(299, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 15)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Dirección"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(20, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 15)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Documento"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(25, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 15)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Apellido"
        '
        'txtExamenExtrabucal
        '
        Me.txtExamenExtrabucal.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExamenExtrabucal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtExamenExtrabucal.Location = New System.Drawing.Point(557, 130)
        Me.txtExamenExtrabucal.Name = "txtExamenExtrabucal"
        Me.txtExamenExtrabucal.Size = New System.Drawing.Size(211, 25)
        Me.txtExamenExtrabucal.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(409, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 15)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Examen Extrabucal"
        '
        'txtProtesis
        '
        Me.txtProtesis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProtesis.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtProtesis.Location = New System.Drawing.Point(557, 60)
        Me.txtProtesis.Name = "txtProtesis"
        Me.txtProtesis.Size = New System.Drawing.Size(211, 25)
        Me.txtProtesis.TabIndex = 5
        '
        'LableProtesis
        '
        Me.LableProtesis.AutoSize = True
        Me.LableProtesis.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LableProtesis.ForeColor = System.Drawing.Color.Black
        Me.LableProtesis.Location = New System.Drawing.Point(409, 68)
        Me.LableProtesis.Name = "LableProtesis"
        Me.LableProtesis.Size = New System.Drawing.Size(49, 15)
        Me.LableProtesis.TabIndex = 17
        Me.LableProtesis.Text = "Protesis"
        '
        'txtEstadoO
        '
        Me.txtEstadoO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstadoO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtEstadoO.Location = New System.Drawing.Point(557, 29)
        Me.txtEstadoO.Name = "txtEstadoO"
        Me.txtEstadoO.Size = New System.Drawing.Size(211, 25)
        Me.txtEstadoO.TabIndex = 4
        '
        'txtEstadoGP
        '
        Me.txtEstadoGP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstadoGP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtEstadoGP.Location = New System.Drawing.Point(557, 93)
        Me.txtEstadoGP.Name = "txtEstadoGP"
        Me.txtEstadoGP.Size = New System.Drawing.Size(211, 25)
        Me.txtEstadoGP.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(409, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 15)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Estado Oclusion"
        '
        'TxtAlteracionesA
        '
        Me.TxtAlteracionesA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAlteracionesA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtAlteracionesA.Location = New System.Drawing.Point(160, 123)
        Me.TxtAlteracionesA.Name = "TxtAlteracionesA"
        Me.TxtAlteracionesA.Size = New System.Drawing.Size(211, 25)
        Me.TxtAlteracionesA.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(409, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Estado Gingivo Periodonta"
        '
        'txtAlteracuinesM
        '
        Me.txtAlteracuinesM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlteracuinesM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAlteracuinesM.Location = New System.Drawing.Point(160, 92)
        Me.txtAlteracuinesM.Name = "txtAlteracuinesM"
        Me.txtAlteracuinesM.Size = New System.Drawing.Size(211, 25)
        Me.txtAlteracuinesM.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 15)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Alteraciones Articulares"
        '
        'txtTomaM
        '
        Me.txtTomaM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTomaM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTomaM.Location = New System.Drawing.Point(160, 61)
        Me.txtTomaM.Name = "txtTomaM"
        Me.txtTomaM.Size = New System.Drawing.Size(211, 25)
        Me.txtTomaM.TabIndex = 1
        '
        'txtAlteracionesSistemicas
        '
        Me.txtAlteracionesSistemicas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlteracionesSistemicas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtAlteracionesSistemicas.Location = New System.Drawing.Point(160, 30)
        Me.txtAlteracionesSistemicas.Name = "txtAlteracionesSistemicas"
        Me.txtAlteracionesSistemicas.Size = New System.Drawing.Size(211, 25)
        Me.txtAlteracionesSistemicas.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Toma Medicamentos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Alteraciones Sistemicas"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Alteraciones Musculares "
        '
        'txtPin
        '
        Me.txtPin.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPin.Location = New System.Drawing.Point(499, 16)
        Me.txtPin.MaxLength = 4
        Me.txtPin.Name = "txtPin"
        Me.txtPin.Size = New System.Drawing.Size(79, 25)
        Me.txtPin.TabIndex = 20
        Me.txtPin.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(468, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 15)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Pin"
        Me.Label21.Visible = False
        '
        'chkEnviarSMS
        '
        Me.chkEnviarSMS.AutoSize = True
        Me.chkEnviarSMS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEnviarSMS.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkEnviarSMS.ForeColor = System.Drawing.Color.Black
        Me.chkEnviarSMS.Location = New System.Drawing.Point(606, 20)
        Me.chkEnviarSMS.Name = "chkEnviarSMS"
        Me.chkEnviarSMS.Size = New System.Drawing.Size(162, 19)
        Me.chkEnviarSMS.TabIndex = 20
        Me.chkEnviarSMS.Text = "Enviar recordatorios SMS"
        Me.chkEnviarSMS.UseVisualStyleBackColor = True
        Me.chkEnviarSMS.Visible = False
        '
        'BtnGuardar
        '
        Me.BtnGuardar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnGuardar.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuardar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnGuardar.Appearance.Options.UseFont = True
        Me.BtnGuardar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnGuardar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnGuardar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnGuardar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnGuardar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnGuardar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnGuardar.Image = CType(resources.GetObject("BtnGuardar.Image"), System.Drawing.Image)
        Me.BtnGuardar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnGuardar.Location = New System.Drawing.Point(707, 439)
        Me.BtnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnGuardar.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(95, 31)
        Me.BtnGuardar.TabIndex = 2
        Me.BtnGuardar.Text = "Guardar"
        Me.BtnGuardar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(20, 439)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(118, 15)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "* Campos obligatorios."
        '
        'txtNroRX
        '
        Me.txtNroRX.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroRX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNroRX.Location = New System.Drawing.Point(65, 16)
        Me.txtNroRX.MaxLength = 4
        Me.txtNroRX.Name = "txtNroRX"
        Me.txtNroRX.Size = New System.Drawing.Size(79, 25)
        Me.txtNroRX.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(20, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 15)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Nº RX"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.cboOdontologos)
        Me.GroupBox3.Controls.Add(Me.chkEnviarSMS)
        Me.GroupBox3.Controls.Add(Me.txtNroRX)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtPin)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 381)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(786, 49)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkRed
        Me.Label23.Location = New System.Drawing.Point(166, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 15)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "*"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(179, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 15)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOdontologos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOdontologos.FormattingEnabled = True
        Me.cboOdontologos.Location = New System.Drawing.Point(252, 18)
        Me.cboOdontologos.Margin = New System.Windows.Forms.Padding(2)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(187, 21)
        Me.cboOdontologos.TabIndex = 24
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(16, 168)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(786, 209)
        Me.TabControl1.TabIndex = 30
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtExamenExtrabucal)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtProtesis)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.LableProtesis)
        Me.TabPage1.Controls.Add(Me.txtAlteracionesSistemicas)
        Me.TabPage1.Controls.Add(Me.txtEstadoO)
        Me.TabPage1.Controls.Add(Me.txtTomaM)
        Me.TabPage1.Controls.Add(Me.txtEstadoGP)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.txtAlteracuinesM)
        Me.TabPage1.Controls.Add(Me.TxtAlteracionesA)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(778, 183)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Información Clínica"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.txtInfoAdicional)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.TxtContactoMadre)
        Me.TabPage2.Controls.Add(Me.TxtContactoPadre)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.txtMadre)
        Me.TabPage2.Controls.Add(Me.txtPadre)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(778, 183)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Otra Información"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(443, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(123, 15)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Información Adicional"
        '
        'txtInfoAdicional
        '
        Me.txtInfoAdicional.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfoAdicional.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtInfoAdicional.Location = New System.Drawing.Point(446, 40)
        Me.txtInfoAdicional.Multiline = True
        Me.txtInfoAdicional.Name = "txtInfoAdicional"
        Me.txtInfoAdicional.Size = New System.Drawing.Size(319, 124)
        Me.txtInfoAdicional.TabIndex = 4
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(238, 77)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(54, 15)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "Contacto"
        '
        'TxtContactoMadre
        '
        Me.TxtContactoMadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtContactoMadre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtContactoMadre.Location = New System.Drawing.Point(241, 94)
        Me.TxtContactoMadre.Name = "TxtContactoMadre"
        Me.TxtContactoMadre.Size = New System.Drawing.Size(186, 25)
        Me.TxtContactoMadre.TabIndex = 3
        '
        'TxtContactoPadre
        '
        Me.TxtContactoPadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtContactoPadre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtContactoPadre.Location = New System.Drawing.Point(241, 40)
        Me.TxtContactoPadre.Name = "TxtContactoPadre"
        Me.TxtContactoPadre.Size = New System.Drawing.Size(186, 25)
        Me.TxtContactoPadre.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(238, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 15)
        Me.Label45.TabIndex = 17
        Me.Label45.Text = "Contacto"
        '
        'txtMadre
        '
        Me.txtMadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMadre.ForeColor = System.Drawing.Color.Black
        Me.txtMadre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMadre.Location = New System.Drawing.Point(17, 94)
        Me.txtMadre.Name = "txtMadre"
        Me.txtMadre.Size = New System.Drawing.Size(211, 25)
        Me.txtMadre.TabIndex = 2
        '
        'txtPadre
        '
        Me.txtPadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPadre.ForeColor = System.Drawing.Color.Black
        Me.txtPadre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPadre.Location = New System.Drawing.Point(17, 40)
        Me.txtPadre.Name = "txtPadre"
        Me.txtPadre.Size = New System.Drawing.Size(211, 25)
        Me.txtPadre.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(17, 77)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 15)
        Me.Label46.TabIndex = 15
        Me.Label46.Text = "Madre"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(15, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 15)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "Padre"
        '
        'IUABMPacientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(810, 476)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.BtnGuardar)
        Me.Controls.Add(GroupBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUABMPacientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrar paciente"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LableProtesis As System.Windows.Forms.Label
    Friend WithEvents DTPFechaNac As System.Windows.Forms.DateTimePicker
    Friend WithEvents CboConvenio As System.Windows.Forms.ComboBox
    Friend WithEvents BtnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents txtCelular As System.Windows.Forms.TextBox
    Friend WithEvents txtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents txtdireccion As System.Windows.Forms.TextBox
    Friend WithEvents txtCi As System.Windows.Forms.TextBox
    Friend WithEvents txtApellido As System.Windows.Forms.TextBox
    Friend WithEvents txtProtesis As System.Windows.Forms.TextBox
    Friend WithEvents txtEstadoO As System.Windows.Forms.TextBox
    Friend WithEvents txtEstadoGP As System.Windows.Forms.TextBox
    Friend WithEvents TxtAlteracionesA As System.Windows.Forms.TextBox
    Friend WithEvents txtAlteracuinesM As System.Windows.Forms.TextBox
    Friend WithEvents txtTomaM As System.Windows.Forms.TextBox
    Friend WithEvents txtAlteracionesSistemicas As System.Windows.Forms.TextBox
    Friend WithEvents txtExamenExtrabucal As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents chkEnviarSMS As System.Windows.Forms.CheckBox
    Friend WithEvents txtPin As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtNroRX As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboOdontologos As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtInfoAdicional As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TxtContactoMadre As System.Windows.Forms.TextBox
    Friend WithEvents TxtContactoPadre As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtMadre As System.Windows.Forms.TextBox
    Friend WithEvents txtPadre As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
End Class
