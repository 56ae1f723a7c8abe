Partial Class IUGestionPaciente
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUGestionPaciente))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim GroupBox3 As System.Windows.Forms.GroupBox
        Dim GrpFiltro As System.Windows.Forms.GroupBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ResaltarFilaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TratamientoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialogshow = New System.Windows.Forms.OpenFileDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboPacientes = New System.Windows.Forms.ComboBox
        Me.btnCrearPaciente = New DevExpress.XtraEditors.SimpleButton
        Me.TCPaciente = New System.Windows.Forms.TabControl
        Me.TPDatos = New System.Windows.Forms.TabPage
        GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtApellido = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCi = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtTelefono = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCelular = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtdireccion = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CboConvenio = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.DTPFechaNac = New System.Windows.Forms.DateTimePicker
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtNroRX = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboOdontologoPaciente = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtPin = New System.Windows.Forms.TextBox
        Me.chkEnviarSMS = New System.Windows.Forms.CheckBox
        Me.PicFoto = New System.Windows.Forms.PictureBox
        Me.ImagenMuestraPaciente = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.BtnGuardar = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grpInformacionClinica = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtAlteracionesSistemicas = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTomaM = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAlteracuinesM = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtAlteracionesA = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtEstadoO = New System.Windows.Forms.TextBox
        Me.LableProtesis = New System.Windows.Forms.Label
        Me.txtProtesis = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtEstadoGP = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtExamenExtrabucal = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtPadre = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TxtContactoPadre = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtMadre = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TxtContactoMadre = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtInfoAdicional = New System.Windows.Forms.TextBox
        Me.GrpControldeHigiene = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CboMesesContoles = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DTPProximoContol = New System.Windows.Forms.DateTimePicker
        Me.grpDefinirCuotas = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtDescripcionCuota = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.NUDValorCuota = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.CboDiacuota = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.NUDCantidadCuotas = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.CboEstadoCuota = New System.Windows.Forms.ComboBox
        Me.BtnAgregarCuota = New DevExpress.XtraEditors.SimpleButton
        Me.BtnModificarCuota = New DevExpress.XtraEditors.SimpleButton
        Me.BtnQuitarCuota = New DevExpress.XtraEditors.SimpleButton
        Me.DGVCuotas = New System.Windows.Forms.DataGridView
        Me.idCuota = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPCuenta = New System.Windows.Forms.TabPage
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArreglosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.RbPermanentes = New System.Windows.Forms.RadioButton
        Me.RbTemporales = New System.Windows.Forms.RadioButton
        Me.Label36 = New System.Windows.Forms.Label
        Me.PanelPermanentes = New System.Windows.Forms.Panel
        Me.d18 = New System.Windows.Forms.PictureBox
        Me.d18a = New System.Windows.Forms.PictureBox
        Me.d18n = New System.Windows.Forms.PictureBox
        Me.d17 = New System.Windows.Forms.PictureBox
        Me.d17a = New System.Windows.Forms.PictureBox
        Me.d17n = New System.Windows.Forms.PictureBox
        Me.d16 = New System.Windows.Forms.PictureBox
        Me.d16a = New System.Windows.Forms.PictureBox
        Me.d16n = New System.Windows.Forms.PictureBox
        Me.d15 = New System.Windows.Forms.PictureBox
        Me.d15a = New System.Windows.Forms.PictureBox
        Me.d15n = New System.Windows.Forms.PictureBox
        Me.d14 = New System.Windows.Forms.PictureBox
        Me.d14a = New System.Windows.Forms.PictureBox
        Me.d14n = New System.Windows.Forms.PictureBox
        Me.d13 = New System.Windows.Forms.PictureBox
        Me.d13a = New System.Windows.Forms.PictureBox
        Me.d13n = New System.Windows.Forms.PictureBox
        Me.d12 = New System.Windows.Forms.PictureBox
        Me.d12a = New System.Windows.Forms.PictureBox
        Me.d12n = New System.Windows.Forms.PictureBox
        Me.d11 = New System.Windows.Forms.PictureBox
        Me.d11a = New System.Windows.Forms.PictureBox
        Me.d11n = New System.Windows.Forms.PictureBox
        Me.d21 = New System.Windows.Forms.PictureBox
        Me.d21a = New System.Windows.Forms.PictureBox
        Me.d21n = New System.Windows.Forms.PictureBox
        Me.d22 = New System.Windows.Forms.PictureBox
        Me.d22a = New System.Windows.Forms.PictureBox
        Me.d22n = New System.Windows.Forms.PictureBox
        Me.d23 = New System.Windows.Forms.PictureBox
        Me.d23a = New System.Windows.Forms.PictureBox
        Me.d23n = New System.Windows.Forms.PictureBox
        Me.d24 = New System.Windows.Forms.PictureBox
        Me.d24a = New System.Windows.Forms.PictureBox
        Me.d24n = New System.Windows.Forms.PictureBox
        Me.d25 = New System.Windows.Forms.PictureBox
        Me.d25a = New System.Windows.Forms.PictureBox
        Me.d25n = New System.Windows.Forms.PictureBox
        Me.d26 = New System.Windows.Forms.PictureBox
        Me.d26a = New System.Windows.Forms.PictureBox
        Me.d26n = New System.Windows.Forms.PictureBox
        Me.d27 = New System.Windows.Forms.PictureBox
        Me.d27a = New System.Windows.Forms.PictureBox
        Me.d27n = New System.Windows.Forms.PictureBox
        Me.d28 = New System.Windows.Forms.PictureBox
        Me.d28a = New System.Windows.Forms.PictureBox
        Me.d28n = New System.Windows.Forms.PictureBox
        Me.d48 = New System.Windows.Forms.PictureBox
        Me.d48a = New System.Windows.Forms.PictureBox
        Me.d48n = New System.Windows.Forms.PictureBox
        Me.d47 = New System.Windows.Forms.PictureBox
        Me.d47a = New System.Windows.Forms.PictureBox
        Me.d47n = New System.Windows.Forms.PictureBox
        Me.d46 = New System.Windows.Forms.PictureBox
        Me.d46a = New System.Windows.Forms.PictureBox
        Me.d46n = New System.Windows.Forms.PictureBox
        Me.d45 = New System.Windows.Forms.PictureBox
        Me.d45a = New System.Windows.Forms.PictureBox
        Me.d45n = New System.Windows.Forms.PictureBox
        Me.d44 = New System.Windows.Forms.PictureBox
        Me.d44a = New System.Windows.Forms.PictureBox
        Me.d44n = New System.Windows.Forms.PictureBox
        Me.d43 = New System.Windows.Forms.PictureBox
        Me.d43a = New System.Windows.Forms.PictureBox
        Me.d43n = New System.Windows.Forms.PictureBox
        Me.d42 = New System.Windows.Forms.PictureBox
        Me.d42a = New System.Windows.Forms.PictureBox
        Me.d42n = New System.Windows.Forms.PictureBox
        Me.d41 = New System.Windows.Forms.PictureBox
        Me.d41a = New System.Windows.Forms.PictureBox
        Me.d41n = New System.Windows.Forms.PictureBox
        Me.d31 = New System.Windows.Forms.PictureBox
        Me.d31a = New System.Windows.Forms.PictureBox
        Me.d31n = New System.Windows.Forms.PictureBox
        Me.d32 = New System.Windows.Forms.PictureBox
        Me.d32a = New System.Windows.Forms.PictureBox
        Me.d32n = New System.Windows.Forms.PictureBox
        Me.d33 = New System.Windows.Forms.PictureBox
        Me.d33a = New System.Windows.Forms.PictureBox
        Me.d33n = New System.Windows.Forms.PictureBox
        Me.d34 = New System.Windows.Forms.PictureBox
        Me.d34a = New System.Windows.Forms.PictureBox
        Me.d34n = New System.Windows.Forms.PictureBox
        Me.d35 = New System.Windows.Forms.PictureBox
        Me.d35a = New System.Windows.Forms.PictureBox
        Me.d35n = New System.Windows.Forms.PictureBox
        Me.d36 = New System.Windows.Forms.PictureBox
        Me.d36a = New System.Windows.Forms.PictureBox
        Me.d36n = New System.Windows.Forms.PictureBox
        Me.d37 = New System.Windows.Forms.PictureBox
        Me.d37a = New System.Windows.Forms.PictureBox
        Me.d37n = New System.Windows.Forms.PictureBox
        Me.d38 = New System.Windows.Forms.PictureBox
        Me.d38a = New System.Windows.Forms.PictureBox
        Me.d38n = New System.Windows.Forms.PictureBox
        Me.PanelTemporales = New System.Windows.Forms.Panel
        Me.d55 = New System.Windows.Forms.PictureBox
        Me.d55a = New System.Windows.Forms.PictureBox
        Me.d55n = New System.Windows.Forms.PictureBox
        Me.d54 = New System.Windows.Forms.PictureBox
        Me.d54a = New System.Windows.Forms.PictureBox
        Me.d54n = New System.Windows.Forms.PictureBox
        Me.d53 = New System.Windows.Forms.PictureBox
        Me.d53a = New System.Windows.Forms.PictureBox
        Me.d53n = New System.Windows.Forms.PictureBox
        Me.d52 = New System.Windows.Forms.PictureBox
        Me.d52a = New System.Windows.Forms.PictureBox
        Me.d52n = New System.Windows.Forms.PictureBox
        Me.d51 = New System.Windows.Forms.PictureBox
        Me.d51a = New System.Windows.Forms.PictureBox
        Me.d51n = New System.Windows.Forms.PictureBox
        Me.d61 = New System.Windows.Forms.PictureBox
        Me.d61a = New System.Windows.Forms.PictureBox
        Me.d61n = New System.Windows.Forms.PictureBox
        Me.d62 = New System.Windows.Forms.PictureBox
        Me.d62a = New System.Windows.Forms.PictureBox
        Me.d62n = New System.Windows.Forms.PictureBox
        Me.d63 = New System.Windows.Forms.PictureBox
        Me.d63a = New System.Windows.Forms.PictureBox
        Me.d63n = New System.Windows.Forms.PictureBox
        Me.d64 = New System.Windows.Forms.PictureBox
        Me.d64a = New System.Windows.Forms.PictureBox
        Me.d64n = New System.Windows.Forms.PictureBox
        Me.d65 = New System.Windows.Forms.PictureBox
        Me.d65a = New System.Windows.Forms.PictureBox
        Me.d65n = New System.Windows.Forms.PictureBox
        Me.d85 = New System.Windows.Forms.PictureBox
        Me.d85a = New System.Windows.Forms.PictureBox
        Me.d85n = New System.Windows.Forms.PictureBox
        Me.d84 = New System.Windows.Forms.PictureBox
        Me.d84a = New System.Windows.Forms.PictureBox
        Me.d84n = New System.Windows.Forms.PictureBox
        Me.d83 = New System.Windows.Forms.PictureBox
        Me.d83a = New System.Windows.Forms.PictureBox
        Me.d83n = New System.Windows.Forms.PictureBox
        Me.d82 = New System.Windows.Forms.PictureBox
        Me.d82a = New System.Windows.Forms.PictureBox
        Me.d82n = New System.Windows.Forms.PictureBox
        Me.d81 = New System.Windows.Forms.PictureBox
        Me.d81a = New System.Windows.Forms.PictureBox
        Me.d81n = New System.Windows.Forms.PictureBox
        Me.d71 = New System.Windows.Forms.PictureBox
        Me.d71a = New System.Windows.Forms.PictureBox
        Me.d71n = New System.Windows.Forms.PictureBox
        Me.d72 = New System.Windows.Forms.PictureBox
        Me.d72a = New System.Windows.Forms.PictureBox
        Me.d72n = New System.Windows.Forms.PictureBox
        Me.d73 = New System.Windows.Forms.PictureBox
        Me.d73a = New System.Windows.Forms.PictureBox
        Me.d73n = New System.Windows.Forms.PictureBox
        Me.d74 = New System.Windows.Forms.PictureBox
        Me.d74a = New System.Windows.Forms.PictureBox
        Me.d74n = New System.Windows.Forms.PictureBox
        Me.d75 = New System.Windows.Forms.PictureBox
        Me.d75a = New System.Windows.Forms.PictureBox
        Me.d75n = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtDescripcion = New System.Windows.Forms.RichTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtMonto = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.cboPieza = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.cboEspecialidades = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.optPesos = New System.Windows.Forms.RadioButton
        Me.optDolar = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.optDebito = New System.Windows.Forms.RadioButton
        Me.optCredito = New System.Windows.Forms.RadioButton
        Me.chkTratamiento = New System.Windows.Forms.CheckBox
        Me.ChkDestacado = New System.Windows.Forms.CheckBox
        Me.btnAgregarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.btnModificarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.btnELiminarMovimiento = New DevExpress.XtraEditors.SimpleButton
        Me.btnLimpiarCuenta = New DevExpress.XtraEditors.SimpleButton
        Me.GrpOdontologos1 = New System.Windows.Forms.GroupBox
        Me.cboOdontologos1 = New System.Windows.Forms.ComboBox
        GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblSaldoPesos = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblSaldoDolares = New System.Windows.Forms.Label
        GrpFiltro = New System.Windows.Forms.GroupBox
        Me.ChkFiltro = New System.Windows.Forms.CheckBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.DtpFechaDesde = New System.Windows.Forms.DateTimePicker
        Me.Label33 = New System.Windows.Forms.Label
        Me.DtpFechaHasta = New System.Windows.Forms.DateTimePicker
        Me.dgvCuentasCorrientes = New System.Windows.Forms.DataGridView
        Me.Id_Movimiento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.debeL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.haberL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.saldoL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.debeS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.haberS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.saldoS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Btnimprimir = New DevExpress.XtraEditors.SimpleButton
        Me.TPHC = New System.Windows.Forms.TabPage
        Me.DGVHistoriaClinica = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPFotos = New System.Windows.Forms.TabPage
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.imgmuestra = New System.Windows.Forms.PictureBox
        Me.lblNombreImg = New System.Windows.Forms.Label
        Me.txtdescripcionFoto = New System.Windows.Forms.TextBox
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.btnBorrarFoto = New DevExpress.XtraEditors.SimpleButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.PBGuardarFotos = New System.Windows.Forms.ProgressBar
        Me.TPCita = New System.Windows.Forms.TabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblProxCita = New System.Windows.Forms.Label
        Me.GrpOdontologos = New System.Windows.Forms.GroupBox
        Me.cboOdontologos = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtFiltro = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.DGVCitas = New System.Windows.Forms.DataGridView
        Me.IdCita = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnAgregarCita = New DevExpress.XtraEditors.SimpleButton
        Me.BtnModificarCita = New DevExpress.XtraEditors.SimpleButton
        Me.BtnEliminarCita = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.btnAsistio = New DevExpress.XtraEditors.SimpleButton
        Me.btnFalto = New DevExpress.XtraEditors.SimpleButton
        Me.btnFaltoSinAviso = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblAsistio = New System.Windows.Forms.Label
        Me.lblCantAsistio = New System.Windows.Forms.Label
        Me.lblFalto = New System.Windows.Forms.Label
        Me.lblCantFalto = New System.Windows.Forms.Label
        Me.lblFaltoSinAviso = New System.Windows.Forms.Label
        Me.lblCantFaltoSinAviso = New System.Windows.Forms.Label
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TCPaciente.SuspendLayout()
        Me.TPDatos.SuspendLayout()
        GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenMuestraPaciente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpInformacionClinica.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GrpControldeHigiene.SuspendLayout()
        Me.grpDefinirCuotas.SuspendLayout()
        CType(Me.NUDValorCuota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDCantidadCuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPCuenta.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.PanelPermanentes.SuspendLayout()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d18a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d18n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d17a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d17n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d16a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d16n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d15a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d15n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d14a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d14n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d13a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d13n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d12a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d12n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d11a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d11n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d21a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d21n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d22a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d22n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d23a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d23n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d24a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d24n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d25a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d25n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d26a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d26n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d27a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d27n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d28a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d28n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d48a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d48n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d47a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d47n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d46a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d46n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d45a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d45n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d44a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d44n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d43a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d43n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d42a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d42n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d41a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d41n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d31a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d31n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d32a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d32n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d33a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d33n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d34a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d34n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d35a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d35n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d36a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d36n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d37a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d37n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d38a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d38n, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTemporales.SuspendLayout()
        CType(Me.d55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d55a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d55n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d54a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d54n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d53a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d53n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d52a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d52n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d51a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d51n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d61a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d61n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d62a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d62n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d63a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d63n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d64a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d64n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d65a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d65n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d85a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d85n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d84a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d84n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d83a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d83n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d82a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d82n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d81a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d81n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d71a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d71n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d72a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d72n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d73a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d73n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d74a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d74n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d75a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d75n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GrpOdontologos1.SuspendLayout()
        GroupBox3.SuspendLayout()
        GrpFiltro.SuspendLayout()
        CType(Me.dgvCuentasCorrientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPHC.SuspendLayout()
        CType(Me.DGVHistoriaClinica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPFotos.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgmuestra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPCita.SuspendLayout()
        Me.GrpOdontologos.SuspendLayout()
        CType(Me.DGVCitas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResaltarFilaToolStripMenuItem, Me.TratamientoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(145, 48)
        '
        'ResaltarFilaToolStripMenuItem
        '
        Me.ResaltarFilaToolStripMenuItem.Name = "ResaltarFilaToolStripMenuItem"
        Me.ResaltarFilaToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.ResaltarFilaToolStripMenuItem.Text = "Resaltar fila"
        '
        'TratamientoToolStripMenuItem
        '
        Me.TratamientoToolStripMenuItem.Name = "TratamientoToolStripMenuItem"
        Me.TratamientoToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.TratamientoToolStripMenuItem.Text = "Tratamiento"
        '
        'OpenFileDialogshow
        '
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(120, 90)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Paciente"
        '
        'cboPacientes
        '
        Me.cboPacientes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPacientes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPacientes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPacientes.FormattingEnabled = True
        Me.cboPacientes.Location = New System.Drawing.Point(80, 9)
        Me.cboPacientes.Name = "cboPacientes"
        Me.cboPacientes.Size = New System.Drawing.Size(400, 26)
        Me.cboPacientes.TabIndex = 1
        '
        'btnCrearPaciente
        '
        Me.btnCrearPaciente.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnCrearPaciente.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCrearPaciente.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnCrearPaciente.Appearance.Options.UseFont = True
        Me.btnCrearPaciente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnCrearPaciente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnCrearPaciente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnCrearPaciente.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCrearPaciente.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnCrearPaciente.Location = New System.Drawing.Point(490, 7)
        Me.btnCrearPaciente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnCrearPaciente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCrearPaciente.Name = "btnCrearPaciente"
        Me.btnCrearPaciente.Size = New System.Drawing.Size(130, 31)
        Me.btnCrearPaciente.TabIndex = 2
        Me.btnCrearPaciente.Text = "Nuevo paciente"
        Me.btnCrearPaciente.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'TCPaciente
        '
        Me.TCPaciente.Controls.Add(Me.TPDatos)
        Me.TCPaciente.Controls.Add(Me.TPCuenta)
        Me.TCPaciente.Controls.Add(Me.TPHC)
        Me.TCPaciente.Controls.Add(Me.TPFotos)
        Me.TCPaciente.Controls.Add(Me.TPCita)
        Me.TCPaciente.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCPaciente.Location = New System.Drawing.Point(3, 42)
        Me.TCPaciente.Name = "TCPaciente"
        Me.TCPaciente.Size = New System.Drawing.Size(948, 596)
        Me.TCPaciente.TabIndex = 3
        Me.TCPaciente.SelectedIndex = 0
        '
        'TPDatos
        '
        Me.TPDatos.Controls.Add(GroupBox1)
        Me.TPDatos.Controls.Add(Me.GroupBox2)
        Me.TPDatos.Controls.Add(Me.PicFoto)
        Me.TPDatos.Controls.Add(Me.ImagenMuestraPaciente)
        Me.TPDatos.Controls.Add(Me.Label20)
        Me.TPDatos.Controls.Add(Me.BtnGuardar)
        Me.TPDatos.Controls.Add(Me.SimpleButton1)
        Me.TPDatos.Controls.Add(Me.TabControl1)
        Me.TPDatos.Controls.Add(Me.GrpControldeHigiene)
        Me.TPDatos.Controls.Add(Me.grpDefinirCuotas)
        Me.TPDatos.BackColor = System.Drawing.Color.White
        Me.TPDatos.Location = New System.Drawing.Point(4, 26)
        Me.TPDatos.Name = "TPDatos"
        Me.TPDatos.Padding = New System.Windows.Forms.Padding(3)
        Me.TPDatos.Size = New System.Drawing.Size(940, 566)
        Me.TPDatos.TabIndex = 0
        Me.TPDatos.Text = "Datos del paciente"
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.Label17)
        GroupBox1.Controls.Add(Me.txtNombre)
        GroupBox1.Controls.Add(Me.Label13)
        GroupBox1.Controls.Add(Me.txtApellido)
        GroupBox1.Controls.Add(Me.Label12)
        GroupBox1.Controls.Add(Me.txtCi)
        GroupBox1.Controls.Add(Me.Label11)
        GroupBox1.Controls.Add(Me.txtTelefono)
        GroupBox1.Controls.Add(Me.Label10)
        GroupBox1.Controls.Add(Me.txtCelular)
        GroupBox1.Controls.Add(Me.Label14)
        GroupBox1.Controls.Add(Me.txtdireccion)
        GroupBox1.Controls.Add(Me.Label21)
        GroupBox1.Controls.Add(Me.txtMail)
        GroupBox1.Controls.Add(Me.Label16)
        GroupBox1.Controls.Add(Me.CboConvenio)
        GroupBox1.Controls.Add(Me.Label18)
        GroupBox1.Controls.Add(Me.DTPFechaNac)
        GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox1.Location = New System.Drawing.Point(6, 3)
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
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(25, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(89, 30)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(186, 25)
        Me.txtNombre.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(25, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 15)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Apellido"
        '
        'txtApellido
        '
        Me.txtApellido.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApellido.Location = New System.Drawing.Point(89, 61)
        Me.txtApellido.Name = "txtApellido"
        Me.txtApellido.Size = New System.Drawing.Size(186, 25)
        Me.txtApellido.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(20, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 15)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Documento"
        '
        'txtCi
        '
        Me.txtCi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCi.Location = New System.Drawing.Point(89, 92)
        Me.txtCi.Name = "txtCi"
        Me.txtCi.Size = New System.Drawing.Size(186, 25)
        Me.txtCi.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(299, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 15)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Teléfono"
        '
        'txtTelefono
        '
        Me.txtTelefono.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.Location = New System.Drawing.Point(361, 30)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(186, 25)
        Me.txtTelefono.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(299, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 15)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Celular"
        '
        'txtCelular
        '
        Me.txtCelular.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCelular.Location = New System.Drawing.Point(361, 63)
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Size = New System.Drawing.Size(186, 25)
        Me.txtCelular.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(299, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 15)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Dirección"
        '
        'txtdireccion
        '
        Me.txtdireccion.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdireccion.Location = New System.Drawing.Point(361, 96)
        Me.txtdireccion.Name = "txtdireccion"
        Me.txtdireccion.Size = New System.Drawing.Size(186, 25)
        Me.txtdireccion.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(554, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 15)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Mail"
        '
        'txtMail
        '
        Me.txtMail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMail.Location = New System.Drawing.Point(621, 25)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(159, 25)
        Me.txtMail.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(554, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 15)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Convenio"
        '
        'CboConvenio
        '
        Me.CboConvenio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboConvenio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboConvenio.FormattingEnabled = True
        Me.CboConvenio.Location = New System.Drawing.Point(621, 61)
        Me.CboConvenio.Name = "CboConvenio"
        Me.CboConvenio.Size = New System.Drawing.Size(159, 25)
        Me.CboConvenio.TabIndex = 15
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(554, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 15)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Fecha Nac."
        '
        'DTPFechaNac
        '
        Me.DTPFechaNac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPFechaNac.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPFechaNac.Location = New System.Drawing.Point(625, 96)
        Me.DTPFechaNac.Name = "DTPFechaNac"
        Me.DTPFechaNac.Size = New System.Drawing.Size(120, 25)
        Me.DTPFechaNac.TabIndex = 17
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.txtNroRX)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.cboOdontologoPaciente)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.txtPin)
        Me.GroupBox2.Controls.Add(Me.chkEnviarSMS)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(786, 49)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(20, 21)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(31, 15)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Nº RX"
        '
        'txtNroRX
        '
        Me.txtNroRX.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroRX.Location = New System.Drawing.Point(65, 16)
        Me.txtNroRX.Name = "txtNroRX"
        Me.txtNroRX.Size = New System.Drawing.Size(79, 25)
        Me.txtNroRX.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(166, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 15)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "*"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(179, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 15)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Odontólogo"
        '
        'cboOdontologoPaciente
        '
        Me.cboOdontologoPaciente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOdontologoPaciente.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologoPaciente.FormattingEnabled = True
        Me.cboOdontologoPaciente.Location = New System.Drawing.Point(252, 16)
        Me.cboOdontologoPaciente.Name = "cboOdontologoPaciente"
        Me.cboOdontologoPaciente.Size = New System.Drawing.Size(200, 25)
        Me.cboOdontologoPaciente.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(468, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 15)
        Me.Label41.TabIndex = 5
        Me.Label41.Text = "Pin"
        '
        'txtPin
        '
        Me.txtPin.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPin.Location = New System.Drawing.Point(499, 16)
        Me.txtPin.MaxLength = 4
        Me.txtPin.Name = "txtPin"
        Me.txtPin.Size = New System.Drawing.Size(79, 25)
        Me.txtPin.TabIndex = 6
        '
        'chkEnviarSMS
        '
        Me.chkEnviarSMS.AutoSize = True
        Me.chkEnviarSMS.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnviarSMS.ForeColor = System.Drawing.Color.Black
        Me.chkEnviarSMS.Location = New System.Drawing.Point(606, 20)
        Me.chkEnviarSMS.Name = "chkEnviarSMS"
        Me.chkEnviarSMS.Size = New System.Drawing.Size(188, 19)
        Me.chkEnviarSMS.TabIndex = 7
        Me.chkEnviarSMS.Text = "Enviar recordatorios SMS"
        Me.chkEnviarSMS.UseVisualStyleBackColor = True
        '
        'PicFoto
        '
        Me.PicFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFoto.Image = CType(resources.GetObject("PicFoto.Image"), System.Drawing.Image)
        Me.PicFoto.Location = New System.Drawing.Point(800, 8)
        Me.PicFoto.Name = "PicFoto"
        Me.PicFoto.Size = New System.Drawing.Size(128, 96)
        Me.PicFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicFoto.TabIndex = 2
        Me.PicFoto.TabStop = False
        '
        'ImagenMuestraPaciente
        '
        Me.ImagenMuestraPaciente.Image = CType(resources.GetObject("ImagenMuestraPaciente.Image"), System.Drawing.Image)
        Me.ImagenMuestraPaciente.Location = New System.Drawing.Point(800, 8)
        Me.ImagenMuestraPaciente.Name = "ImagenMuestraPaciente"
        Me.ImagenMuestraPaciente.Size = New System.Drawing.Size(128, 96)
        Me.ImagenMuestraPaciente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenMuestraPaciente.TabIndex = 3
        Me.ImagenMuestraPaciente.TabStop = False
        Me.ImagenMuestraPaciente.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(800, 107)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 15)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Clic para cambiar"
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
        Me.BtnGuardar.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnGuardar.Location = New System.Drawing.Point(800, 128)
        Me.BtnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnGuardar.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(128, 31)
        Me.BtnGuardar.TabIndex = 5
        Me.BtnGuardar.Text = "Guardar"
        Me.BtnGuardar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SimpleButton1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SimpleButton1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SimpleButton1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.SimpleButton1.Location = New System.Drawing.Point(800, 165)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(128, 31)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Eliminar paciente"
        Me.SimpleButton1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(6, 208)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(924, 190)
        Me.TabControl1.TabIndex = 7
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpInformacionClinica)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(916, 162)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Información Clínica"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'grpInformacionClinica
        '
        Me.grpInformacionClinica.Controls.Add(Me.Label22)
        Me.grpInformacionClinica.Controls.Add(Me.txtAlteracionesSistemicas)
        Me.grpInformacionClinica.Controls.Add(Me.Label7)
        Me.grpInformacionClinica.Controls.Add(Me.txtTomaM)
        Me.grpInformacionClinica.Controls.Add(Me.Label5)
        Me.grpInformacionClinica.Controls.Add(Me.txtAlteracuinesM)
        Me.grpInformacionClinica.Controls.Add(Me.Label9)
        Me.grpInformacionClinica.Controls.Add(Me.TxtAlteracionesA)
        Me.grpInformacionClinica.Controls.Add(Me.Label15)
        Me.grpInformacionClinica.Controls.Add(Me.txtEstadoO)
        Me.grpInformacionClinica.Controls.Add(Me.LableProtesis)
        Me.grpInformacionClinica.Controls.Add(Me.txtProtesis)
        Me.grpInformacionClinica.Controls.Add(Me.Label6)
        Me.grpInformacionClinica.Controls.Add(Me.txtEstadoGP)
        Me.grpInformacionClinica.Controls.Add(Me.Label8)
        Me.grpInformacionClinica.Controls.Add(Me.txtExamenExtrabucal)
        Me.grpInformacionClinica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInformacionClinica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpInformacionClinica.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInformacionClinica.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpInformacionClinica.Location = New System.Drawing.Point(3, 3)
        Me.grpInformacionClinica.Name = "grpInformacionClinica"
        Me.grpInformacionClinica.Size = New System.Drawing.Size(910, 156)
        Me.grpInformacionClinica.TabIndex = 0
        Me.grpInformacionClinica.TabStop = False
        Me.grpInformacionClinica.Text = ""
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(16, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(142, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Alteraciones Sistemicas"
        '
        'txtAlteracionesSistemicas
        '
        Me.txtAlteracionesSistemicas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlteracionesSistemicas.Location = New System.Drawing.Point(170, 18)
        Me.txtAlteracionesSistemicas.Name = "txtAlteracionesSistemicas"
        Me.txtAlteracionesSistemicas.Size = New System.Drawing.Size(270, 25)
        Me.txtAlteracionesSistemicas.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 15)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Toma Medicamentos"
        '
        'txtTomaM
        '
        Me.txtTomaM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTomaM.Location = New System.Drawing.Point(170, 51)
        Me.txtTomaM.Name = "txtTomaM"
        Me.txtTomaM.Size = New System.Drawing.Size(270, 25)
        Me.txtTomaM.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Alteraciones Musculares"
        '
        'txtAlteracuinesM
        '
        Me.txtAlteracuinesM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlteracuinesM.Location = New System.Drawing.Point(170, 84)
        Me.txtAlteracuinesM.Name = "txtAlteracuinesM"
        Me.txtAlteracuinesM.Size = New System.Drawing.Size(270, 25)
        Me.txtAlteracuinesM.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(148, 15)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Alteraciones Articulares"
        '
        'TxtAlteracionesA
        '
        Me.TxtAlteracionesA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAlteracionesA.Location = New System.Drawing.Point(170, 117)
        Me.TxtAlteracionesA.Name = "TxtAlteracionesA"
        Me.TxtAlteracionesA.Size = New System.Drawing.Size(270, 25)
        Me.TxtAlteracionesA.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(460, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 15)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Estado Oclusion"
        '
        'txtEstadoO
        '
        Me.txtEstadoO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstadoO.Location = New System.Drawing.Point(620, 18)
        Me.txtEstadoO.Name = "txtEstadoO"
        Me.txtEstadoO.Size = New System.Drawing.Size(280, 25)
        Me.txtEstadoO.TabIndex = 9
        '
        'LableProtesis
        '
        Me.LableProtesis.AutoSize = True
        Me.LableProtesis.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LableProtesis.ForeColor = System.Drawing.Color.Black
        Me.LableProtesis.Location = New System.Drawing.Point(460, 56)
        Me.LableProtesis.Name = "LableProtesis"
        Me.LableProtesis.Size = New System.Drawing.Size(49, 15)
        Me.LableProtesis.TabIndex = 10
        Me.LableProtesis.Text = "Protesis"
        '
        'txtProtesis
        '
        Me.txtProtesis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProtesis.Location = New System.Drawing.Point(620, 51)
        Me.txtProtesis.Name = "txtProtesis"
        Me.txtProtesis.Size = New System.Drawing.Size(280, 25)
        Me.txtProtesis.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(460, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 15)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Estado Gingivo Periodonta"
        '
        'txtEstadoGP
        '
        Me.txtEstadoGP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstadoGP.Location = New System.Drawing.Point(620, 84)
        Me.txtEstadoGP.Name = "txtEstadoGP"
        Me.txtEstadoGP.Size = New System.Drawing.Size(280, 25)
        Me.txtEstadoGP.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(460, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Examen Extrabucal"
        '
        'txtExamenExtrabucal
        '
        Me.txtExamenExtrabucal.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExamenExtrabucal.Location = New System.Drawing.Point(620, 117)
        Me.txtExamenExtrabucal.Name = "txtExamenExtrabucal"
        Me.txtExamenExtrabucal.Size = New System.Drawing.Size(280, 25)
        Me.txtExamenExtrabucal.TabIndex = 15
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.txtPadre)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.TxtContactoPadre)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.txtMadre)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.TxtContactoMadre)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.txtInfoAdicional)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(916, 162)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Otra Información"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(15, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(31, 15)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Padre"
        '
        'txtPadre
        '
        Me.txtPadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPadre.Location = New System.Drawing.Point(17, 40)
        Me.txtPadre.Name = "txtPadre"
        Me.txtPadre.Size = New System.Drawing.Size(211, 25)
        Me.txtPadre.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(238, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(49, 15)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Contacto"
        '
        'TxtContactoPadre
        '
        Me.TxtContactoPadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtContactoPadre.Location = New System.Drawing.Point(241, 40)
        Me.TxtContactoPadre.Name = "TxtContactoPadre"
        Me.TxtContactoPadre.Size = New System.Drawing.Size(186, 25)
        Me.TxtContactoPadre.TabIndex = 3
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(17, 77)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(31, 15)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Madre"
        '
        'txtMadre
        '
        Me.txtMadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMadre.Location = New System.Drawing.Point(17, 94)
        Me.txtMadre.Name = "txtMadre"
        Me.txtMadre.Size = New System.Drawing.Size(211, 25)
        Me.txtMadre.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(238, 77)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 15)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "Contacto"
        '
        'TxtContactoMadre
        '
        Me.TxtContactoMadre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtContactoMadre.Location = New System.Drawing.Point(241, 94)
        Me.TxtContactoMadre.Name = "TxtContactoMadre"
        Me.TxtContactoMadre.Size = New System.Drawing.Size(186, 25)
        Me.TxtContactoMadre.TabIndex = 7
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(443, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(130, 15)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Información Adicional"
        '
        'txtInfoAdicional
        '
        Me.txtInfoAdicional.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfoAdicional.Location = New System.Drawing.Point(446, 40)
        Me.txtInfoAdicional.Multiline = True
        Me.txtInfoAdicional.Name = "txtInfoAdicional"
        Me.txtInfoAdicional.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInfoAdicional.Size = New System.Drawing.Size(460, 110)
        Me.txtInfoAdicional.TabIndex = 9
        '
        'GrpControldeHigiene
        '
        Me.GrpControldeHigiene.Controls.Add(Me.Label1)
        Me.GrpControldeHigiene.Controls.Add(Me.CboMesesContoles)
        Me.GrpControldeHigiene.Controls.Add(Me.Label2)
        Me.GrpControldeHigiene.Controls.Add(Me.Label3)
        Me.GrpControldeHigiene.Controls.Add(Me.DTPProximoContol)
        Me.GrpControldeHigiene.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GrpControldeHigiene.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpControldeHigiene.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpControldeHigiene.Location = New System.Drawing.Point(6, 402)
        Me.GrpControldeHigiene.Name = "GrpControldeHigiene"
        Me.GrpControldeHigiene.Size = New System.Drawing.Size(250, 155)
        Me.GrpControldeHigiene.TabIndex = 8
        Me.GrpControldeHigiene.TabStop = False
        Me.GrpControldeHigiene.Text = "Control de higiene"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Control cada"
        '
        'CboMesesContoles
        '
        Me.CboMesesContoles.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboMesesContoles.FormattingEnabled = True
        Me.CboMesesContoles.Items.AddRange(New Object() {"-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.CboMesesContoles.Location = New System.Drawing.Point(100, 33)
        Me.CboMesesContoles.Name = "CboMesesContoles"
        Me.CboMesesContoles.Size = New System.Drawing.Size(60, 25)
        Me.CboMesesContoles.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(166, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "meses"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Próximo control"
        '
        'DTPProximoContol
        '
        Me.DTPProximoContol.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPProximoContol.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPProximoContol.Location = New System.Drawing.Point(110, 75)
        Me.DTPProximoContol.Name = "DTPProximoContol"
        Me.DTPProximoContol.Size = New System.Drawing.Size(125, 25)
        Me.DTPProximoContol.TabIndex = 4
        '
        'grpDefinirCuotas
        '
        Me.grpDefinirCuotas.Controls.Add(Me.Label25)
        Me.grpDefinirCuotas.Controls.Add(Me.txtDescripcionCuota)
        Me.grpDefinirCuotas.Controls.Add(Me.Label26)
        Me.grpDefinirCuotas.Controls.Add(Me.NUDValorCuota)
        Me.grpDefinirCuotas.Controls.Add(Me.Label38)
        Me.grpDefinirCuotas.Controls.Add(Me.CboDiacuota)
        Me.grpDefinirCuotas.Controls.Add(Me.Label40)
        Me.grpDefinirCuotas.Controls.Add(Me.NUDCantidadCuotas)
        Me.grpDefinirCuotas.Controls.Add(Me.Label23)
        Me.grpDefinirCuotas.Controls.Add(Me.Label39)
        Me.grpDefinirCuotas.Controls.Add(Me.CboEstadoCuota)
        Me.grpDefinirCuotas.Controls.Add(Me.BtnAgregarCuota)
        Me.grpDefinirCuotas.Controls.Add(Me.BtnModificarCuota)
        Me.grpDefinirCuotas.Controls.Add(Me.BtnQuitarCuota)
        Me.grpDefinirCuotas.Controls.Add(Me.DGVCuotas)
        Me.grpDefinirCuotas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpDefinirCuotas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDefinirCuotas.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpDefinirCuotas.Location = New System.Drawing.Point(262, 402)
        Me.grpDefinirCuotas.Name = "grpDefinirCuotas"
        Me.grpDefinirCuotas.Size = New System.Drawing.Size(668, 155)
        Me.grpDefinirCuotas.TabIndex = 9
        Me.grpDefinirCuotas.TabStop = False
        Me.grpDefinirCuotas.Text = "Cuotas"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(12, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Descripción"
        '
        'txtDescripcionCuota
        '
        Me.txtDescripcionCuota.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcionCuota.Location = New System.Drawing.Point(95, 25)
        Me.txtDescripcionCuota.Name = "txtDescripcionCuota"
        Me.txtDescripcionCuota.Size = New System.Drawing.Size(200, 25)
        Me.txtDescripcionCuota.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(12, 62)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 15)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Valor"
        '
        'NUDValorCuota
        '
        Me.NUDValorCuota.DecimalPlaces = 2
        Me.NUDValorCuota.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDValorCuota.Location = New System.Drawing.Point(95, 57)
        Me.NUDValorCuota.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NUDValorCuota.Name = "NUDValorCuota"
        Me.NUDValorCuota.Size = New System.Drawing.Size(100, 25)
        Me.NUDValorCuota.TabIndex = 3
        Me.NUDValorCuota.ThousandsSeparator = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(210, 62)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(18, 15)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Día"
        '
        'CboDiacuota
        '
        Me.CboDiacuota.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDiacuota.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboDiacuota.FormattingEnabled = True
        Me.CboDiacuota.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28"})
        Me.CboDiacuota.Location = New System.Drawing.Point(240, 57)
        Me.CboDiacuota.Name = "CboDiacuota"
        Me.CboDiacuota.Size = New System.Drawing.Size(55, 25)
        Me.CboDiacuota.TabIndex = 5
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(12, 94)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 15)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "Cantidad"
        '
        'NUDCantidadCuotas
        '
        Me.NUDCantidadCuotas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDCantidadCuotas.Location = New System.Drawing.Point(95, 89)
        Me.NUDCantidadCuotas.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDCantidadCuotas.Name = "NUDCantidadCuotas"
        Me.NUDCantidadCuotas.Size = New System.Drawing.Size(60, 25)
        Me.NUDCantidadCuotas.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(160, 94)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 15)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "(0 = sin límite)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(12, 126)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 15)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Estado"
        '
        'CboEstadoCuota
        '
        Me.CboEstadoCuota.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEstadoCuota.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboEstadoCuota.FormattingEnabled = True
        Me.CboEstadoCuota.Items.AddRange(New Object() {"Activa", "Inactiva"})
        Me.CboEstadoCuota.Location = New System.Drawing.Point(95, 121)
        Me.CboEstadoCuota.Name = "CboEstadoCuota"
        Me.CboEstadoCuota.Size = New System.Drawing.Size(100, 25)
        Me.CboEstadoCuota.TabIndex = 10
        '
        'BtnAgregarCuota
        '
        Me.BtnAgregarCuota.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnAgregarCuota.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregarCuota.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnAgregarCuota.Appearance.Options.UseFont = True
        Me.BtnAgregarCuota.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnAgregarCuota.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnAgregarCuota.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnAgregarCuota.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnAgregarCuota.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnAgregarCuota.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnAgregarCuota.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAgregarCuota.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnAgregarCuota.Location = New System.Drawing.Point(305, 25)
        Me.BtnAgregarCuota.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnAgregarCuota.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnAgregarCuota.Name = "BtnAgregarCuota"
        Me.BtnAgregarCuota.Size = New System.Drawing.Size(82, 31)
        Me.BtnAgregarCuota.TabIndex = 11
        Me.BtnAgregarCuota.Text = "Agregar"
        Me.BtnAgregarCuota.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'BtnModificarCuota
        '
        Me.BtnModificarCuota.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnModificarCuota.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificarCuota.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnModificarCuota.Appearance.Options.UseFont = True
        Me.BtnModificarCuota.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnModificarCuota.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnModificarCuota.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnModificarCuota.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnModificarCuota.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnModificarCuota.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnModificarCuota.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnModificarCuota.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnModificarCuota.Location = New System.Drawing.Point(305, 25)
        Me.BtnModificarCuota.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnModificarCuota.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnModificarCuota.Name = "BtnModificarCuota"
        Me.BtnModificarCuota.Size = New System.Drawing.Size(82, 31)
        Me.BtnModificarCuota.TabIndex = 12
        Me.BtnModificarCuota.Text = "Modificar"
        Me.BtnModificarCuota.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.BtnModificarCuota.Visible = False
        '
        'BtnQuitarCuota
        '
        Me.BtnQuitarCuota.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnQuitarCuota.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQuitarCuota.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnQuitarCuota.Appearance.Options.UseFont = True
        Me.BtnQuitarCuota.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnQuitarCuota.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnQuitarCuota.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnQuitarCuota.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnQuitarCuota.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnQuitarCuota.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnQuitarCuota.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnQuitarCuota.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnQuitarCuota.Location = New System.Drawing.Point(305, 62)
        Me.BtnQuitarCuota.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnQuitarCuota.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnQuitarCuota.Name = "BtnQuitarCuota"
        Me.BtnQuitarCuota.Size = New System.Drawing.Size(82, 31)
        Me.BtnQuitarCuota.TabIndex = 13
        Me.BtnQuitarCuota.Text = "Quitar"
        Me.BtnQuitarCuota.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'DGVCuotas
        '
        Me.DGVCuotas.AllowUserToAddRows = False
        Me.DGVCuotas.AllowUserToDeleteRows = False
        Me.DGVCuotas.BackgroundColor = System.Drawing.Color.White
        Me.DGVCuotas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCuotas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idCuota, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Dia})
        Me.DGVCuotas.Location = New System.Drawing.Point(395, 22)
        Me.DGVCuotas.MultiSelect = False
        Me.DGVCuotas.Name = "DGVCuotas"
        Me.DGVCuotas.ReadOnly = True
        Me.DGVCuotas.RowHeadersVisible = False
        Me.DGVCuotas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVCuotas.Size = New System.Drawing.Size(265, 126)
        Me.DGVCuotas.TabIndex = 14
        '
        'idCuota
        '
        Me.idCuota.HeaderText = "IdCuota"
        Me.idCuota.Name = "idCuota"
        Me.idCuota.ReadOnly = True
        Me.idCuota.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.idCuota.Visible = False
        Me.idCuota.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.HeaderText = "Descripción"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn7.HeaderText = "Valor"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 55
        '
        'Dia
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Dia.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dia.HeaderText = "Día"
        Me.Dia.Name = "Dia"
        Me.Dia.ReadOnly = True
        Me.Dia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dia.Width = 35
        '
        'TPCuenta
        '
        Me.TPCuenta.Controls.Add(Me.MenuStrip)
        Me.TPCuenta.Controls.Add(Me.MenuStrip1)
        Me.TPCuenta.Controls.Add(Me.RbPermanentes)
        Me.TPCuenta.Controls.Add(Me.RbTemporales)
        Me.TPCuenta.Controls.Add(Me.Label36)
        Me.TPCuenta.Controls.Add(Me.PanelPermanentes)
        Me.TPCuenta.Controls.Add(Me.PanelTemporales)
        Me.TPCuenta.Controls.Add(Me.Label28)
        Me.TPCuenta.Controls.Add(Me.txtDescripcion)
        Me.TPCuenta.Controls.Add(Me.Label27)
        Me.TPCuenta.Controls.Add(Me.txtMonto)
        Me.TPCuenta.Controls.Add(Me.Label34)
        Me.TPCuenta.Controls.Add(Me.cboPieza)
        Me.TPCuenta.Controls.Add(Me.Label35)
        Me.TPCuenta.Controls.Add(Me.cboEspecialidades)
        Me.TPCuenta.Controls.Add(Me.GroupBox5)
        Me.TPCuenta.Controls.Add(Me.GroupBox6)
        Me.TPCuenta.Controls.Add(Me.chkTratamiento)
        Me.TPCuenta.Controls.Add(Me.ChkDestacado)
        Me.TPCuenta.Controls.Add(Me.btnAgregarMovimiento)
        Me.TPCuenta.Controls.Add(Me.btnModificarMovimiento)
        Me.TPCuenta.Controls.Add(Me.btnELiminarMovimiento)
        Me.TPCuenta.Controls.Add(Me.btnLimpiarCuenta)
        Me.TPCuenta.Controls.Add(Me.GrpOdontologos1)
        Me.TPCuenta.Controls.Add(GroupBox3)
        Me.TPCuenta.Controls.Add(GrpFiltro)
        Me.TPCuenta.Controls.Add(Me.dgvCuentasCorrientes)
        Me.TPCuenta.Controls.Add(Me.Btnimprimir)
        Me.TPCuenta.BackColor = System.Drawing.Color.White
        Me.TPCuenta.Location = New System.Drawing.Point(4, 26)
        Me.TPCuenta.Name = "TPCuenta"
        Me.TPCuenta.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCuenta.Size = New System.Drawing.Size(940, 566)
        Me.TPCuenta.TabIndex = 1
        Me.TPCuenta.Text = "Cuenta corriente y odontograma"
        '
        'MenuStrip
        '
        Me.MenuStrip.AllowMerge = False
        Me.MenuStrip.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EliminarToolStripMenuItem, Me.ArreglosToolStripMenuItem, Me.NormalToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(300, 120)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(210, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip"
        Me.MenuStrip.Visible = False
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'ArreglosToolStripMenuItem
        '
        Me.ArreglosToolStripMenuItem.Name = "ArreglosToolStripMenuItem"
        Me.ArreglosToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.ArreglosToolStripMenuItem.Text = "Arreglos"
        '
        'NormalToolStripMenuItem1
        '
        Me.NormalToolStripMenuItem1.Name = "NormalToolStripMenuItem1"
        Me.NormalToolStripMenuItem1.Size = New System.Drawing.Size(100, 22)
        Me.NormalToolStripMenuItem1.Text = "Normal"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Location = New System.Drawing.Point(300, 150)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(202, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'RbPermanentes
        '
        Me.RbPermanentes.AutoSize = True
        Me.RbPermanentes.Checked = True
        Me.RbPermanentes.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbPermanentes.ForeColor = System.Drawing.Color.Black
        Me.RbPermanentes.Location = New System.Drawing.Point(12, 22)
        Me.RbPermanentes.Name = "RbPermanentes"
        Me.RbPermanentes.Size = New System.Drawing.Size(97, 19)
        Me.RbPermanentes.TabIndex = 2
        Me.RbPermanentes.TabStop = True
        Me.RbPermanentes.Text = "Permanentes"
        Me.RbPermanentes.UseVisualStyleBackColor = True
        '
        'RbTemporales
        '
        Me.RbTemporales.AutoSize = True
        Me.RbTemporales.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbTemporales.ForeColor = System.Drawing.Color.Black
        Me.RbTemporales.Location = New System.Drawing.Point(125, 22)
        Me.RbTemporales.Name = "RbTemporales"
        Me.RbTemporales.Size = New System.Drawing.Size(90, 19)
        Me.RbTemporales.TabIndex = 3
        Me.RbTemporales.Text = "Temporales"
        Me.RbTemporales.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(235, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(328, 15)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Clic: movimientos de la pieza.  Clic derecho: estado."
        '
        'PanelPermanentes
        '
        Me.PanelPermanentes.Controls.Add(Me.d18)
        Me.PanelPermanentes.Controls.Add(Me.d18a)
        Me.PanelPermanentes.Controls.Add(Me.d18n)
        Me.PanelPermanentes.Controls.Add(Me.d17)
        Me.PanelPermanentes.Controls.Add(Me.d17a)
        Me.PanelPermanentes.Controls.Add(Me.d17n)
        Me.PanelPermanentes.Controls.Add(Me.d16)
        Me.PanelPermanentes.Controls.Add(Me.d16a)
        Me.PanelPermanentes.Controls.Add(Me.d16n)
        Me.PanelPermanentes.Controls.Add(Me.d15)
        Me.PanelPermanentes.Controls.Add(Me.d15a)
        Me.PanelPermanentes.Controls.Add(Me.d15n)
        Me.PanelPermanentes.Controls.Add(Me.d14)
        Me.PanelPermanentes.Controls.Add(Me.d14a)
        Me.PanelPermanentes.Controls.Add(Me.d14n)
        Me.PanelPermanentes.Controls.Add(Me.d13)
        Me.PanelPermanentes.Controls.Add(Me.d13a)
        Me.PanelPermanentes.Controls.Add(Me.d13n)
        Me.PanelPermanentes.Controls.Add(Me.d12)
        Me.PanelPermanentes.Controls.Add(Me.d12a)
        Me.PanelPermanentes.Controls.Add(Me.d12n)
        Me.PanelPermanentes.Controls.Add(Me.d11)
        Me.PanelPermanentes.Controls.Add(Me.d11a)
        Me.PanelPermanentes.Controls.Add(Me.d11n)
        Me.PanelPermanentes.Controls.Add(Me.d21)
        Me.PanelPermanentes.Controls.Add(Me.d21a)
        Me.PanelPermanentes.Controls.Add(Me.d21n)
        Me.PanelPermanentes.Controls.Add(Me.d22)
        Me.PanelPermanentes.Controls.Add(Me.d22a)
        Me.PanelPermanentes.Controls.Add(Me.d22n)
        Me.PanelPermanentes.Controls.Add(Me.d23)
        Me.PanelPermanentes.Controls.Add(Me.d23a)
        Me.PanelPermanentes.Controls.Add(Me.d23n)
        Me.PanelPermanentes.Controls.Add(Me.d24)
        Me.PanelPermanentes.Controls.Add(Me.d24a)
        Me.PanelPermanentes.Controls.Add(Me.d24n)
        Me.PanelPermanentes.Controls.Add(Me.d25)
        Me.PanelPermanentes.Controls.Add(Me.d25a)
        Me.PanelPermanentes.Controls.Add(Me.d25n)
        Me.PanelPermanentes.Controls.Add(Me.d26)
        Me.PanelPermanentes.Controls.Add(Me.d26a)
        Me.PanelPermanentes.Controls.Add(Me.d26n)
        Me.PanelPermanentes.Controls.Add(Me.d27)
        Me.PanelPermanentes.Controls.Add(Me.d27a)
        Me.PanelPermanentes.Controls.Add(Me.d27n)
        Me.PanelPermanentes.Controls.Add(Me.d28)
        Me.PanelPermanentes.Controls.Add(Me.d28a)
        Me.PanelPermanentes.Controls.Add(Me.d28n)
        Me.PanelPermanentes.Controls.Add(Me.d48)
        Me.PanelPermanentes.Controls.Add(Me.d48a)
        Me.PanelPermanentes.Controls.Add(Me.d48n)
        Me.PanelPermanentes.Controls.Add(Me.d47)
        Me.PanelPermanentes.Controls.Add(Me.d47a)
        Me.PanelPermanentes.Controls.Add(Me.d47n)
        Me.PanelPermanentes.Controls.Add(Me.d46)
        Me.PanelPermanentes.Controls.Add(Me.d46a)
        Me.PanelPermanentes.Controls.Add(Me.d46n)
        Me.PanelPermanentes.Controls.Add(Me.d45)
        Me.PanelPermanentes.Controls.Add(Me.d45a)
        Me.PanelPermanentes.Controls.Add(Me.d45n)
        Me.PanelPermanentes.Controls.Add(Me.d44)
        Me.PanelPermanentes.Controls.Add(Me.d44a)
        Me.PanelPermanentes.Controls.Add(Me.d44n)
        Me.PanelPermanentes.Controls.Add(Me.d43)
        Me.PanelPermanentes.Controls.Add(Me.d43a)
        Me.PanelPermanentes.Controls.Add(Me.d43n)
        Me.PanelPermanentes.Controls.Add(Me.d42)
        Me.PanelPermanentes.Controls.Add(Me.d42a)
        Me.PanelPermanentes.Controls.Add(Me.d42n)
        Me.PanelPermanentes.Controls.Add(Me.d41)
        Me.PanelPermanentes.Controls.Add(Me.d41a)
        Me.PanelPermanentes.Controls.Add(Me.d41n)
        Me.PanelPermanentes.Controls.Add(Me.d31)
        Me.PanelPermanentes.Controls.Add(Me.d31a)
        Me.PanelPermanentes.Controls.Add(Me.d31n)
        Me.PanelPermanentes.Controls.Add(Me.d32)
        Me.PanelPermanentes.Controls.Add(Me.d32a)
        Me.PanelPermanentes.Controls.Add(Me.d32n)
        Me.PanelPermanentes.Controls.Add(Me.d33)
        Me.PanelPermanentes.Controls.Add(Me.d33a)
        Me.PanelPermanentes.Controls.Add(Me.d33n)
        Me.PanelPermanentes.Controls.Add(Me.d34)
        Me.PanelPermanentes.Controls.Add(Me.d34a)
        Me.PanelPermanentes.Controls.Add(Me.d34n)
        Me.PanelPermanentes.Controls.Add(Me.d35)
        Me.PanelPermanentes.Controls.Add(Me.d35a)
        Me.PanelPermanentes.Controls.Add(Me.d35n)
        Me.PanelPermanentes.Controls.Add(Me.d36)
        Me.PanelPermanentes.Controls.Add(Me.d36a)
        Me.PanelPermanentes.Controls.Add(Me.d36n)
        Me.PanelPermanentes.Controls.Add(Me.d37)
        Me.PanelPermanentes.Controls.Add(Me.d37a)
        Me.PanelPermanentes.Controls.Add(Me.d37n)
        Me.PanelPermanentes.Controls.Add(Me.d38)
        Me.PanelPermanentes.Controls.Add(Me.d38a)
        Me.PanelPermanentes.Controls.Add(Me.d38n)
        Me.PanelPermanentes.BackColor = System.Drawing.Color.White
        Me.PanelPermanentes.Location = New System.Drawing.Point(10, 50)
        Me.PanelPermanentes.Name = "PanelPermanentes"
        Me.PanelPermanentes.Size = New System.Drawing.Size(450, 120)
        Me.PanelPermanentes.TabIndex = 5
        '
        'd18
        '
        Me.d18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d18.Image = CType(resources.GetObject("d18.Image"), System.Drawing.Image)
        Me.d18.Location = New System.Drawing.Point(4, 5)
        Me.d18.Name = "d18"
        Me.d18.Size = New System.Drawing.Size(24, 50)
        Me.d18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d18.TabIndex = 0
        Me.d18.TabStop = False
        Me.d18.Tag = "18"
        '
        'd18a
        '
        Me.d18a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d18a.Image = CType(resources.GetObject("d18a.Image"), System.Drawing.Image)
        Me.d18a.Location = New System.Drawing.Point(4, 5)
        Me.d18a.Name = "d18a"
        Me.d18a.Size = New System.Drawing.Size(24, 50)
        Me.d18a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d18a.TabIndex = 1
        Me.d18a.TabStop = False
        Me.d18a.Tag = "18"
        Me.d18a.Visible = False
        '
        'd18n
        '
        Me.d18n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d18n.Image = CType(resources.GetObject("d18n.Image"), System.Drawing.Image)
        Me.d18n.Location = New System.Drawing.Point(4, 5)
        Me.d18n.Name = "d18n"
        Me.d18n.Size = New System.Drawing.Size(24, 50)
        Me.d18n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d18n.TabIndex = 2
        Me.d18n.TabStop = False
        Me.d18n.Tag = "18"
        Me.d18n.Visible = False
        '
        'd17
        '
        Me.d17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d17.Image = CType(resources.GetObject("d17.Image"), System.Drawing.Image)
        Me.d17.Location = New System.Drawing.Point(31, 5)
        Me.d17.Name = "d17"
        Me.d17.Size = New System.Drawing.Size(24, 50)
        Me.d17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d17.TabIndex = 3
        Me.d17.TabStop = False
        Me.d17.Tag = "17"
        '
        'd17a
        '
        Me.d17a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d17a.Image = CType(resources.GetObject("d17a.Image"), System.Drawing.Image)
        Me.d17a.Location = New System.Drawing.Point(31, 5)
        Me.d17a.Name = "d17a"
        Me.d17a.Size = New System.Drawing.Size(24, 50)
        Me.d17a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d17a.TabIndex = 4
        Me.d17a.TabStop = False
        Me.d17a.Tag = "17"
        Me.d17a.Visible = False
        '
        'd17n
        '
        Me.d17n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d17n.Image = CType(resources.GetObject("d17n.Image"), System.Drawing.Image)
        Me.d17n.Location = New System.Drawing.Point(31, 5)
        Me.d17n.Name = "d17n"
        Me.d17n.Size = New System.Drawing.Size(24, 50)
        Me.d17n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d17n.TabIndex = 5
        Me.d17n.TabStop = False
        Me.d17n.Tag = "17"
        Me.d17n.Visible = False
        '
        'd16
        '
        Me.d16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d16.Image = CType(resources.GetObject("d16.Image"), System.Drawing.Image)
        Me.d16.Location = New System.Drawing.Point(58, 5)
        Me.d16.Name = "d16"
        Me.d16.Size = New System.Drawing.Size(24, 50)
        Me.d16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d16.TabIndex = 6
        Me.d16.TabStop = False
        Me.d16.Tag = "16"
        '
        'd16a
        '
        Me.d16a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d16a.Image = CType(resources.GetObject("d16a.Image"), System.Drawing.Image)
        Me.d16a.Location = New System.Drawing.Point(58, 5)
        Me.d16a.Name = "d16a"
        Me.d16a.Size = New System.Drawing.Size(24, 50)
        Me.d16a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d16a.TabIndex = 7
        Me.d16a.TabStop = False
        Me.d16a.Tag = "16"
        Me.d16a.Visible = False
        '
        'd16n
        '
        Me.d16n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d16n.Image = CType(resources.GetObject("d16n.Image"), System.Drawing.Image)
        Me.d16n.Location = New System.Drawing.Point(58, 5)
        Me.d16n.Name = "d16n"
        Me.d16n.Size = New System.Drawing.Size(24, 50)
        Me.d16n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d16n.TabIndex = 8
        Me.d16n.TabStop = False
        Me.d16n.Tag = "16"
        Me.d16n.Visible = False
        '
        'd15
        '
        Me.d15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d15.Image = CType(resources.GetObject("d15.Image"), System.Drawing.Image)
        Me.d15.Location = New System.Drawing.Point(85, 5)
        Me.d15.Name = "d15"
        Me.d15.Size = New System.Drawing.Size(24, 50)
        Me.d15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d15.TabIndex = 9
        Me.d15.TabStop = False
        Me.d15.Tag = "15"
        '
        'd15a
        '
        Me.d15a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d15a.Image = CType(resources.GetObject("d15a.Image"), System.Drawing.Image)
        Me.d15a.Location = New System.Drawing.Point(85, 5)
        Me.d15a.Name = "d15a"
        Me.d15a.Size = New System.Drawing.Size(24, 50)
        Me.d15a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d15a.TabIndex = 10
        Me.d15a.TabStop = False
        Me.d15a.Tag = "15"
        Me.d15a.Visible = False
        '
        'd15n
        '
        Me.d15n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d15n.Image = CType(resources.GetObject("d15n.Image"), System.Drawing.Image)
        Me.d15n.Location = New System.Drawing.Point(85, 5)
        Me.d15n.Name = "d15n"
        Me.d15n.Size = New System.Drawing.Size(24, 50)
        Me.d15n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d15n.TabIndex = 11
        Me.d15n.TabStop = False
        Me.d15n.Tag = "15"
        Me.d15n.Visible = False
        '
        'd14
        '
        Me.d14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d14.Image = CType(resources.GetObject("d14.Image"), System.Drawing.Image)
        Me.d14.Location = New System.Drawing.Point(112, 5)
        Me.d14.Name = "d14"
        Me.d14.Size = New System.Drawing.Size(24, 50)
        Me.d14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d14.TabIndex = 12
        Me.d14.TabStop = False
        Me.d14.Tag = "14"
        '
        'd14a
        '
        Me.d14a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d14a.Image = CType(resources.GetObject("d14a.Image"), System.Drawing.Image)
        Me.d14a.Location = New System.Drawing.Point(112, 5)
        Me.d14a.Name = "d14a"
        Me.d14a.Size = New System.Drawing.Size(24, 50)
        Me.d14a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d14a.TabIndex = 13
        Me.d14a.TabStop = False
        Me.d14a.Tag = "14"
        Me.d14a.Visible = False
        '
        'd14n
        '
        Me.d14n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d14n.Image = CType(resources.GetObject("d14n.Image"), System.Drawing.Image)
        Me.d14n.Location = New System.Drawing.Point(112, 5)
        Me.d14n.Name = "d14n"
        Me.d14n.Size = New System.Drawing.Size(24, 50)
        Me.d14n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d14n.TabIndex = 14
        Me.d14n.TabStop = False
        Me.d14n.Tag = "14"
        Me.d14n.Visible = False
        '
        'd13
        '
        Me.d13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d13.Image = CType(resources.GetObject("d13.Image"), System.Drawing.Image)
        Me.d13.Location = New System.Drawing.Point(139, 5)
        Me.d13.Name = "d13"
        Me.d13.Size = New System.Drawing.Size(24, 50)
        Me.d13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d13.TabIndex = 15
        Me.d13.TabStop = False
        Me.d13.Tag = "13"
        '
        'd13a
        '
        Me.d13a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d13a.Image = CType(resources.GetObject("d13a.Image"), System.Drawing.Image)
        Me.d13a.Location = New System.Drawing.Point(139, 5)
        Me.d13a.Name = "d13a"
        Me.d13a.Size = New System.Drawing.Size(24, 50)
        Me.d13a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d13a.TabIndex = 16
        Me.d13a.TabStop = False
        Me.d13a.Tag = "13"
        Me.d13a.Visible = False
        '
        'd13n
        '
        Me.d13n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d13n.Image = CType(resources.GetObject("d13n.Image"), System.Drawing.Image)
        Me.d13n.Location = New System.Drawing.Point(139, 5)
        Me.d13n.Name = "d13n"
        Me.d13n.Size = New System.Drawing.Size(24, 50)
        Me.d13n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d13n.TabIndex = 17
        Me.d13n.TabStop = False
        Me.d13n.Tag = "13"
        Me.d13n.Visible = False
        '
        'd12
        '
        Me.d12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d12.Image = CType(resources.GetObject("d12.Image"), System.Drawing.Image)
        Me.d12.Location = New System.Drawing.Point(166, 5)
        Me.d12.Name = "d12"
        Me.d12.Size = New System.Drawing.Size(24, 50)
        Me.d12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d12.TabIndex = 18
        Me.d12.TabStop = False
        Me.d12.Tag = "12"
        '
        'd12a
        '
        Me.d12a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d12a.Image = CType(resources.GetObject("d12a.Image"), System.Drawing.Image)
        Me.d12a.Location = New System.Drawing.Point(166, 5)
        Me.d12a.Name = "d12a"
        Me.d12a.Size = New System.Drawing.Size(24, 50)
        Me.d12a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d12a.TabIndex = 19
        Me.d12a.TabStop = False
        Me.d12a.Tag = "12"
        Me.d12a.Visible = False
        '
        'd12n
        '
        Me.d12n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d12n.Image = CType(resources.GetObject("d12n.Image"), System.Drawing.Image)
        Me.d12n.Location = New System.Drawing.Point(166, 5)
        Me.d12n.Name = "d12n"
        Me.d12n.Size = New System.Drawing.Size(24, 50)
        Me.d12n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d12n.TabIndex = 20
        Me.d12n.TabStop = False
        Me.d12n.Tag = "12"
        Me.d12n.Visible = False
        '
        'd11
        '
        Me.d11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d11.Image = CType(resources.GetObject("d11.Image"), System.Drawing.Image)
        Me.d11.Location = New System.Drawing.Point(193, 5)
        Me.d11.Name = "d11"
        Me.d11.Size = New System.Drawing.Size(24, 50)
        Me.d11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d11.TabIndex = 21
        Me.d11.TabStop = False
        Me.d11.Tag = "11"
        '
        'd11a
        '
        Me.d11a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d11a.Image = CType(resources.GetObject("d11a.Image"), System.Drawing.Image)
        Me.d11a.Location = New System.Drawing.Point(193, 5)
        Me.d11a.Name = "d11a"
        Me.d11a.Size = New System.Drawing.Size(24, 50)
        Me.d11a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d11a.TabIndex = 22
        Me.d11a.TabStop = False
        Me.d11a.Tag = "11"
        Me.d11a.Visible = False
        '
        'd11n
        '
        Me.d11n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d11n.Image = CType(resources.GetObject("d11n.Image"), System.Drawing.Image)
        Me.d11n.Location = New System.Drawing.Point(193, 5)
        Me.d11n.Name = "d11n"
        Me.d11n.Size = New System.Drawing.Size(24, 50)
        Me.d11n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d11n.TabIndex = 23
        Me.d11n.TabStop = False
        Me.d11n.Tag = "11"
        Me.d11n.Visible = False
        '
        'd21
        '
        Me.d21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d21.Image = CType(resources.GetObject("d21.Image"), System.Drawing.Image)
        Me.d21.Location = New System.Drawing.Point(228, 5)
        Me.d21.Name = "d21"
        Me.d21.Size = New System.Drawing.Size(24, 50)
        Me.d21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d21.TabIndex = 24
        Me.d21.TabStop = False
        Me.d21.Tag = "21"
        '
        'd21a
        '
        Me.d21a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d21a.Image = CType(resources.GetObject("d21a.Image"), System.Drawing.Image)
        Me.d21a.Location = New System.Drawing.Point(228, 5)
        Me.d21a.Name = "d21a"
        Me.d21a.Size = New System.Drawing.Size(24, 50)
        Me.d21a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d21a.TabIndex = 25
        Me.d21a.TabStop = False
        Me.d21a.Tag = "21"
        Me.d21a.Visible = False
        '
        'd21n
        '
        Me.d21n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d21n.Image = CType(resources.GetObject("d21n.Image"), System.Drawing.Image)
        Me.d21n.Location = New System.Drawing.Point(228, 5)
        Me.d21n.Name = "d21n"
        Me.d21n.Size = New System.Drawing.Size(24, 50)
        Me.d21n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d21n.TabIndex = 26
        Me.d21n.TabStop = False
        Me.d21n.Tag = "21"
        Me.d21n.Visible = False
        '
        'd22
        '
        Me.d22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d22.Image = CType(resources.GetObject("d22.Image"), System.Drawing.Image)
        Me.d22.Location = New System.Drawing.Point(255, 5)
        Me.d22.Name = "d22"
        Me.d22.Size = New System.Drawing.Size(24, 50)
        Me.d22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d22.TabIndex = 27
        Me.d22.TabStop = False
        Me.d22.Tag = "22"
        '
        'd22a
        '
        Me.d22a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d22a.Image = CType(resources.GetObject("d22a.Image"), System.Drawing.Image)
        Me.d22a.Location = New System.Drawing.Point(255, 5)
        Me.d22a.Name = "d22a"
        Me.d22a.Size = New System.Drawing.Size(24, 50)
        Me.d22a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d22a.TabIndex = 28
        Me.d22a.TabStop = False
        Me.d22a.Tag = "22"
        Me.d22a.Visible = False
        '
        'd22n
        '
        Me.d22n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d22n.Image = CType(resources.GetObject("d22n.Image"), System.Drawing.Image)
        Me.d22n.Location = New System.Drawing.Point(255, 5)
        Me.d22n.Name = "d22n"
        Me.d22n.Size = New System.Drawing.Size(24, 50)
        Me.d22n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d22n.TabIndex = 29
        Me.d22n.TabStop = False
        Me.d22n.Tag = "22"
        Me.d22n.Visible = False
        '
        'd23
        '
        Me.d23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d23.Image = CType(resources.GetObject("d23.Image"), System.Drawing.Image)
        Me.d23.Location = New System.Drawing.Point(282, 5)
        Me.d23.Name = "d23"
        Me.d23.Size = New System.Drawing.Size(24, 50)
        Me.d23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d23.TabIndex = 30
        Me.d23.TabStop = False
        Me.d23.Tag = "23"
        '
        'd23a
        '
        Me.d23a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d23a.Image = CType(resources.GetObject("d23a.Image"), System.Drawing.Image)
        Me.d23a.Location = New System.Drawing.Point(282, 5)
        Me.d23a.Name = "d23a"
        Me.d23a.Size = New System.Drawing.Size(24, 50)
        Me.d23a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d23a.TabIndex = 31
        Me.d23a.TabStop = False
        Me.d23a.Tag = "23"
        Me.d23a.Visible = False
        '
        'd23n
        '
        Me.d23n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d23n.Image = CType(resources.GetObject("d23n.Image"), System.Drawing.Image)
        Me.d23n.Location = New System.Drawing.Point(282, 5)
        Me.d23n.Name = "d23n"
        Me.d23n.Size = New System.Drawing.Size(24, 50)
        Me.d23n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d23n.TabIndex = 32
        Me.d23n.TabStop = False
        Me.d23n.Tag = "23"
        Me.d23n.Visible = False
        '
        'd24
        '
        Me.d24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d24.Image = CType(resources.GetObject("d24.Image"), System.Drawing.Image)
        Me.d24.Location = New System.Drawing.Point(309, 5)
        Me.d24.Name = "d24"
        Me.d24.Size = New System.Drawing.Size(24, 50)
        Me.d24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d24.TabIndex = 33
        Me.d24.TabStop = False
        Me.d24.Tag = "24"
        '
        'd24a
        '
        Me.d24a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d24a.Image = CType(resources.GetObject("d24a.Image"), System.Drawing.Image)
        Me.d24a.Location = New System.Drawing.Point(309, 5)
        Me.d24a.Name = "d24a"
        Me.d24a.Size = New System.Drawing.Size(24, 50)
        Me.d24a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d24a.TabIndex = 34
        Me.d24a.TabStop = False
        Me.d24a.Tag = "24"
        Me.d24a.Visible = False
        '
        'd24n
        '
        Me.d24n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d24n.Image = CType(resources.GetObject("d24n.Image"), System.Drawing.Image)
        Me.d24n.Location = New System.Drawing.Point(309, 5)
        Me.d24n.Name = "d24n"
        Me.d24n.Size = New System.Drawing.Size(24, 50)
        Me.d24n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d24n.TabIndex = 35
        Me.d24n.TabStop = False
        Me.d24n.Tag = "24"
        Me.d24n.Visible = False
        '
        'd25
        '
        Me.d25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d25.Image = CType(resources.GetObject("d25.Image"), System.Drawing.Image)
        Me.d25.Location = New System.Drawing.Point(336, 5)
        Me.d25.Name = "d25"
        Me.d25.Size = New System.Drawing.Size(24, 50)
        Me.d25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d25.TabIndex = 36
        Me.d25.TabStop = False
        Me.d25.Tag = "25"
        '
        'd25a
        '
        Me.d25a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d25a.Image = CType(resources.GetObject("d25a.Image"), System.Drawing.Image)
        Me.d25a.Location = New System.Drawing.Point(336, 5)
        Me.d25a.Name = "d25a"
        Me.d25a.Size = New System.Drawing.Size(24, 50)
        Me.d25a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d25a.TabIndex = 37
        Me.d25a.TabStop = False
        Me.d25a.Tag = "25"
        Me.d25a.Visible = False
        '
        'd25n
        '
        Me.d25n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d25n.Image = CType(resources.GetObject("d25n.Image"), System.Drawing.Image)
        Me.d25n.Location = New System.Drawing.Point(336, 5)
        Me.d25n.Name = "d25n"
        Me.d25n.Size = New System.Drawing.Size(24, 50)
        Me.d25n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d25n.TabIndex = 38
        Me.d25n.TabStop = False
        Me.d25n.Tag = "25"
        Me.d25n.Visible = False
        '
        'd26
        '
        Me.d26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d26.Image = CType(resources.GetObject("d26.Image"), System.Drawing.Image)
        Me.d26.Location = New System.Drawing.Point(363, 5)
        Me.d26.Name = "d26"
        Me.d26.Size = New System.Drawing.Size(24, 50)
        Me.d26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d26.TabIndex = 39
        Me.d26.TabStop = False
        Me.d26.Tag = "26"
        '
        'd26a
        '
        Me.d26a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d26a.Image = CType(resources.GetObject("d26a.Image"), System.Drawing.Image)
        Me.d26a.Location = New System.Drawing.Point(363, 5)
        Me.d26a.Name = "d26a"
        Me.d26a.Size = New System.Drawing.Size(24, 50)
        Me.d26a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d26a.TabIndex = 40
        Me.d26a.TabStop = False
        Me.d26a.Tag = "26"
        Me.d26a.Visible = False
        '
        'd26n
        '
        Me.d26n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d26n.Image = CType(resources.GetObject("d26n.Image"), System.Drawing.Image)
        Me.d26n.Location = New System.Drawing.Point(363, 5)
        Me.d26n.Name = "d26n"
        Me.d26n.Size = New System.Drawing.Size(24, 50)
        Me.d26n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d26n.TabIndex = 41
        Me.d26n.TabStop = False
        Me.d26n.Tag = "26"
        Me.d26n.Visible = False
        '
        'd27
        '
        Me.d27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d27.Image = CType(resources.GetObject("d27.Image"), System.Drawing.Image)
        Me.d27.Location = New System.Drawing.Point(390, 5)
        Me.d27.Name = "d27"
        Me.d27.Size = New System.Drawing.Size(24, 50)
        Me.d27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d27.TabIndex = 42
        Me.d27.TabStop = False
        Me.d27.Tag = "27"
        '
        'd27a
        '
        Me.d27a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d27a.Image = CType(resources.GetObject("d27a.Image"), System.Drawing.Image)
        Me.d27a.Location = New System.Drawing.Point(390, 5)
        Me.d27a.Name = "d27a"
        Me.d27a.Size = New System.Drawing.Size(24, 50)
        Me.d27a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d27a.TabIndex = 43
        Me.d27a.TabStop = False
        Me.d27a.Tag = "27"
        Me.d27a.Visible = False
        '
        'd27n
        '
        Me.d27n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d27n.Image = CType(resources.GetObject("d27n.Image"), System.Drawing.Image)
        Me.d27n.Location = New System.Drawing.Point(390, 5)
        Me.d27n.Name = "d27n"
        Me.d27n.Size = New System.Drawing.Size(24, 50)
        Me.d27n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d27n.TabIndex = 44
        Me.d27n.TabStop = False
        Me.d27n.Tag = "27"
        Me.d27n.Visible = False
        '
        'd28
        '
        Me.d28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d28.Image = CType(resources.GetObject("d28.Image"), System.Drawing.Image)
        Me.d28.Location = New System.Drawing.Point(417, 5)
        Me.d28.Name = "d28"
        Me.d28.Size = New System.Drawing.Size(24, 50)
        Me.d28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d28.TabIndex = 45
        Me.d28.TabStop = False
        Me.d28.Tag = "28"
        '
        'd28a
        '
        Me.d28a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d28a.Image = CType(resources.GetObject("d28a.Image"), System.Drawing.Image)
        Me.d28a.Location = New System.Drawing.Point(417, 5)
        Me.d28a.Name = "d28a"
        Me.d28a.Size = New System.Drawing.Size(24, 50)
        Me.d28a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d28a.TabIndex = 46
        Me.d28a.TabStop = False
        Me.d28a.Tag = "28"
        Me.d28a.Visible = False
        '
        'd28n
        '
        Me.d28n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d28n.Image = CType(resources.GetObject("d28n.Image"), System.Drawing.Image)
        Me.d28n.Location = New System.Drawing.Point(417, 5)
        Me.d28n.Name = "d28n"
        Me.d28n.Size = New System.Drawing.Size(24, 50)
        Me.d28n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d28n.TabIndex = 47
        Me.d28n.TabStop = False
        Me.d28n.Tag = "28"
        Me.d28n.Visible = False
        '
        'd48
        '
        Me.d48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d48.Image = CType(resources.GetObject("d48.Image"), System.Drawing.Image)
        Me.d48.Location = New System.Drawing.Point(4, 65)
        Me.d48.Name = "d48"
        Me.d48.Size = New System.Drawing.Size(24, 50)
        Me.d48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d48.TabIndex = 48
        Me.d48.TabStop = False
        Me.d48.Tag = "48"
        '
        'd48a
        '
        Me.d48a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d48a.Image = CType(resources.GetObject("d48a.Image"), System.Drawing.Image)
        Me.d48a.Location = New System.Drawing.Point(4, 65)
        Me.d48a.Name = "d48a"
        Me.d48a.Size = New System.Drawing.Size(24, 50)
        Me.d48a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d48a.TabIndex = 49
        Me.d48a.TabStop = False
        Me.d48a.Tag = "48"
        Me.d48a.Visible = False
        '
        'd48n
        '
        Me.d48n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d48n.Image = CType(resources.GetObject("d48n.Image"), System.Drawing.Image)
        Me.d48n.Location = New System.Drawing.Point(4, 65)
        Me.d48n.Name = "d48n"
        Me.d48n.Size = New System.Drawing.Size(24, 50)
        Me.d48n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d48n.TabIndex = 50
        Me.d48n.TabStop = False
        Me.d48n.Tag = "48"
        Me.d48n.Visible = False
        '
        'd47
        '
        Me.d47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d47.Image = CType(resources.GetObject("d47.Image"), System.Drawing.Image)
        Me.d47.Location = New System.Drawing.Point(31, 65)
        Me.d47.Name = "d47"
        Me.d47.Size = New System.Drawing.Size(24, 50)
        Me.d47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d47.TabIndex = 51
        Me.d47.TabStop = False
        Me.d47.Tag = "47"
        '
        'd47a
        '
        Me.d47a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d47a.Image = CType(resources.GetObject("d47a.Image"), System.Drawing.Image)
        Me.d47a.Location = New System.Drawing.Point(31, 65)
        Me.d47a.Name = "d47a"
        Me.d47a.Size = New System.Drawing.Size(24, 50)
        Me.d47a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d47a.TabIndex = 52
        Me.d47a.TabStop = False
        Me.d47a.Tag = "47"
        Me.d47a.Visible = False
        '
        'd47n
        '
        Me.d47n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d47n.Image = CType(resources.GetObject("d47n.Image"), System.Drawing.Image)
        Me.d47n.Location = New System.Drawing.Point(31, 65)
        Me.d47n.Name = "d47n"
        Me.d47n.Size = New System.Drawing.Size(24, 50)
        Me.d47n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d47n.TabIndex = 53
        Me.d47n.TabStop = False
        Me.d47n.Tag = "47"
        Me.d47n.Visible = False
        '
        'd46
        '
        Me.d46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d46.Image = CType(resources.GetObject("d46.Image"), System.Drawing.Image)
        Me.d46.Location = New System.Drawing.Point(58, 65)
        Me.d46.Name = "d46"
        Me.d46.Size = New System.Drawing.Size(24, 50)
        Me.d46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d46.TabIndex = 54
        Me.d46.TabStop = False
        Me.d46.Tag = "46"
        '
        'd46a
        '
        Me.d46a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d46a.Image = CType(resources.GetObject("d46a.Image"), System.Drawing.Image)
        Me.d46a.Location = New System.Drawing.Point(58, 65)
        Me.d46a.Name = "d46a"
        Me.d46a.Size = New System.Drawing.Size(24, 50)
        Me.d46a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d46a.TabIndex = 55
        Me.d46a.TabStop = False
        Me.d46a.Tag = "46"
        Me.d46a.Visible = False
        '
        'd46n
        '
        Me.d46n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d46n.Image = CType(resources.GetObject("d46n.Image"), System.Drawing.Image)
        Me.d46n.Location = New System.Drawing.Point(58, 65)
        Me.d46n.Name = "d46n"
        Me.d46n.Size = New System.Drawing.Size(24, 50)
        Me.d46n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d46n.TabIndex = 56
        Me.d46n.TabStop = False
        Me.d46n.Tag = "46"
        Me.d46n.Visible = False
        '
        'd45
        '
        Me.d45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d45.Image = CType(resources.GetObject("d45.Image"), System.Drawing.Image)
        Me.d45.Location = New System.Drawing.Point(85, 65)
        Me.d45.Name = "d45"
        Me.d45.Size = New System.Drawing.Size(24, 50)
        Me.d45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d45.TabIndex = 57
        Me.d45.TabStop = False
        Me.d45.Tag = "45"
        '
        'd45a
        '
        Me.d45a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d45a.Image = CType(resources.GetObject("d45a.Image"), System.Drawing.Image)
        Me.d45a.Location = New System.Drawing.Point(85, 65)
        Me.d45a.Name = "d45a"
        Me.d45a.Size = New System.Drawing.Size(24, 50)
        Me.d45a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d45a.TabIndex = 58
        Me.d45a.TabStop = False
        Me.d45a.Tag = "45"
        Me.d45a.Visible = False
        '
        'd45n
        '
        Me.d45n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d45n.Image = CType(resources.GetObject("d45n.Image"), System.Drawing.Image)
        Me.d45n.Location = New System.Drawing.Point(85, 65)
        Me.d45n.Name = "d45n"
        Me.d45n.Size = New System.Drawing.Size(24, 50)
        Me.d45n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d45n.TabIndex = 59
        Me.d45n.TabStop = False
        Me.d45n.Tag = "45"
        Me.d45n.Visible = False
        '
        'd44
        '
        Me.d44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d44.Image = CType(resources.GetObject("d44.Image"), System.Drawing.Image)
        Me.d44.Location = New System.Drawing.Point(112, 65)
        Me.d44.Name = "d44"
        Me.d44.Size = New System.Drawing.Size(24, 50)
        Me.d44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d44.TabIndex = 60
        Me.d44.TabStop = False
        Me.d44.Tag = "44"
        '
        'd44a
        '
        Me.d44a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d44a.Image = CType(resources.GetObject("d44a.Image"), System.Drawing.Image)
        Me.d44a.Location = New System.Drawing.Point(112, 65)
        Me.d44a.Name = "d44a"
        Me.d44a.Size = New System.Drawing.Size(24, 50)
        Me.d44a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d44a.TabIndex = 61
        Me.d44a.TabStop = False
        Me.d44a.Tag = "44"
        Me.d44a.Visible = False
        '
        'd44n
        '
        Me.d44n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d44n.Image = CType(resources.GetObject("d44n.Image"), System.Drawing.Image)
        Me.d44n.Location = New System.Drawing.Point(112, 65)
        Me.d44n.Name = "d44n"
        Me.d44n.Size = New System.Drawing.Size(24, 50)
        Me.d44n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d44n.TabIndex = 62
        Me.d44n.TabStop = False
        Me.d44n.Tag = "44"
        Me.d44n.Visible = False
        '
        'd43
        '
        Me.d43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d43.Image = CType(resources.GetObject("d43.Image"), System.Drawing.Image)
        Me.d43.Location = New System.Drawing.Point(139, 65)
        Me.d43.Name = "d43"
        Me.d43.Size = New System.Drawing.Size(24, 50)
        Me.d43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d43.TabIndex = 63
        Me.d43.TabStop = False
        Me.d43.Tag = "43"
        '
        'd43a
        '
        Me.d43a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d43a.Image = CType(resources.GetObject("d43a.Image"), System.Drawing.Image)
        Me.d43a.Location = New System.Drawing.Point(139, 65)
        Me.d43a.Name = "d43a"
        Me.d43a.Size = New System.Drawing.Size(24, 50)
        Me.d43a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d43a.TabIndex = 64
        Me.d43a.TabStop = False
        Me.d43a.Tag = "43"
        Me.d43a.Visible = False
        '
        'd43n
        '
        Me.d43n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d43n.Image = CType(resources.GetObject("d43n.Image"), System.Drawing.Image)
        Me.d43n.Location = New System.Drawing.Point(139, 65)
        Me.d43n.Name = "d43n"
        Me.d43n.Size = New System.Drawing.Size(24, 50)
        Me.d43n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d43n.TabIndex = 65
        Me.d43n.TabStop = False
        Me.d43n.Tag = "43"
        Me.d43n.Visible = False
        '
        'd42
        '
        Me.d42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d42.Image = CType(resources.GetObject("d42.Image"), System.Drawing.Image)
        Me.d42.Location = New System.Drawing.Point(166, 65)
        Me.d42.Name = "d42"
        Me.d42.Size = New System.Drawing.Size(24, 50)
        Me.d42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d42.TabIndex = 66
        Me.d42.TabStop = False
        Me.d42.Tag = "42"
        '
        'd42a
        '
        Me.d42a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d42a.Image = CType(resources.GetObject("d42a.Image"), System.Drawing.Image)
        Me.d42a.Location = New System.Drawing.Point(166, 65)
        Me.d42a.Name = "d42a"
        Me.d42a.Size = New System.Drawing.Size(24, 50)
        Me.d42a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d42a.TabIndex = 67
        Me.d42a.TabStop = False
        Me.d42a.Tag = "42"
        Me.d42a.Visible = False
        '
        'd42n
        '
        Me.d42n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d42n.Image = CType(resources.GetObject("d42n.Image"), System.Drawing.Image)
        Me.d42n.Location = New System.Drawing.Point(166, 65)
        Me.d42n.Name = "d42n"
        Me.d42n.Size = New System.Drawing.Size(24, 50)
        Me.d42n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d42n.TabIndex = 68
        Me.d42n.TabStop = False
        Me.d42n.Tag = "42"
        Me.d42n.Visible = False
        '
        'd41
        '
        Me.d41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d41.Image = CType(resources.GetObject("d41.Image"), System.Drawing.Image)
        Me.d41.Location = New System.Drawing.Point(193, 65)
        Me.d41.Name = "d41"
        Me.d41.Size = New System.Drawing.Size(24, 50)
        Me.d41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d41.TabIndex = 69
        Me.d41.TabStop = False
        Me.d41.Tag = "41"
        '
        'd41a
        '
        Me.d41a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d41a.Image = CType(resources.GetObject("d41a.Image"), System.Drawing.Image)
        Me.d41a.Location = New System.Drawing.Point(193, 65)
        Me.d41a.Name = "d41a"
        Me.d41a.Size = New System.Drawing.Size(24, 50)
        Me.d41a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d41a.TabIndex = 70
        Me.d41a.TabStop = False
        Me.d41a.Tag = "41"
        Me.d41a.Visible = False
        '
        'd41n
        '
        Me.d41n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d41n.Image = CType(resources.GetObject("d41n.Image"), System.Drawing.Image)
        Me.d41n.Location = New System.Drawing.Point(193, 65)
        Me.d41n.Name = "d41n"
        Me.d41n.Size = New System.Drawing.Size(24, 50)
        Me.d41n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d41n.TabIndex = 71
        Me.d41n.TabStop = False
        Me.d41n.Tag = "41"
        Me.d41n.Visible = False
        '
        'd31
        '
        Me.d31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d31.Image = CType(resources.GetObject("d31.Image"), System.Drawing.Image)
        Me.d31.Location = New System.Drawing.Point(228, 65)
        Me.d31.Name = "d31"
        Me.d31.Size = New System.Drawing.Size(24, 50)
        Me.d31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d31.TabIndex = 72
        Me.d31.TabStop = False
        Me.d31.Tag = "31"
        '
        'd31a
        '
        Me.d31a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d31a.Image = CType(resources.GetObject("d31a.Image"), System.Drawing.Image)
        Me.d31a.Location = New System.Drawing.Point(228, 65)
        Me.d31a.Name = "d31a"
        Me.d31a.Size = New System.Drawing.Size(24, 50)
        Me.d31a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d31a.TabIndex = 73
        Me.d31a.TabStop = False
        Me.d31a.Tag = "31"
        Me.d31a.Visible = False
        '
        'd31n
        '
        Me.d31n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d31n.Image = CType(resources.GetObject("d31n.Image"), System.Drawing.Image)
        Me.d31n.Location = New System.Drawing.Point(228, 65)
        Me.d31n.Name = "d31n"
        Me.d31n.Size = New System.Drawing.Size(24, 50)
        Me.d31n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d31n.TabIndex = 74
        Me.d31n.TabStop = False
        Me.d31n.Tag = "31"
        Me.d31n.Visible = False
        '
        'd32
        '
        Me.d32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d32.Image = CType(resources.GetObject("d32.Image"), System.Drawing.Image)
        Me.d32.Location = New System.Drawing.Point(255, 65)
        Me.d32.Name = "d32"
        Me.d32.Size = New System.Drawing.Size(24, 50)
        Me.d32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d32.TabIndex = 75
        Me.d32.TabStop = False
        Me.d32.Tag = "32"
        '
        'd32a
        '
        Me.d32a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d32a.Image = CType(resources.GetObject("d32a.Image"), System.Drawing.Image)
        Me.d32a.Location = New System.Drawing.Point(255, 65)
        Me.d32a.Name = "d32a"
        Me.d32a.Size = New System.Drawing.Size(24, 50)
        Me.d32a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d32a.TabIndex = 76
        Me.d32a.TabStop = False
        Me.d32a.Tag = "32"
        Me.d32a.Visible = False
        '
        'd32n
        '
        Me.d32n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d32n.Image = CType(resources.GetObject("d32n.Image"), System.Drawing.Image)
        Me.d32n.Location = New System.Drawing.Point(255, 65)
        Me.d32n.Name = "d32n"
        Me.d32n.Size = New System.Drawing.Size(24, 50)
        Me.d32n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d32n.TabIndex = 77
        Me.d32n.TabStop = False
        Me.d32n.Tag = "32"
        Me.d32n.Visible = False
        '
        'd33
        '
        Me.d33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d33.Image = CType(resources.GetObject("d33.Image"), System.Drawing.Image)
        Me.d33.Location = New System.Drawing.Point(282, 65)
        Me.d33.Name = "d33"
        Me.d33.Size = New System.Drawing.Size(24, 50)
        Me.d33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d33.TabIndex = 78
        Me.d33.TabStop = False
        Me.d33.Tag = "33"
        '
        'd33a
        '
        Me.d33a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d33a.Image = CType(resources.GetObject("d33a.Image"), System.Drawing.Image)
        Me.d33a.Location = New System.Drawing.Point(282, 65)
        Me.d33a.Name = "d33a"
        Me.d33a.Size = New System.Drawing.Size(24, 50)
        Me.d33a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d33a.TabIndex = 79
        Me.d33a.TabStop = False
        Me.d33a.Tag = "33"
        Me.d33a.Visible = False
        '
        'd33n
        '
        Me.d33n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d33n.Image = CType(resources.GetObject("d33n.Image"), System.Drawing.Image)
        Me.d33n.Location = New System.Drawing.Point(282, 65)
        Me.d33n.Name = "d33n"
        Me.d33n.Size = New System.Drawing.Size(24, 50)
        Me.d33n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d33n.TabIndex = 80
        Me.d33n.TabStop = False
        Me.d33n.Tag = "33"
        Me.d33n.Visible = False
        '
        'd34
        '
        Me.d34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d34.Image = CType(resources.GetObject("d34.Image"), System.Drawing.Image)
        Me.d34.Location = New System.Drawing.Point(309, 65)
        Me.d34.Name = "d34"
        Me.d34.Size = New System.Drawing.Size(24, 50)
        Me.d34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d34.TabIndex = 81
        Me.d34.TabStop = False
        Me.d34.Tag = "34"
        '
        'd34a
        '
        Me.d34a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d34a.Image = CType(resources.GetObject("d34a.Image"), System.Drawing.Image)
        Me.d34a.Location = New System.Drawing.Point(309, 65)
        Me.d34a.Name = "d34a"
        Me.d34a.Size = New System.Drawing.Size(24, 50)
        Me.d34a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d34a.TabIndex = 82
        Me.d34a.TabStop = False
        Me.d34a.Tag = "34"
        Me.d34a.Visible = False
        '
        'd34n
        '
        Me.d34n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d34n.Image = CType(resources.GetObject("d34n.Image"), System.Drawing.Image)
        Me.d34n.Location = New System.Drawing.Point(309, 65)
        Me.d34n.Name = "d34n"
        Me.d34n.Size = New System.Drawing.Size(24, 50)
        Me.d34n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d34n.TabIndex = 83
        Me.d34n.TabStop = False
        Me.d34n.Tag = "34"
        Me.d34n.Visible = False
        '
        'd35
        '
        Me.d35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d35.Image = CType(resources.GetObject("d35.Image"), System.Drawing.Image)
        Me.d35.Location = New System.Drawing.Point(336, 65)
        Me.d35.Name = "d35"
        Me.d35.Size = New System.Drawing.Size(24, 50)
        Me.d35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d35.TabIndex = 84
        Me.d35.TabStop = False
        Me.d35.Tag = "35"
        '
        'd35a
        '
        Me.d35a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d35a.Image = CType(resources.GetObject("d35a.Image"), System.Drawing.Image)
        Me.d35a.Location = New System.Drawing.Point(336, 65)
        Me.d35a.Name = "d35a"
        Me.d35a.Size = New System.Drawing.Size(24, 50)
        Me.d35a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d35a.TabIndex = 85
        Me.d35a.TabStop = False
        Me.d35a.Tag = "35"
        Me.d35a.Visible = False
        '
        'd35n
        '
        Me.d35n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d35n.Image = CType(resources.GetObject("d35n.Image"), System.Drawing.Image)
        Me.d35n.Location = New System.Drawing.Point(336, 65)
        Me.d35n.Name = "d35n"
        Me.d35n.Size = New System.Drawing.Size(24, 50)
        Me.d35n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d35n.TabIndex = 86
        Me.d35n.TabStop = False
        Me.d35n.Tag = "35"
        Me.d35n.Visible = False
        '
        'd36
        '
        Me.d36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d36.Image = CType(resources.GetObject("d36.Image"), System.Drawing.Image)
        Me.d36.Location = New System.Drawing.Point(363, 65)
        Me.d36.Name = "d36"
        Me.d36.Size = New System.Drawing.Size(24, 50)
        Me.d36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d36.TabIndex = 87
        Me.d36.TabStop = False
        Me.d36.Tag = "36"
        '
        'd36a
        '
        Me.d36a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d36a.Image = CType(resources.GetObject("d36a.Image"), System.Drawing.Image)
        Me.d36a.Location = New System.Drawing.Point(363, 65)
        Me.d36a.Name = "d36a"
        Me.d36a.Size = New System.Drawing.Size(24, 50)
        Me.d36a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d36a.TabIndex = 88
        Me.d36a.TabStop = False
        Me.d36a.Tag = "36"
        Me.d36a.Visible = False
        '
        'd36n
        '
        Me.d36n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d36n.Image = CType(resources.GetObject("d36n.Image"), System.Drawing.Image)
        Me.d36n.Location = New System.Drawing.Point(363, 65)
        Me.d36n.Name = "d36n"
        Me.d36n.Size = New System.Drawing.Size(24, 50)
        Me.d36n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d36n.TabIndex = 89
        Me.d36n.TabStop = False
        Me.d36n.Tag = "36"
        Me.d36n.Visible = False
        '
        'd37
        '
        Me.d37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d37.Image = CType(resources.GetObject("d37.Image"), System.Drawing.Image)
        Me.d37.Location = New System.Drawing.Point(390, 65)
        Me.d37.Name = "d37"
        Me.d37.Size = New System.Drawing.Size(24, 50)
        Me.d37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d37.TabIndex = 90
        Me.d37.TabStop = False
        Me.d37.Tag = "37"
        '
        'd37a
        '
        Me.d37a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d37a.Image = CType(resources.GetObject("d37a.Image"), System.Drawing.Image)
        Me.d37a.Location = New System.Drawing.Point(390, 65)
        Me.d37a.Name = "d37a"
        Me.d37a.Size = New System.Drawing.Size(24, 50)
        Me.d37a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d37a.TabIndex = 91
        Me.d37a.TabStop = False
        Me.d37a.Tag = "37"
        Me.d37a.Visible = False
        '
        'd37n
        '
        Me.d37n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d37n.Image = CType(resources.GetObject("d37n.Image"), System.Drawing.Image)
        Me.d37n.Location = New System.Drawing.Point(390, 65)
        Me.d37n.Name = "d37n"
        Me.d37n.Size = New System.Drawing.Size(24, 50)
        Me.d37n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d37n.TabIndex = 92
        Me.d37n.TabStop = False
        Me.d37n.Tag = "37"
        Me.d37n.Visible = False
        '
        'd38
        '
        Me.d38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d38.Image = CType(resources.GetObject("d38.Image"), System.Drawing.Image)
        Me.d38.Location = New System.Drawing.Point(417, 65)
        Me.d38.Name = "d38"
        Me.d38.Size = New System.Drawing.Size(24, 50)
        Me.d38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d38.TabIndex = 93
        Me.d38.TabStop = False
        Me.d38.Tag = "38"
        '
        'd38a
        '
        Me.d38a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d38a.Image = CType(resources.GetObject("d38a.Image"), System.Drawing.Image)
        Me.d38a.Location = New System.Drawing.Point(417, 65)
        Me.d38a.Name = "d38a"
        Me.d38a.Size = New System.Drawing.Size(24, 50)
        Me.d38a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d38a.TabIndex = 94
        Me.d38a.TabStop = False
        Me.d38a.Tag = "38"
        Me.d38a.Visible = False
        '
        'd38n
        '
        Me.d38n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d38n.Image = CType(resources.GetObject("d38n.Image"), System.Drawing.Image)
        Me.d38n.Location = New System.Drawing.Point(417, 65)
        Me.d38n.Name = "d38n"
        Me.d38n.Size = New System.Drawing.Size(24, 50)
        Me.d38n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d38n.TabIndex = 95
        Me.d38n.TabStop = False
        Me.d38n.Tag = "38"
        Me.d38n.Visible = False
        '
        'PanelTemporales
        '
        Me.PanelTemporales.Controls.Add(Me.d55)
        Me.PanelTemporales.Controls.Add(Me.d55a)
        Me.PanelTemporales.Controls.Add(Me.d55n)
        Me.PanelTemporales.Controls.Add(Me.d54)
        Me.PanelTemporales.Controls.Add(Me.d54a)
        Me.PanelTemporales.Controls.Add(Me.d54n)
        Me.PanelTemporales.Controls.Add(Me.d53)
        Me.PanelTemporales.Controls.Add(Me.d53a)
        Me.PanelTemporales.Controls.Add(Me.d53n)
        Me.PanelTemporales.Controls.Add(Me.d52)
        Me.PanelTemporales.Controls.Add(Me.d52a)
        Me.PanelTemporales.Controls.Add(Me.d52n)
        Me.PanelTemporales.Controls.Add(Me.d51)
        Me.PanelTemporales.Controls.Add(Me.d51a)
        Me.PanelTemporales.Controls.Add(Me.d51n)
        Me.PanelTemporales.Controls.Add(Me.d61)
        Me.PanelTemporales.Controls.Add(Me.d61a)
        Me.PanelTemporales.Controls.Add(Me.d61n)
        Me.PanelTemporales.Controls.Add(Me.d62)
        Me.PanelTemporales.Controls.Add(Me.d62a)
        Me.PanelTemporales.Controls.Add(Me.d62n)
        Me.PanelTemporales.Controls.Add(Me.d63)
        Me.PanelTemporales.Controls.Add(Me.d63a)
        Me.PanelTemporales.Controls.Add(Me.d63n)
        Me.PanelTemporales.Controls.Add(Me.d64)
        Me.PanelTemporales.Controls.Add(Me.d64a)
        Me.PanelTemporales.Controls.Add(Me.d64n)
        Me.PanelTemporales.Controls.Add(Me.d65)
        Me.PanelTemporales.Controls.Add(Me.d65a)
        Me.PanelTemporales.Controls.Add(Me.d65n)
        Me.PanelTemporales.Controls.Add(Me.d85)
        Me.PanelTemporales.Controls.Add(Me.d85a)
        Me.PanelTemporales.Controls.Add(Me.d85n)
        Me.PanelTemporales.Controls.Add(Me.d84)
        Me.PanelTemporales.Controls.Add(Me.d84a)
        Me.PanelTemporales.Controls.Add(Me.d84n)
        Me.PanelTemporales.Controls.Add(Me.d83)
        Me.PanelTemporales.Controls.Add(Me.d83a)
        Me.PanelTemporales.Controls.Add(Me.d83n)
        Me.PanelTemporales.Controls.Add(Me.d82)
        Me.PanelTemporales.Controls.Add(Me.d82a)
        Me.PanelTemporales.Controls.Add(Me.d82n)
        Me.PanelTemporales.Controls.Add(Me.d81)
        Me.PanelTemporales.Controls.Add(Me.d81a)
        Me.PanelTemporales.Controls.Add(Me.d81n)
        Me.PanelTemporales.Controls.Add(Me.d71)
        Me.PanelTemporales.Controls.Add(Me.d71a)
        Me.PanelTemporales.Controls.Add(Me.d71n)
        Me.PanelTemporales.Controls.Add(Me.d72)
        Me.PanelTemporales.Controls.Add(Me.d72a)
        Me.PanelTemporales.Controls.Add(Me.d72n)
        Me.PanelTemporales.Controls.Add(Me.d73)
        Me.PanelTemporales.Controls.Add(Me.d73a)
        Me.PanelTemporales.Controls.Add(Me.d73n)
        Me.PanelTemporales.Controls.Add(Me.d74)
        Me.PanelTemporales.Controls.Add(Me.d74a)
        Me.PanelTemporales.Controls.Add(Me.d74n)
        Me.PanelTemporales.Controls.Add(Me.d75)
        Me.PanelTemporales.Controls.Add(Me.d75a)
        Me.PanelTemporales.Controls.Add(Me.d75n)
        Me.PanelTemporales.BackColor = System.Drawing.Color.White
        Me.PanelTemporales.Location = New System.Drawing.Point(35, 150)
        Me.PanelTemporales.Name = "PanelTemporales"
        Me.PanelTemporales.Size = New System.Drawing.Size(400, 120)
        Me.PanelTemporales.TabIndex = 6
        Me.PanelTemporales.Visible = False
        '
        'd55
        '
        Me.d55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d55.Image = CType(resources.GetObject("d55.Image"), System.Drawing.Image)
        Me.d55.Location = New System.Drawing.Point(55, 5)
        Me.d55.Name = "d55"
        Me.d55.Size = New System.Drawing.Size(24, 50)
        Me.d55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d55.TabIndex = 0
        Me.d55.TabStop = False
        Me.d55.Tag = "55"
        '
        'd55a
        '
        Me.d55a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d55a.Image = CType(resources.GetObject("d55a.Image"), System.Drawing.Image)
        Me.d55a.Location = New System.Drawing.Point(55, 5)
        Me.d55a.Name = "d55a"
        Me.d55a.Size = New System.Drawing.Size(24, 50)
        Me.d55a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d55a.TabIndex = 1
        Me.d55a.TabStop = False
        Me.d55a.Tag = "55"
        Me.d55a.Visible = False
        '
        'd55n
        '
        Me.d55n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d55n.Image = CType(resources.GetObject("d55n.Image"), System.Drawing.Image)
        Me.d55n.Location = New System.Drawing.Point(55, 5)
        Me.d55n.Name = "d55n"
        Me.d55n.Size = New System.Drawing.Size(24, 50)
        Me.d55n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d55n.TabIndex = 2
        Me.d55n.TabStop = False
        Me.d55n.Tag = "55"
        Me.d55n.Visible = False
        '
        'd54
        '
        Me.d54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d54.Image = CType(resources.GetObject("d54.Image"), System.Drawing.Image)
        Me.d54.Location = New System.Drawing.Point(82, 5)
        Me.d54.Name = "d54"
        Me.d54.Size = New System.Drawing.Size(24, 50)
        Me.d54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d54.TabIndex = 3
        Me.d54.TabStop = False
        Me.d54.Tag = "54"
        '
        'd54a
        '
        Me.d54a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d54a.Image = CType(resources.GetObject("d54a.Image"), System.Drawing.Image)
        Me.d54a.Location = New System.Drawing.Point(82, 5)
        Me.d54a.Name = "d54a"
        Me.d54a.Size = New System.Drawing.Size(24, 50)
        Me.d54a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d54a.TabIndex = 4
        Me.d54a.TabStop = False
        Me.d54a.Tag = "54"
        Me.d54a.Visible = False
        '
        'd54n
        '
        Me.d54n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d54n.Image = CType(resources.GetObject("d54n.Image"), System.Drawing.Image)
        Me.d54n.Location = New System.Drawing.Point(82, 5)
        Me.d54n.Name = "d54n"
        Me.d54n.Size = New System.Drawing.Size(24, 50)
        Me.d54n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d54n.TabIndex = 5
        Me.d54n.TabStop = False
        Me.d54n.Tag = "54"
        Me.d54n.Visible = False
        '
        'd53
        '
        Me.d53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d53.Image = CType(resources.GetObject("d53.Image"), System.Drawing.Image)
        Me.d53.Location = New System.Drawing.Point(109, 5)
        Me.d53.Name = "d53"
        Me.d53.Size = New System.Drawing.Size(24, 50)
        Me.d53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d53.TabIndex = 6
        Me.d53.TabStop = False
        Me.d53.Tag = "53"
        '
        'd53a
        '
        Me.d53a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d53a.Image = CType(resources.GetObject("d53a.Image"), System.Drawing.Image)
        Me.d53a.Location = New System.Drawing.Point(109, 5)
        Me.d53a.Name = "d53a"
        Me.d53a.Size = New System.Drawing.Size(24, 50)
        Me.d53a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d53a.TabIndex = 7
        Me.d53a.TabStop = False
        Me.d53a.Tag = "53"
        Me.d53a.Visible = False
        '
        'd53n
        '
        Me.d53n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d53n.Image = CType(resources.GetObject("d53n.Image"), System.Drawing.Image)
        Me.d53n.Location = New System.Drawing.Point(109, 5)
        Me.d53n.Name = "d53n"
        Me.d53n.Size = New System.Drawing.Size(24, 50)
        Me.d53n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d53n.TabIndex = 8
        Me.d53n.TabStop = False
        Me.d53n.Tag = "53"
        Me.d53n.Visible = False
        '
        'd52
        '
        Me.d52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d52.Image = CType(resources.GetObject("d52.Image"), System.Drawing.Image)
        Me.d52.Location = New System.Drawing.Point(136, 5)
        Me.d52.Name = "d52"
        Me.d52.Size = New System.Drawing.Size(24, 50)
        Me.d52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d52.TabIndex = 9
        Me.d52.TabStop = False
        Me.d52.Tag = "52"
        '
        'd52a
        '
        Me.d52a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d52a.Image = CType(resources.GetObject("d52a.Image"), System.Drawing.Image)
        Me.d52a.Location = New System.Drawing.Point(136, 5)
        Me.d52a.Name = "d52a"
        Me.d52a.Size = New System.Drawing.Size(24, 50)
        Me.d52a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d52a.TabIndex = 10
        Me.d52a.TabStop = False
        Me.d52a.Tag = "52"
        Me.d52a.Visible = False
        '
        'd52n
        '
        Me.d52n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d52n.Image = CType(resources.GetObject("d52n.Image"), System.Drawing.Image)
        Me.d52n.Location = New System.Drawing.Point(136, 5)
        Me.d52n.Name = "d52n"
        Me.d52n.Size = New System.Drawing.Size(24, 50)
        Me.d52n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d52n.TabIndex = 11
        Me.d52n.TabStop = False
        Me.d52n.Tag = "52"
        Me.d52n.Visible = False
        '
        'd51
        '
        Me.d51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d51.Image = CType(resources.GetObject("d51.Image"), System.Drawing.Image)
        Me.d51.Location = New System.Drawing.Point(163, 5)
        Me.d51.Name = "d51"
        Me.d51.Size = New System.Drawing.Size(24, 50)
        Me.d51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d51.TabIndex = 12
        Me.d51.TabStop = False
        Me.d51.Tag = "51"
        '
        'd51a
        '
        Me.d51a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d51a.Image = CType(resources.GetObject("d51a.Image"), System.Drawing.Image)
        Me.d51a.Location = New System.Drawing.Point(163, 5)
        Me.d51a.Name = "d51a"
        Me.d51a.Size = New System.Drawing.Size(24, 50)
        Me.d51a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d51a.TabIndex = 13
        Me.d51a.TabStop = False
        Me.d51a.Tag = "51"
        Me.d51a.Visible = False
        '
        'd51n
        '
        Me.d51n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d51n.Image = CType(resources.GetObject("d51n.Image"), System.Drawing.Image)
        Me.d51n.Location = New System.Drawing.Point(163, 5)
        Me.d51n.Name = "d51n"
        Me.d51n.Size = New System.Drawing.Size(24, 50)
        Me.d51n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d51n.TabIndex = 14
        Me.d51n.TabStop = False
        Me.d51n.Tag = "51"
        Me.d51n.Visible = False
        '
        'd61
        '
        Me.d61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d61.Image = CType(resources.GetObject("d61.Image"), System.Drawing.Image)
        Me.d61.Location = New System.Drawing.Point(213, 5)
        Me.d61.Name = "d61"
        Me.d61.Size = New System.Drawing.Size(24, 50)
        Me.d61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d61.TabIndex = 15
        Me.d61.TabStop = False
        Me.d61.Tag = "61"
        '
        'd61a
        '
        Me.d61a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d61a.Image = CType(resources.GetObject("d61a.Image"), System.Drawing.Image)
        Me.d61a.Location = New System.Drawing.Point(213, 5)
        Me.d61a.Name = "d61a"
        Me.d61a.Size = New System.Drawing.Size(24, 50)
        Me.d61a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d61a.TabIndex = 16
        Me.d61a.TabStop = False
        Me.d61a.Tag = "61"
        Me.d61a.Visible = False
        '
        'd61n
        '
        Me.d61n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d61n.Image = CType(resources.GetObject("d61n.Image"), System.Drawing.Image)
        Me.d61n.Location = New System.Drawing.Point(213, 5)
        Me.d61n.Name = "d61n"
        Me.d61n.Size = New System.Drawing.Size(24, 50)
        Me.d61n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d61n.TabIndex = 17
        Me.d61n.TabStop = False
        Me.d61n.Tag = "61"
        Me.d61n.Visible = False
        '
        'd62
        '
        Me.d62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d62.Image = CType(resources.GetObject("d62.Image"), System.Drawing.Image)
        Me.d62.Location = New System.Drawing.Point(240, 5)
        Me.d62.Name = "d62"
        Me.d62.Size = New System.Drawing.Size(24, 50)
        Me.d62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d62.TabIndex = 18
        Me.d62.TabStop = False
        Me.d62.Tag = "62"
        '
        'd62a
        '
        Me.d62a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d62a.Image = CType(resources.GetObject("d62a.Image"), System.Drawing.Image)
        Me.d62a.Location = New System.Drawing.Point(240, 5)
        Me.d62a.Name = "d62a"
        Me.d62a.Size = New System.Drawing.Size(24, 50)
        Me.d62a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d62a.TabIndex = 19
        Me.d62a.TabStop = False
        Me.d62a.Tag = "62"
        Me.d62a.Visible = False
        '
        'd62n
        '
        Me.d62n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d62n.Image = CType(resources.GetObject("d62n.Image"), System.Drawing.Image)
        Me.d62n.Location = New System.Drawing.Point(240, 5)
        Me.d62n.Name = "d62n"
        Me.d62n.Size = New System.Drawing.Size(24, 50)
        Me.d62n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d62n.TabIndex = 20
        Me.d62n.TabStop = False
        Me.d62n.Tag = "62"
        Me.d62n.Visible = False
        '
        'd63
        '
        Me.d63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d63.Image = CType(resources.GetObject("d63.Image"), System.Drawing.Image)
        Me.d63.Location = New System.Drawing.Point(267, 5)
        Me.d63.Name = "d63"
        Me.d63.Size = New System.Drawing.Size(24, 50)
        Me.d63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d63.TabIndex = 21
        Me.d63.TabStop = False
        Me.d63.Tag = "63"
        '
        'd63a
        '
        Me.d63a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d63a.Image = CType(resources.GetObject("d63a.Image"), System.Drawing.Image)
        Me.d63a.Location = New System.Drawing.Point(267, 5)
        Me.d63a.Name = "d63a"
        Me.d63a.Size = New System.Drawing.Size(24, 50)
        Me.d63a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d63a.TabIndex = 22
        Me.d63a.TabStop = False
        Me.d63a.Tag = "63"
        Me.d63a.Visible = False
        '
        'd63n
        '
        Me.d63n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d63n.Image = CType(resources.GetObject("d63n.Image"), System.Drawing.Image)
        Me.d63n.Location = New System.Drawing.Point(267, 5)
        Me.d63n.Name = "d63n"
        Me.d63n.Size = New System.Drawing.Size(24, 50)
        Me.d63n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d63n.TabIndex = 23
        Me.d63n.TabStop = False
        Me.d63n.Tag = "63"
        Me.d63n.Visible = False
        '
        'd64
        '
        Me.d64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d64.Image = CType(resources.GetObject("d64.Image"), System.Drawing.Image)
        Me.d64.Location = New System.Drawing.Point(294, 5)
        Me.d64.Name = "d64"
        Me.d64.Size = New System.Drawing.Size(24, 50)
        Me.d64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d64.TabIndex = 24
        Me.d64.TabStop = False
        Me.d64.Tag = "64"
        '
        'd64a
        '
        Me.d64a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d64a.Image = CType(resources.GetObject("d64a.Image"), System.Drawing.Image)
        Me.d64a.Location = New System.Drawing.Point(294, 5)
        Me.d64a.Name = "d64a"
        Me.d64a.Size = New System.Drawing.Size(24, 50)
        Me.d64a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d64a.TabIndex = 25
        Me.d64a.TabStop = False
        Me.d64a.Tag = "64"
        Me.d64a.Visible = False
        '
        'd64n
        '
        Me.d64n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d64n.Image = CType(resources.GetObject("d64n.Image"), System.Drawing.Image)
        Me.d64n.Location = New System.Drawing.Point(294, 5)
        Me.d64n.Name = "d64n"
        Me.d64n.Size = New System.Drawing.Size(24, 50)
        Me.d64n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d64n.TabIndex = 26
        Me.d64n.TabStop = False
        Me.d64n.Tag = "64"
        Me.d64n.Visible = False
        '
        'd65
        '
        Me.d65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d65.Image = CType(resources.GetObject("d65.Image"), System.Drawing.Image)
        Me.d65.Location = New System.Drawing.Point(321, 5)
        Me.d65.Name = "d65"
        Me.d65.Size = New System.Drawing.Size(24, 50)
        Me.d65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d65.TabIndex = 27
        Me.d65.TabStop = False
        Me.d65.Tag = "65"
        '
        'd65a
        '
        Me.d65a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d65a.Image = CType(resources.GetObject("d65a.Image"), System.Drawing.Image)
        Me.d65a.Location = New System.Drawing.Point(321, 5)
        Me.d65a.Name = "d65a"
        Me.d65a.Size = New System.Drawing.Size(24, 50)
        Me.d65a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d65a.TabIndex = 28
        Me.d65a.TabStop = False
        Me.d65a.Tag = "65"
        Me.d65a.Visible = False
        '
        'd65n
        '
        Me.d65n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d65n.Image = CType(resources.GetObject("d65n.Image"), System.Drawing.Image)
        Me.d65n.Location = New System.Drawing.Point(321, 5)
        Me.d65n.Name = "d65n"
        Me.d65n.Size = New System.Drawing.Size(24, 50)
        Me.d65n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d65n.TabIndex = 29
        Me.d65n.TabStop = False
        Me.d65n.Tag = "65"
        Me.d65n.Visible = False
        '
        'd85
        '
        Me.d85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d85.Image = CType(resources.GetObject("d85.Image"), System.Drawing.Image)
        Me.d85.Location = New System.Drawing.Point(55, 65)
        Me.d85.Name = "d85"
        Me.d85.Size = New System.Drawing.Size(24, 50)
        Me.d85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d85.TabIndex = 30
        Me.d85.TabStop = False
        Me.d85.Tag = "85"
        '
        'd85a
        '
        Me.d85a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d85a.Image = CType(resources.GetObject("d85a.Image"), System.Drawing.Image)
        Me.d85a.Location = New System.Drawing.Point(55, 65)
        Me.d85a.Name = "d85a"
        Me.d85a.Size = New System.Drawing.Size(24, 50)
        Me.d85a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d85a.TabIndex = 31
        Me.d85a.TabStop = False
        Me.d85a.Tag = "85"
        Me.d85a.Visible = False
        '
        'd85n
        '
        Me.d85n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d85n.Image = CType(resources.GetObject("d85n.Image"), System.Drawing.Image)
        Me.d85n.Location = New System.Drawing.Point(55, 65)
        Me.d85n.Name = "d85n"
        Me.d85n.Size = New System.Drawing.Size(24, 50)
        Me.d85n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d85n.TabIndex = 32
        Me.d85n.TabStop = False
        Me.d85n.Tag = "85"
        Me.d85n.Visible = False
        '
        'd84
        '
        Me.d84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d84.Image = CType(resources.GetObject("d84.Image"), System.Drawing.Image)
        Me.d84.Location = New System.Drawing.Point(82, 65)
        Me.d84.Name = "d84"
        Me.d84.Size = New System.Drawing.Size(24, 50)
        Me.d84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d84.TabIndex = 33
        Me.d84.TabStop = False
        Me.d84.Tag = "84"
        '
        'd84a
        '
        Me.d84a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d84a.Image = CType(resources.GetObject("d84a.Image"), System.Drawing.Image)
        Me.d84a.Location = New System.Drawing.Point(82, 65)
        Me.d84a.Name = "d84a"
        Me.d84a.Size = New System.Drawing.Size(24, 50)
        Me.d84a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d84a.TabIndex = 34
        Me.d84a.TabStop = False
        Me.d84a.Tag = "84"
        Me.d84a.Visible = False
        '
        'd84n
        '
        Me.d84n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d84n.Image = CType(resources.GetObject("d84n.Image"), System.Drawing.Image)
        Me.d84n.Location = New System.Drawing.Point(82, 65)
        Me.d84n.Name = "d84n"
        Me.d84n.Size = New System.Drawing.Size(24, 50)
        Me.d84n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d84n.TabIndex = 35
        Me.d84n.TabStop = False
        Me.d84n.Tag = "84"
        Me.d84n.Visible = False
        '
        'd83
        '
        Me.d83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d83.Image = CType(resources.GetObject("d83.Image"), System.Drawing.Image)
        Me.d83.Location = New System.Drawing.Point(109, 65)
        Me.d83.Name = "d83"
        Me.d83.Size = New System.Drawing.Size(24, 50)
        Me.d83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d83.TabIndex = 36
        Me.d83.TabStop = False
        Me.d83.Tag = "83"
        '
        'd83a
        '
        Me.d83a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d83a.Image = CType(resources.GetObject("d83a.Image"), System.Drawing.Image)
        Me.d83a.Location = New System.Drawing.Point(109, 65)
        Me.d83a.Name = "d83a"
        Me.d83a.Size = New System.Drawing.Size(24, 50)
        Me.d83a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d83a.TabIndex = 37
        Me.d83a.TabStop = False
        Me.d83a.Tag = "83"
        Me.d83a.Visible = False
        '
        'd83n
        '
        Me.d83n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d83n.Image = CType(resources.GetObject("d83n.Image"), System.Drawing.Image)
        Me.d83n.Location = New System.Drawing.Point(109, 65)
        Me.d83n.Name = "d83n"
        Me.d83n.Size = New System.Drawing.Size(24, 50)
        Me.d83n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d83n.TabIndex = 38
        Me.d83n.TabStop = False
        Me.d83n.Tag = "83"
        Me.d83n.Visible = False
        '
        'd82
        '
        Me.d82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d82.Image = CType(resources.GetObject("d82.Image"), System.Drawing.Image)
        Me.d82.Location = New System.Drawing.Point(136, 65)
        Me.d82.Name = "d82"
        Me.d82.Size = New System.Drawing.Size(24, 50)
        Me.d82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d82.TabIndex = 39
        Me.d82.TabStop = False
        Me.d82.Tag = "82"
        '
        'd82a
        '
        Me.d82a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d82a.Image = CType(resources.GetObject("d82a.Image"), System.Drawing.Image)
        Me.d82a.Location = New System.Drawing.Point(136, 65)
        Me.d82a.Name = "d82a"
        Me.d82a.Size = New System.Drawing.Size(24, 50)
        Me.d82a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d82a.TabIndex = 40
        Me.d82a.TabStop = False
        Me.d82a.Tag = "82"
        Me.d82a.Visible = False
        '
        'd82n
        '
        Me.d82n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d82n.Image = CType(resources.GetObject("d82n.Image"), System.Drawing.Image)
        Me.d82n.Location = New System.Drawing.Point(136, 65)
        Me.d82n.Name = "d82n"
        Me.d82n.Size = New System.Drawing.Size(24, 50)
        Me.d82n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d82n.TabIndex = 41
        Me.d82n.TabStop = False
        Me.d82n.Tag = "82"
        Me.d82n.Visible = False
        '
        'd81
        '
        Me.d81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d81.Image = CType(resources.GetObject("d81.Image"), System.Drawing.Image)
        Me.d81.Location = New System.Drawing.Point(163, 65)
        Me.d81.Name = "d81"
        Me.d81.Size = New System.Drawing.Size(24, 50)
        Me.d81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d81.TabIndex = 42
        Me.d81.TabStop = False
        Me.d81.Tag = "81"
        '
        'd81a
        '
        Me.d81a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d81a.Image = CType(resources.GetObject("d81a.Image"), System.Drawing.Image)
        Me.d81a.Location = New System.Drawing.Point(163, 65)
        Me.d81a.Name = "d81a"
        Me.d81a.Size = New System.Drawing.Size(24, 50)
        Me.d81a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d81a.TabIndex = 43
        Me.d81a.TabStop = False
        Me.d81a.Tag = "81"
        Me.d81a.Visible = False
        '
        'd81n
        '
        Me.d81n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d81n.Image = CType(resources.GetObject("d81n.Image"), System.Drawing.Image)
        Me.d81n.Location = New System.Drawing.Point(163, 65)
        Me.d81n.Name = "d81n"
        Me.d81n.Size = New System.Drawing.Size(24, 50)
        Me.d81n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d81n.TabIndex = 44
        Me.d81n.TabStop = False
        Me.d81n.Tag = "81"
        Me.d81n.Visible = False
        '
        'd71
        '
        Me.d71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d71.Image = CType(resources.GetObject("d71.Image"), System.Drawing.Image)
        Me.d71.Location = New System.Drawing.Point(213, 65)
        Me.d71.Name = "d71"
        Me.d71.Size = New System.Drawing.Size(24, 50)
        Me.d71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d71.TabIndex = 45
        Me.d71.TabStop = False
        Me.d71.Tag = "71"
        '
        'd71a
        '
        Me.d71a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d71a.Image = CType(resources.GetObject("d71a.Image"), System.Drawing.Image)
        Me.d71a.Location = New System.Drawing.Point(213, 65)
        Me.d71a.Name = "d71a"
        Me.d71a.Size = New System.Drawing.Size(24, 50)
        Me.d71a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d71a.TabIndex = 46
        Me.d71a.TabStop = False
        Me.d71a.Tag = "71"
        Me.d71a.Visible = False
        '
        'd71n
        '
        Me.d71n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d71n.Image = CType(resources.GetObject("d71n.Image"), System.Drawing.Image)
        Me.d71n.Location = New System.Drawing.Point(213, 65)
        Me.d71n.Name = "d71n"
        Me.d71n.Size = New System.Drawing.Size(24, 50)
        Me.d71n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d71n.TabIndex = 47
        Me.d71n.TabStop = False
        Me.d71n.Tag = "71"
        Me.d71n.Visible = False
        '
        'd72
        '
        Me.d72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d72.Image = CType(resources.GetObject("d72.Image"), System.Drawing.Image)
        Me.d72.Location = New System.Drawing.Point(240, 65)
        Me.d72.Name = "d72"
        Me.d72.Size = New System.Drawing.Size(24, 50)
        Me.d72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d72.TabIndex = 48
        Me.d72.TabStop = False
        Me.d72.Tag = "72"
        '
        'd72a
        '
        Me.d72a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d72a.Image = CType(resources.GetObject("d72a.Image"), System.Drawing.Image)
        Me.d72a.Location = New System.Drawing.Point(240, 65)
        Me.d72a.Name = "d72a"
        Me.d72a.Size = New System.Drawing.Size(24, 50)
        Me.d72a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d72a.TabIndex = 49
        Me.d72a.TabStop = False
        Me.d72a.Tag = "72"
        Me.d72a.Visible = False
        '
        'd72n
        '
        Me.d72n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d72n.Image = CType(resources.GetObject("d72n.Image"), System.Drawing.Image)
        Me.d72n.Location = New System.Drawing.Point(240, 65)
        Me.d72n.Name = "d72n"
        Me.d72n.Size = New System.Drawing.Size(24, 50)
        Me.d72n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d72n.TabIndex = 50
        Me.d72n.TabStop = False
        Me.d72n.Tag = "72"
        Me.d72n.Visible = False
        '
        'd73
        '
        Me.d73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d73.Image = CType(resources.GetObject("d73.Image"), System.Drawing.Image)
        Me.d73.Location = New System.Drawing.Point(267, 65)
        Me.d73.Name = "d73"
        Me.d73.Size = New System.Drawing.Size(24, 50)
        Me.d73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d73.TabIndex = 51
        Me.d73.TabStop = False
        Me.d73.Tag = "73"
        '
        'd73a
        '
        Me.d73a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d73a.Image = CType(resources.GetObject("d73a.Image"), System.Drawing.Image)
        Me.d73a.Location = New System.Drawing.Point(267, 65)
        Me.d73a.Name = "d73a"
        Me.d73a.Size = New System.Drawing.Size(24, 50)
        Me.d73a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d73a.TabIndex = 52
        Me.d73a.TabStop = False
        Me.d73a.Tag = "73"
        Me.d73a.Visible = False
        '
        'd73n
        '
        Me.d73n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d73n.Image = CType(resources.GetObject("d73n.Image"), System.Drawing.Image)
        Me.d73n.Location = New System.Drawing.Point(267, 65)
        Me.d73n.Name = "d73n"
        Me.d73n.Size = New System.Drawing.Size(24, 50)
        Me.d73n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d73n.TabIndex = 53
        Me.d73n.TabStop = False
        Me.d73n.Tag = "73"
        Me.d73n.Visible = False
        '
        'd74
        '
        Me.d74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d74.Image = CType(resources.GetObject("d74.Image"), System.Drawing.Image)
        Me.d74.Location = New System.Drawing.Point(294, 65)
        Me.d74.Name = "d74"
        Me.d74.Size = New System.Drawing.Size(24, 50)
        Me.d74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d74.TabIndex = 54
        Me.d74.TabStop = False
        Me.d74.Tag = "74"
        '
        'd74a
        '
        Me.d74a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d74a.Image = CType(resources.GetObject("d74a.Image"), System.Drawing.Image)
        Me.d74a.Location = New System.Drawing.Point(294, 65)
        Me.d74a.Name = "d74a"
        Me.d74a.Size = New System.Drawing.Size(24, 50)
        Me.d74a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d74a.TabIndex = 55
        Me.d74a.TabStop = False
        Me.d74a.Tag = "74"
        Me.d74a.Visible = False
        '
        'd74n
        '
        Me.d74n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d74n.Image = CType(resources.GetObject("d74n.Image"), System.Drawing.Image)
        Me.d74n.Location = New System.Drawing.Point(294, 65)
        Me.d74n.Name = "d74n"
        Me.d74n.Size = New System.Drawing.Size(24, 50)
        Me.d74n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d74n.TabIndex = 56
        Me.d74n.TabStop = False
        Me.d74n.Tag = "74"
        Me.d74n.Visible = False
        '
        'd75
        '
        Me.d75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d75.Image = CType(resources.GetObject("d75.Image"), System.Drawing.Image)
        Me.d75.Location = New System.Drawing.Point(321, 65)
        Me.d75.Name = "d75"
        Me.d75.Size = New System.Drawing.Size(24, 50)
        Me.d75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d75.TabIndex = 57
        Me.d75.TabStop = False
        Me.d75.Tag = "75"
        '
        'd75a
        '
        Me.d75a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d75a.Image = CType(resources.GetObject("d75a.Image"), System.Drawing.Image)
        Me.d75a.Location = New System.Drawing.Point(321, 65)
        Me.d75a.Name = "d75a"
        Me.d75a.Size = New System.Drawing.Size(24, 50)
        Me.d75a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d75a.TabIndex = 58
        Me.d75a.TabStop = False
        Me.d75a.Tag = "75"
        Me.d75a.Visible = False
        '
        'd75n
        '
        Me.d75n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d75n.Image = CType(resources.GetObject("d75n.Image"), System.Drawing.Image)
        Me.d75n.Location = New System.Drawing.Point(321, 65)
        Me.d75n.Name = "d75n"
        Me.d75n.Size = New System.Drawing.Size(24, 50)
        Me.d75n.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.d75n.TabIndex = 59
        Me.d75n.TabStop = False
        Me.d75n.Tag = "75"
        Me.d75n.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(10, 278)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 15)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Descripción"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Location = New System.Drawing.Point(10, 295)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(450, 55)
        Me.txtDescripcion.TabIndex = 8
        Me.txtDescripcion.Text = ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(10, 362)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 15)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Monto"
        '
        'txtMonto
        '
        Me.txtMonto.DecimalPlaces = 2
        Me.txtMonto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonto.Location = New System.Drawing.Point(55, 358)
        Me.txtMonto.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Size = New System.Drawing.Size(110, 25)
        Me.txtMonto.TabIndex = 10
        Me.txtMonto.ThousandsSeparator = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(175, 362)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 15)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Pieza"
        '
        'cboPieza
        '
        Me.cboPieza.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPieza.FormattingEnabled = True
        Me.cboPieza.Items.AddRange(New Object() {"11", "12", "13", "14", "15", "16", "17", "18", "21", "22", "23", "24", "25", "26", "27", "28", "31", "32", "33", "34", "35", "36", "37", "38", "41", "42", "43", "44", "45", "46", "47", "48", "51", "52", "53", "54", "55", "61", "62", "63", "64", "65", "71", "72", "73", "74", "75", "81", "82", "83", "84", "85"})
        Me.cboPieza.Location = New System.Drawing.Point(212, 358)
        Me.cboPieza.Name = "cboPieza"
        Me.cboPieza.Size = New System.Drawing.Size(58, 25)
        Me.cboPieza.TabIndex = 12
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(278, 362)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 15)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Especialidad"
        '
        'cboEspecialidades
        '
        Me.cboEspecialidades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEspecialidades.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEspecialidades.FormattingEnabled = True
        Me.cboEspecialidades.Location = New System.Drawing.Point(355, 358)
        Me.cboEspecialidades.Name = "cboEspecialidades"
        Me.cboEspecialidades.Size = New System.Drawing.Size(105, 25)
        Me.cboEspecialidades.TabIndex = 14
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.optPesos)
        Me.GroupBox5.Controls.Add(Me.optDolar)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox5.Location = New System.Drawing.Point(10, 388)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(150, 50)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Moneda"
        '
        'optPesos
        '
        Me.optPesos.AutoSize = True
        Me.optPesos.Checked = True
        Me.optPesos.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPesos.ForeColor = System.Drawing.Color.Black
        Me.optPesos.Location = New System.Drawing.Point(12, 22)
        Me.optPesos.Name = "optPesos"
        Me.optPesos.Size = New System.Drawing.Size(27, 19)
        Me.optPesos.TabIndex = 0
        Me.optPesos.TabStop = True
        Me.optPesos.Text = "$"
        Me.optPesos.UseVisualStyleBackColor = True
        '
        'optDolar
        '
        Me.optDolar.AutoSize = True
        Me.optDolar.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDolar.ForeColor = System.Drawing.Color.Black
        Me.optDolar.Location = New System.Drawing.Point(75, 22)
        Me.optDolar.Name = "optDolar"
        Me.optDolar.Size = New System.Drawing.Size(41, 19)
        Me.optDolar.TabIndex = 1
        Me.optDolar.Text = "U$S"
        Me.optDolar.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optDebito)
        Me.GroupBox6.Controls.Add(Me.optCredito)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox6.Location = New System.Drawing.Point(166, 388)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(170, 50)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tipo"
        '
        'optDebito
        '
        Me.optDebito.AutoSize = True
        Me.optDebito.Checked = True
        Me.optDebito.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDebito.ForeColor = System.Drawing.Color.Black
        Me.optDebito.Location = New System.Drawing.Point(12, 22)
        Me.optDebito.Name = "optDebito"
        Me.optDebito.Size = New System.Drawing.Size(48, 19)
        Me.optDebito.TabIndex = 0
        Me.optDebito.TabStop = True
        Me.optDebito.Text = "Debe"
        Me.optDebito.UseVisualStyleBackColor = True
        '
        'optCredito
        '
        Me.optCredito.AutoSize = True
        Me.optCredito.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCredito.ForeColor = System.Drawing.Color.Black
        Me.optCredito.Location = New System.Drawing.Point(88, 22)
        Me.optCredito.Name = "optCredito"
        Me.optCredito.Size = New System.Drawing.Size(55, 19)
        Me.optCredito.TabIndex = 1
        Me.optCredito.Text = "Haber"
        Me.optCredito.UseVisualStyleBackColor = True
        '
        'chkTratamiento
        '
        Me.chkTratamiento.AutoSize = True
        Me.chkTratamiento.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTratamiento.ForeColor = System.Drawing.Color.Black
        Me.chkTratamiento.Location = New System.Drawing.Point(345, 396)
        Me.chkTratamiento.Name = "chkTratamiento"
        Me.chkTratamiento.Size = New System.Drawing.Size(97, 19)
        Me.chkTratamiento.TabIndex = 17
        Me.chkTratamiento.Text = "Tratamiento"
        Me.chkTratamiento.UseVisualStyleBackColor = True
        '
        'ChkDestacado
        '
        Me.ChkDestacado.AutoSize = True
        Me.ChkDestacado.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDestacado.ForeColor = System.Drawing.Color.Black
        Me.ChkDestacado.Location = New System.Drawing.Point(345, 418)
        Me.ChkDestacado.Name = "ChkDestacado"
        Me.ChkDestacado.Size = New System.Drawing.Size(83, 19)
        Me.ChkDestacado.TabIndex = 18
        Me.ChkDestacado.Text = "Destacado"
        Me.ChkDestacado.UseVisualStyleBackColor = True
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
        Me.btnAgregarMovimiento.Location = New System.Drawing.Point(10, 448)
        Me.btnAgregarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAgregarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAgregarMovimiento.Name = "btnAgregarMovimiento"
        Me.btnAgregarMovimiento.Size = New System.Drawing.Size(105, 31)
        Me.btnAgregarMovimiento.TabIndex = 19
        Me.btnAgregarMovimiento.Text = "Agregar"
        Me.btnAgregarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btnModificarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnModificarMovimiento.Location = New System.Drawing.Point(120, 448)
        Me.btnModificarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnModificarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnModificarMovimiento.Name = "btnModificarMovimiento"
        Me.btnModificarMovimiento.Size = New System.Drawing.Size(105, 31)
        Me.btnModificarMovimiento.TabIndex = 20
        Me.btnModificarMovimiento.Text = "Modificar"
        Me.btnModificarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.btnELiminarMovimiento.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnELiminarMovimiento.Location = New System.Drawing.Point(230, 448)
        Me.btnELiminarMovimiento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnELiminarMovimiento.Margin = New System.Windows.Forms.Padding(2)
        Me.btnELiminarMovimiento.Name = "btnELiminarMovimiento"
        Me.btnELiminarMovimiento.Size = New System.Drawing.Size(105, 31)
        Me.btnELiminarMovimiento.TabIndex = 21
        Me.btnELiminarMovimiento.Text = "Eliminar"
        Me.btnELiminarMovimiento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnLimpiarCuenta
        '
        Me.btnLimpiarCuenta.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnLimpiarCuenta.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpiarCuenta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnLimpiarCuenta.Appearance.Options.UseFont = True
        Me.btnLimpiarCuenta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnLimpiarCuenta.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnLimpiarCuenta.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnLimpiarCuenta.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnLimpiarCuenta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnLimpiarCuenta.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnLimpiarCuenta.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpiarCuenta.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnLimpiarCuenta.Location = New System.Drawing.Point(340, 448)
        Me.btnLimpiarCuenta.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnLimpiarCuenta.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLimpiarCuenta.Name = "btnLimpiarCuenta"
        Me.btnLimpiarCuenta.Size = New System.Drawing.Size(120, 31)
        Me.btnLimpiarCuenta.TabIndex = 22
        Me.btnLimpiarCuenta.Text = "Vaciar cuenta"
        Me.btnLimpiarCuenta.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'GrpOdontologos1
        '
        Me.GrpOdontologos1.Controls.Add(Me.cboOdontologos1)
        Me.GrpOdontologos1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GrpOdontologos1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpOdontologos1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpOdontologos1.Location = New System.Drawing.Point(470, 3)
        Me.GrpOdontologos1.Name = "GrpOdontologos1"
        Me.GrpOdontologos1.Size = New System.Drawing.Size(210, 55)
        Me.GrpOdontologos1.TabIndex = 23
        Me.GrpOdontologos1.TabStop = False
        Me.GrpOdontologos1.Text = "Odontólogo"
        '
        'cboOdontologos1
        '
        Me.cboOdontologos1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOdontologos1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologos1.FormattingEnabled = True
        Me.cboOdontologos1.Location = New System.Drawing.Point(10, 22)
        Me.cboOdontologos1.Name = "cboOdontologos1"
        Me.cboOdontologos1.Size = New System.Drawing.Size(190, 25)
        Me.cboOdontologos1.TabIndex = 0
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.Label31)
        GroupBox3.Controls.Add(Me.lblSaldoPesos)
        GroupBox3.Controls.Add(Me.Label37)
        GroupBox3.Controls.Add(Me.lblSaldoDolares)
        GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        GroupBox3.Location = New System.Drawing.Point(686, 3)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(244, 55)
        GroupBox3.TabIndex = 24
        GroupBox3.TabStop = False
        GroupBox3.Text = "Detalles de la cuenta corriente"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(12, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Saldo $"
        '
        'lblSaldoPesos
        '
        Me.lblSaldoPesos.AutoSize = True
        Me.lblSaldoPesos.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoPesos.ForeColor = System.Drawing.Color.Black
        Me.lblSaldoPesos.Location = New System.Drawing.Point(90, 20)
        Me.lblSaldoPesos.Name = "lblSaldoPesos"
        Me.lblSaldoPesos.Size = New System.Drawing.Size(13, 15)
        Me.lblSaldoPesos.TabIndex = 1
        Me.lblSaldoPesos.Text = ""
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(12, 36)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 15)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Saldo U$S"
        '
        'lblSaldoDolares
        '
        Me.lblSaldoDolares.AutoSize = True
        Me.lblSaldoDolares.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoDolares.ForeColor = System.Drawing.Color.Black
        Me.lblSaldoDolares.Location = New System.Drawing.Point(90, 36)
        Me.lblSaldoDolares.Name = "lblSaldoDolares"
        Me.lblSaldoDolares.Size = New System.Drawing.Size(13, 15)
        Me.lblSaldoDolares.TabIndex = 3
        Me.lblSaldoDolares.Text = ""
        '
        'GrpFiltro
        '
        GrpFiltro.Controls.Add(Me.ChkFiltro)
        GrpFiltro.Controls.Add(Me.Label32)
        GrpFiltro.Controls.Add(Me.DtpFechaDesde)
        GrpFiltro.Controls.Add(Me.Label33)
        GrpFiltro.Controls.Add(Me.DtpFechaHasta)
        GrpFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GrpFiltro.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrpFiltro.ForeColor = System.Drawing.Color.SteelBlue
        GrpFiltro.Location = New System.Drawing.Point(470, 60)
        GrpFiltro.Name = "GrpFiltro"
        GrpFiltro.Size = New System.Drawing.Size(460, 52)
        GrpFiltro.TabIndex = 25
        GrpFiltro.TabStop = False
        GrpFiltro.Text = ""
        AddHandler GrpFiltro.Enter, AddressOf Me.GrpFiltro_Enter
        '
        'ChkFiltro
        '
        Me.ChkFiltro.AutoSize = True
        Me.ChkFiltro.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFiltro.ForeColor = System.Drawing.Color.Black
        Me.ChkFiltro.Location = New System.Drawing.Point(11, 0)
        Me.ChkFiltro.Name = "ChkFiltro"
        Me.ChkFiltro.Size = New System.Drawing.Size(230, 19)
        Me.ChkFiltro.TabIndex = 0
        Me.ChkFiltro.Text = "Habilitar filtrar entre fechas"
        Me.ChkFiltro.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(16, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(31, 15)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Desde"
        '
        'DtpFechaDesde
        '
        Me.DtpFechaDesde.Enabled = False
        Me.DtpFechaDesde.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFechaDesde.Location = New System.Drawing.Point(61, 20)
        Me.DtpFechaDesde.Name = "DtpFechaDesde"
        Me.DtpFechaDesde.Size = New System.Drawing.Size(110, 25)
        Me.DtpFechaDesde.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(190, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 15)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Hasta"
        '
        'DtpFechaHasta
        '
        Me.DtpFechaHasta.Enabled = False
        Me.DtpFechaHasta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFechaHasta.Location = New System.Drawing.Point(233, 20)
        Me.DtpFechaHasta.Name = "DtpFechaHasta"
        Me.DtpFechaHasta.Size = New System.Drawing.Size(110, 25)
        Me.DtpFechaHasta.TabIndex = 4
        '
        'dgvCuentasCorrientes
        '
        Me.dgvCuentasCorrientes.AllowUserToAddRows = False
        Me.dgvCuentasCorrientes.AllowUserToDeleteRows = False
        Me.dgvCuentasCorrientes.BackgroundColor = System.Drawing.Color.White
        Me.dgvCuentasCorrientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCuentasCorrientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Movimiento, Me.Column1, Me.Column2, Me.debeL, Me.haberL, Me.saldoL, Me.debeS, Me.haberS, Me.saldoS})
        Me.dgvCuentasCorrientes.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvCuentasCorrientes.Location = New System.Drawing.Point(470, 116)
        Me.dgvCuentasCorrientes.MultiSelect = False
        Me.dgvCuentasCorrientes.Name = "dgvCuentasCorrientes"
        Me.dgvCuentasCorrientes.ReadOnly = True
        Me.dgvCuentasCorrientes.RowHeadersVisible = False
        Me.dgvCuentasCorrientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCuentasCorrientes.Size = New System.Drawing.Size(460, 400)
        Me.dgvCuentasCorrientes.TabIndex = 26
        '
        'Id_Movimiento
        '
        Me.Id_Movimiento.HeaderText = "IdMovimiento"
        Me.Id_Movimiento.Name = "Id_Movimiento"
        Me.Id_Movimiento.ReadOnly = True
        Me.Id_Movimiento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Id_Movimiento.Visible = False
        Me.Id_Movimiento.Width = 40
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.HeaderText = "Descripción"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.HeaderText = "Fecha"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 70
        '
        'debeL
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.debeL.DefaultCellStyle = DataGridViewCellStyle3
        Me.debeL.HeaderText = "Debe $"
        Me.debeL.Name = "debeL"
        Me.debeL.ReadOnly = True
        Me.debeL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.debeL.Width = 55
        '
        'haberL
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.haberL.DefaultCellStyle = DataGridViewCellStyle4
        Me.haberL.HeaderText = "Haber $"
        Me.haberL.Name = "haberL"
        Me.haberL.ReadOnly = True
        Me.haberL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.haberL.Width = 55
        '
        'saldoL
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.saldoL.DefaultCellStyle = DataGridViewCellStyle5
        Me.saldoL.HeaderText = "Saldo $"
        Me.saldoL.Name = "saldoL"
        Me.saldoL.ReadOnly = True
        Me.saldoL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.saldoL.Width = 60
        '
        'debeS
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.debeS.DefaultCellStyle = DataGridViewCellStyle6
        Me.debeS.HeaderText = "DebeU$S"
        Me.debeS.Name = "debeS"
        Me.debeS.ReadOnly = True
        Me.debeS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.debeS.Width = 55
        '
        'haberS
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.haberS.DefaultCellStyle = DataGridViewCellStyle7
        Me.haberS.HeaderText = "HaberU$S"
        Me.haberS.Name = "haberS"
        Me.haberS.ReadOnly = True
        Me.haberS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.haberS.Width = 55
        '
        'saldoS
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.saldoS.DefaultCellStyle = DataGridViewCellStyle8
        Me.saldoS.HeaderText = "SaldoU$S"
        Me.saldoS.Name = "saldoS"
        Me.saldoS.ReadOnly = True
        Me.saldoS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.saldoS.Width = 60
        '
        'Btnimprimir
        '
        Me.Btnimprimir.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.Btnimprimir.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btnimprimir.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Btnimprimir.Appearance.Options.UseFont = True
        Me.Btnimprimir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Btnimprimir.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Btnimprimir.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Btnimprimir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Btnimprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.Btnimprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.Btnimprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Btnimprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.Btnimprimir.Location = New System.Drawing.Point(830, 524)
        Me.Btnimprimir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Btnimprimir.Margin = New System.Windows.Forms.Padding(2)
        Me.Btnimprimir.Name = "Btnimprimir"
        Me.Btnimprimir.Size = New System.Drawing.Size(100, 31)
        Me.Btnimprimir.TabIndex = 27
        Me.Btnimprimir.Text = "Imprimir"
        Me.Btnimprimir.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'TPHC
        '
        Me.TPHC.Controls.Add(Me.DGVHistoriaClinica)
        Me.TPHC.BackColor = System.Drawing.Color.White
        Me.TPHC.Location = New System.Drawing.Point(4, 26)
        Me.TPHC.Name = "TPHC"
        Me.TPHC.Padding = New System.Windows.Forms.Padding(3)
        Me.TPHC.Size = New System.Drawing.Size(940, 566)
        Me.TPHC.TabIndex = 2
        Me.TPHC.Text = "Historia clínica"
        '
        'DGVHistoriaClinica
        '
        Me.DGVHistoriaClinica.AllowUserToAddRows = False
        Me.DGVHistoriaClinica.AllowUserToDeleteRows = False
        Me.DGVHistoriaClinica.BackgroundColor = System.Drawing.Color.White
        Me.DGVHistoriaClinica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVHistoriaClinica.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12})
        Me.DGVHistoriaClinica.Location = New System.Drawing.Point(6, 6)
        Me.DGVHistoriaClinica.MultiSelect = False
        Me.DGVHistoriaClinica.Name = "DGVHistoriaClinica"
        Me.DGVHistoriaClinica.ReadOnly = True
        Me.DGVHistoriaClinica.RowHeadersVisible = False
        Me.DGVHistoriaClinica.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVHistoriaClinica.Size = New System.Drawing.Size(926, 552)
        Me.DGVHistoriaClinica.TabIndex = 0
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 90
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.HeaderText = "Descripción"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TPFotos
        '
        Me.TPFotos.Controls.Add(Me.ListView1)
        Me.TPFotos.Controls.Add(Me.PictureBox1)
        Me.TPFotos.Controls.Add(Me.imgmuestra)
        Me.TPFotos.Controls.Add(Me.lblNombreImg)
        Me.TPFotos.Controls.Add(Me.txtdescripcionFoto)
        Me.TPFotos.Controls.Add(Me.SimpleButton2)
        Me.TPFotos.Controls.Add(Me.btnBorrarFoto)
        Me.TPFotos.Controls.Add(Me.Label24)
        Me.TPFotos.Controls.Add(Me.PBGuardarFotos)
        Me.TPFotos.BackColor = System.Drawing.Color.White
        Me.TPFotos.Location = New System.Drawing.Point(4, 26)
        Me.TPFotos.Name = "TPFotos"
        Me.TPFotos.Padding = New System.Windows.Forms.Padding(3)
        Me.TPFotos.Size = New System.Drawing.Size(940, 566)
        Me.TPFotos.TabIndex = 3
        Me.TPFotos.Text = "Fotos"
        '
        'ListView1
        '
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(6, 6)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(600, 520)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(615, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(318, 240)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'imgmuestra
        '
        Me.imgmuestra.Image = CType(resources.GetObject("imgmuestra.Image"), System.Drawing.Image)
        Me.imgmuestra.Location = New System.Drawing.Point(615, 6)
        Me.imgmuestra.Name = "imgmuestra"
        Me.imgmuestra.Size = New System.Drawing.Size(318, 240)
        Me.imgmuestra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgmuestra.TabIndex = 2
        Me.imgmuestra.TabStop = False
        Me.imgmuestra.Visible = False
        '
        'lblNombreImg
        '
        Me.lblNombreImg.AutoSize = True
        Me.lblNombreImg.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreImg.ForeColor = System.Drawing.Color.Black
        Me.lblNombreImg.Location = New System.Drawing.Point(615, 255)
        Me.lblNombreImg.Name = "lblNombreImg"
        Me.lblNombreImg.Size = New System.Drawing.Size(68, 15)
        Me.lblNombreImg.TabIndex = 3
        Me.lblNombreImg.Text = "Descripción"
        '
        'txtdescripcionFoto
        '
        Me.txtdescripcionFoto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdescripcionFoto.Location = New System.Drawing.Point(615, 273)
        Me.txtdescripcionFoto.ReadOnly = True
        Me.txtdescripcionFoto.Multiline = True
        Me.txtdescripcionFoto.Name = "txtdescripcionFoto"
        Me.txtdescripcionFoto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdescripcionFoto.Size = New System.Drawing.Size(318, 80)
        Me.txtdescripcionFoto.TabIndex = 4
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SimpleButton2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SimpleButton2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SimpleButton2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.SimpleButton2.Location = New System.Drawing.Point(615, 365)
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(155, 31)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.Text = "Agregar fotos"
        Me.SimpleButton2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnBorrarFoto
        '
        Me.btnBorrarFoto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnBorrarFoto.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarFoto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnBorrarFoto.Appearance.Options.UseFont = True
        Me.btnBorrarFoto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnBorrarFoto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnBorrarFoto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnBorrarFoto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnBorrarFoto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnBorrarFoto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnBorrarFoto.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBorrarFoto.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnBorrarFoto.Location = New System.Drawing.Point(778, 365)
        Me.btnBorrarFoto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBorrarFoto.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBorrarFoto.Name = "btnBorrarFoto"
        Me.btnBorrarFoto.Size = New System.Drawing.Size(155, 31)
        Me.btnBorrarFoto.TabIndex = 6
        Me.btnBorrarFoto.Text = "Borrar foto"
        Me.btnBorrarFoto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(615, 405)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(192, 15)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Seleccione una foto para verla."
        '
        'PBGuardarFotos
        '
        Me.PBGuardarFotos.Location = New System.Drawing.Point(6, 532)
        Me.PBGuardarFotos.Name = "PBGuardarFotos"
        Me.PBGuardarFotos.Size = New System.Drawing.Size(600, 20)
        Me.PBGuardarFotos.TabIndex = 8
        Me.PBGuardarFotos.Visible = False
        '
        'TPCita
        '
        Me.TPCita.Controls.Add(Me.Label29)
        Me.TPCita.Controls.Add(Me.lblProxCita)
        Me.TPCita.Controls.Add(Me.GrpOdontologos)
        Me.TPCita.Controls.Add(Me.Label44)
        Me.TPCita.Controls.Add(Me.txtFiltro)
        Me.TPCita.Controls.Add(Me.Label30)
        Me.TPCita.Controls.Add(Me.DGVCitas)
        Me.TPCita.Controls.Add(Me.BtnAgregarCita)
        Me.TPCita.Controls.Add(Me.BtnModificarCita)
        Me.TPCita.Controls.Add(Me.BtnEliminarCita)
        Me.TPCita.Controls.Add(Me.GroupBox8)
        Me.TPCita.Controls.Add(Me.GroupBox10)
        Me.TPCita.Controls.Add(Me.GroupBox11)
        Me.TPCita.Controls.Add(Me.SimpleButton3)
        Me.TPCita.BackColor = System.Drawing.Color.White
        Me.TPCita.Location = New System.Drawing.Point(4, 26)
        Me.TPCita.Name = "TPCita"
        Me.TPCita.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCita.Size = New System.Drawing.Size(940, 566)
        Me.TPCita.TabIndex = 4
        Me.TPCita.Text = "Citas"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(10, 14)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 15)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Próxima cita:"
        '
        'lblProxCita
        '
        Me.lblProxCita.AutoSize = True
        Me.lblProxCita.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxCita.ForeColor = System.Drawing.Color.DarkRed
        Me.lblProxCita.Location = New System.Drawing.Point(95, 14)
        Me.lblProxCita.Name = "lblProxCita"
        Me.lblProxCita.Size = New System.Drawing.Size(13, 15)
        Me.lblProxCita.TabIndex = 1
        Me.lblProxCita.Text = ""
        '
        'GrpOdontologos
        '
        Me.GrpOdontologos.Controls.Add(Me.cboOdontologos)
        Me.GrpOdontologos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GrpOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpOdontologos.ForeColor = System.Drawing.Color.SteelBlue
        Me.GrpOdontologos.Location = New System.Drawing.Point(690, 3)
        Me.GrpOdontologos.Name = "GrpOdontologos"
        Me.GrpOdontologos.Size = New System.Drawing.Size(245, 55)
        Me.GrpOdontologos.TabIndex = 2
        Me.GrpOdontologos.TabStop = False
        Me.GrpOdontologos.Text = "Odontólogo"
        '
        'cboOdontologos
        '
        Me.cboOdontologos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOdontologos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOdontologos.FormattingEnabled = True
        Me.cboOdontologos.Location = New System.Drawing.Point(10, 22)
        Me.cboOdontologos.Name = "cboOdontologos"
        Me.cboOdontologos.Size = New System.Drawing.Size(225, 25)
        Me.cboOdontologos.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(10, 46)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(105, 15)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "Filtrar por fecha"
        '
        'txtFiltro
        '
        Me.txtFiltro.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiltro.Location = New System.Drawing.Point(115, 41)
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Size = New System.Drawing.Size(150, 25)
        Me.txtFiltro.TabIndex = 4
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(280, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(111, 15)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Citas del paciente"
        '
        'DGVCitas
        '
        Me.DGVCitas.AllowUserToAddRows = False
        Me.DGVCitas.AllowUserToDeleteRows = False
        Me.DGVCitas.BackgroundColor = System.Drawing.Color.White
        Me.DGVCitas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCitas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdCita, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.Column9, Me.Column10, Me.Column3})
        Me.DGVCitas.Location = New System.Drawing.Point(6, 72)
        Me.DGVCitas.MultiSelect = False
        Me.DGVCitas.Name = "DGVCitas"
        Me.DGVCitas.ReadOnly = True
        Me.DGVCitas.RowHeadersVisible = False
        Me.DGVCitas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVCitas.Size = New System.Drawing.Size(740, 486)
        Me.DGVCitas.TabIndex = 6
        '
        'IdCita
        '
        Me.IdCita.HeaderText = "IdCita"
        Me.IdCita.Name = "IdCita"
        Me.IdCita.ReadOnly = True
        Me.IdCita.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IdCita.Visible = False
        Me.IdCita.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Desde"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Hasta"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 55
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Observaciones"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column9
        '
        Me.Column9.HeaderText = "Odontólogo"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 150
        '
        'Column10
        '
        Me.Column10.HeaderText = "IdOdontologo"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Visible = False
        Me.Column10.Width = 40
        '
        'Column3
        '
        Me.Column3.HeaderText = "Asistencia"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 100
        '
        'BtnAgregarCita
        '
        Me.BtnAgregarCita.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnAgregarCita.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregarCita.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnAgregarCita.Appearance.Options.UseFont = True
        Me.BtnAgregarCita.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnAgregarCita.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnAgregarCita.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnAgregarCita.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnAgregarCita.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnAgregarCita.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnAgregarCita.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAgregarCita.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnAgregarCita.Location = New System.Drawing.Point(755, 72)
        Me.BtnAgregarCita.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnAgregarCita.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnAgregarCita.Name = "BtnAgregarCita"
        Me.BtnAgregarCita.Size = New System.Drawing.Size(180, 31)
        Me.BtnAgregarCita.TabIndex = 7
        Me.BtnAgregarCita.Text = "Nueva cita"
        Me.BtnAgregarCita.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'BtnModificarCita
        '
        Me.BtnModificarCita.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnModificarCita.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificarCita.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnModificarCita.Appearance.Options.UseFont = True
        Me.BtnModificarCita.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnModificarCita.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnModificarCita.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnModificarCita.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnModificarCita.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnModificarCita.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnModificarCita.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnModificarCita.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnModificarCita.Location = New System.Drawing.Point(755, 108)
        Me.BtnModificarCita.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnModificarCita.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnModificarCita.Name = "BtnModificarCita"
        Me.BtnModificarCita.Size = New System.Drawing.Size(180, 31)
        Me.BtnModificarCita.TabIndex = 8
        Me.BtnModificarCita.Text = "Modificar cita"
        Me.BtnModificarCita.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'BtnEliminarCita
        '
        Me.BtnEliminarCita.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BtnEliminarCita.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminarCita.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BtnEliminarCita.Appearance.Options.UseFont = True
        Me.BtnEliminarCita.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnEliminarCita.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BtnEliminarCita.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BtnEliminarCita.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BtnEliminarCita.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BtnEliminarCita.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BtnEliminarCita.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnEliminarCita.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.BtnEliminarCita.Location = New System.Drawing.Point(755, 144)
        Me.BtnEliminarCita.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BtnEliminarCita.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnEliminarCita.Name = "BtnEliminarCita"
        Me.BtnEliminarCita.Size = New System.Drawing.Size(180, 31)
        Me.BtnEliminarCita.TabIndex = 9
        Me.BtnEliminarCita.Text = "Eliminar cita"
        Me.BtnEliminarCita.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnAsistio)
        Me.GroupBox8.Controls.Add(Me.btnFalto)
        Me.GroupBox8.Controls.Add(Me.btnFaltoSinAviso)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox8.Location = New System.Drawing.Point(755, 182)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(180, 135)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Asistencia"
        '
        'btnAsistio
        '
        Me.btnAsistio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnAsistio.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAsistio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAsistio.Appearance.Options.UseFont = True
        Me.btnAsistio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnAsistio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnAsistio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnAsistio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnAsistio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAsistio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnAsistio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAsistio.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnAsistio.Location = New System.Drawing.Point(10, 24)
        Me.btnAsistio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnAsistio.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAsistio.Name = "btnAsistio"
        Me.btnAsistio.Size = New System.Drawing.Size(160, 31)
        Me.btnAsistio.TabIndex = 0
        Me.btnAsistio.Text = "Asistió"
        Me.btnAsistio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnFalto
        '
        Me.btnFalto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnFalto.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFalto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnFalto.Appearance.Options.UseFont = True
        Me.btnFalto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnFalto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnFalto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnFalto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnFalto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnFalto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnFalto.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFalto.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnFalto.Location = New System.Drawing.Point(10, 60)
        Me.btnFalto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnFalto.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFalto.Name = "btnFalto"
        Me.btnFalto.Size = New System.Drawing.Size(160, 31)
        Me.btnFalto.TabIndex = 1
        Me.btnFalto.Text = "Faltó"
        Me.btnFalto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnFaltoSinAviso
        '
        Me.btnFaltoSinAviso.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnFaltoSinAviso.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFaltoSinAviso.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnFaltoSinAviso.Appearance.Options.UseFont = True
        Me.btnFaltoSinAviso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnFaltoSinAviso.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnFaltoSinAviso.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnFaltoSinAviso.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnFaltoSinAviso.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnFaltoSinAviso.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnFaltoSinAviso.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFaltoSinAviso.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnFaltoSinAviso.Location = New System.Drawing.Point(10, 96)
        Me.btnFaltoSinAviso.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnFaltoSinAviso.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFaltoSinAviso.Name = "btnFaltoSinAviso"
        Me.btnFaltoSinAviso.Size = New System.Drawing.Size(160, 31)
        Me.btnFaltoSinAviso.TabIndex = 2
        Me.btnFaltoSinAviso.Text = "Faltó sin aviso"
        Me.btnFaltoSinAviso.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lblAsistio)
        Me.GroupBox10.Controls.Add(Me.lblFalto)
        Me.GroupBox10.Controls.Add(Me.lblFaltoSinAviso)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox10.Location = New System.Drawing.Point(755, 322)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(120, 100)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Referencias"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblCantAsistio)
        Me.GroupBox11.Controls.Add(Me.lblCantFalto)
        Me.GroupBox11.Controls.Add(Me.lblCantFaltoSinAviso)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox11.Location = New System.Drawing.Point(880, 322)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(55, 100)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Total"
        '
        'lblAsistio
        '
        Me.lblAsistio.BackColor = System.Drawing.Color.Green
        Me.lblAsistio.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsistio.ForeColor = System.Drawing.Color.White
        Me.lblAsistio.Location = New System.Drawing.Point(10, 22)
        Me.lblAsistio.Name = "lblAsistio"
        Me.lblAsistio.Size = New System.Drawing.Size(100, 20)
        Me.lblAsistio.TabIndex = 0
        Me.lblAsistio.Text = "Asistió"
        Me.lblAsistio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCantAsistio
        '
        Me.lblCantAsistio.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantAsistio.ForeColor = System.Drawing.Color.Black
        Me.lblCantAsistio.Location = New System.Drawing.Point(8, 22)
        Me.lblCantAsistio.Name = "lblCantAsistio"
        Me.lblCantAsistio.Size = New System.Drawing.Size(40, 20)
        Me.lblCantAsistio.TabIndex = 0
        Me.lblCantAsistio.Text = "0"
        Me.lblCantAsistio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFalto
        '
        Me.lblFalto.BackColor = System.Drawing.Color.Red
        Me.lblFalto.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFalto.ForeColor = System.Drawing.Color.White
        Me.lblFalto.Location = New System.Drawing.Point(10, 47)
        Me.lblFalto.Name = "lblFalto"
        Me.lblFalto.Size = New System.Drawing.Size(100, 20)
        Me.lblFalto.TabIndex = 1
        Me.lblFalto.Text = "Faltó"
        Me.lblFalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCantFalto
        '
        Me.lblCantFalto.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantFalto.ForeColor = System.Drawing.Color.Black
        Me.lblCantFalto.Location = New System.Drawing.Point(8, 47)
        Me.lblCantFalto.Name = "lblCantFalto"
        Me.lblCantFalto.Size = New System.Drawing.Size(40, 20)
        Me.lblCantFalto.TabIndex = 1
        Me.lblCantFalto.Text = "0"
        Me.lblCantFalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaltoSinAviso
        '
        Me.lblFaltoSinAviso.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblFaltoSinAviso.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaltoSinAviso.ForeColor = System.Drawing.Color.White
        Me.lblFaltoSinAviso.Location = New System.Drawing.Point(10, 72)
        Me.lblFaltoSinAviso.Name = "lblFaltoSinAviso"
        Me.lblFaltoSinAviso.Size = New System.Drawing.Size(100, 20)
        Me.lblFaltoSinAviso.TabIndex = 2
        Me.lblFaltoSinAviso.Text = "Faltó sin aviso"
        Me.lblFaltoSinAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCantFaltoSinAviso
        '
        Me.lblCantFaltoSinAviso.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantFaltoSinAviso.ForeColor = System.Drawing.Color.Black
        Me.lblCantFaltoSinAviso.Location = New System.Drawing.Point(8, 72)
        Me.lblCantFaltoSinAviso.Name = "lblCantFaltoSinAviso"
        Me.lblCantFaltoSinAviso.Size = New System.Drawing.Size(40, 20)
        Me.lblCantFaltoSinAviso.TabIndex = 2
        Me.lblCantFaltoSinAviso.Text = "0"
        Me.lblCantFaltoSinAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SimpleButton3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.SimpleButton3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.SimpleButton3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.SimpleButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SimpleButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.SimpleButton3.Location = New System.Drawing.Point(755, 430)
        Me.SimpleButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(180, 31)
        Me.SimpleButton3.TabIndex = 13
        Me.SimpleButton3.Text = "Imprimir asistencias"
        Me.SimpleButton3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'IUGestionPaciente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(954, 639)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboPacientes)
        Me.Controls.Add(Me.btnCrearPaciente)
        Me.Controls.Add(Me.TCPaciente)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUGestionPaciente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pacientes"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        Me.TCPaciente.ResumeLayout(False)
        Me.TPDatos.ResumeLayout(False)
        Me.TPDatos.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PicFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenMuestraPaciente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.grpInformacionClinica.ResumeLayout(False)
        Me.grpInformacionClinica.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GrpControldeHigiene.ResumeLayout(False)
        Me.GrpControldeHigiene.PerformLayout()
        Me.grpDefinirCuotas.ResumeLayout(False)
        Me.grpDefinirCuotas.PerformLayout()
        CType(Me.NUDValorCuota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDCantidadCuotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCuotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPCuenta.ResumeLayout(False)
        Me.TPCuenta.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelPermanentes.ResumeLayout(False)
        Me.PanelPermanentes.PerformLayout()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d18a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d18n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d16a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d16n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d26a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d26n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d28a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d28n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d48a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d48n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d47a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d47n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d46a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d46n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d45a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d45n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d44a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d44n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d43a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d43n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d42a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d42n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d41a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d41n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d32a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d32n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d33a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d33n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d34a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d34n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d35a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d35n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d36a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d36n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d37a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d37n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d38a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d38n, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTemporales.ResumeLayout(False)
        Me.PanelTemporales.PerformLayout()
        CType(Me.d55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d55a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d55n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d54a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d54n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d53a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d53n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d52a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d52n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d51a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d51n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d61a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d61n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d62a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d62n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d63a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d63n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d64a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d64n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d65a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d65n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d85a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d85n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d84a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d84n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d83a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d83n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d82a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d82n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d81a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d81n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d71a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d71n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d72a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d72n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d73a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d73n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d74a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d74n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d75a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d75n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GrpOdontologos1.ResumeLayout(False)
        Me.GrpOdontologos1.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        GrpFiltro.ResumeLayout(False)
        GrpFiltro.PerformLayout()
        CType(Me.dgvCuentasCorrientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPHC.ResumeLayout(False)
        Me.TPHC.PerformLayout()
        CType(Me.DGVHistoriaClinica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPFotos.ResumeLayout(False)
        Me.TPFotos.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgmuestra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPCita.ResumeLayout(False)
        Me.TPCita.PerformLayout()
        Me.GrpOdontologos.ResumeLayout(False)
        Me.GrpOdontologos.PerformLayout()
        CType(Me.DGVCitas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnLimpiarCuenta As DevExpress.XtraEditors.SimpleButton
End Class
