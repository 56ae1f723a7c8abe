<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIPrinicipal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIPrinicipal))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.CitasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PacientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControlesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratoriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeguimientoATrabajosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CuentasCorrientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CajaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfiguracionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MensajeDeTextoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformeDePacientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DirectorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManualDeUsuarioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeMyOdontoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CerrarSesiónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblUsuario = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotifyIconErrorSMS = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ManualDeUsuarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeMyOdontoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistorialDeActualizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CitasToolStripMenuItem, Me.PacientesToolStripMenuItem, Me.ControlesToolStripMenuItem, Me.LaboratoriosToolStripMenuItem, Me.NotasToolStripMenuItem, Me.CajaToolStripMenuItem, Me.ConfiguracionesToolStripMenuItem, Me.InformesToolStripMenuItem, Me.DirectorioToolStripMenuItem, Me.ExcelToolStripMenuItem1, Me.AyudaToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(958, 25)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'CitasToolStripMenuItem
        '
        Me.CitasToolStripMenuItem.Image = CType(resources.GetObject("CitasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CitasToolStripMenuItem.Name = "CitasToolStripMenuItem"
        Me.CitasToolStripMenuItem.Size = New System.Drawing.Size(81, 21)
        Me.CitasToolStripMenuItem.Text = "&Agenda"
        '
        'PacientesToolStripMenuItem
        '
        Me.PacientesToolStripMenuItem.Image = CType(resources.GetObject("PacientesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PacientesToolStripMenuItem.Name = "PacientesToolStripMenuItem"
        Me.PacientesToolStripMenuItem.Size = New System.Drawing.Size(90, 21)
        Me.PacientesToolStripMenuItem.Text = "&Pacientes"
        '
        'ControlesToolStripMenuItem
        '
        Me.ControlesToolStripMenuItem.Image = CType(resources.GetObject("ControlesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ControlesToolStripMenuItem.Name = "ControlesToolStripMenuItem"
        Me.ControlesToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.ControlesToolStripMenuItem.Text = "&Controles"
        '
        'LaboratoriosToolStripMenuItem
        '
        Me.LaboratoriosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeguimientoATrabajosToolStripMenuItem, Me.CuentasCorrientesToolStripMenuItem})
        Me.LaboratoriosToolStripMenuItem.Image = CType(resources.GetObject("LaboratoriosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LaboratoriosToolStripMenuItem.Name = "LaboratoriosToolStripMenuItem"
        Me.LaboratoriosToolStripMenuItem.Size = New System.Drawing.Size(111, 21)
        Me.LaboratoriosToolStripMenuItem.Text = "&Laboratorios"
        '
        'SeguimientoATrabajosToolStripMenuItem
        '
        Me.SeguimientoATrabajosToolStripMenuItem.Name = "SeguimientoATrabajosToolStripMenuItem"
        Me.SeguimientoATrabajosToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SeguimientoATrabajosToolStripMenuItem.Text = "Seguimiento a trabajos"
        '
        'CuentasCorrientesToolStripMenuItem
        '
        Me.CuentasCorrientesToolStripMenuItem.Name = "CuentasCorrientesToolStripMenuItem"
        Me.CuentasCorrientesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CuentasCorrientesToolStripMenuItem.Text = "Cuentas corrientes"
        '
        'NotasToolStripMenuItem
        '
        Me.NotasToolStripMenuItem.Image = CType(resources.GetObject("NotasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NotasToolStripMenuItem.Name = "NotasToolStripMenuItem"
        Me.NotasToolStripMenuItem.Size = New System.Drawing.Size(71, 21)
        Me.NotasToolStripMenuItem.Text = "&Notas"
        '
        'CajaToolStripMenuItem
        '
        Me.CajaToolStripMenuItem.Image = CType(resources.GetObject("CajaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CajaToolStripMenuItem.Name = "CajaToolStripMenuItem"
        Me.CajaToolStripMenuItem.Size = New System.Drawing.Size(61, 21)
        Me.CajaToolStripMenuItem.Text = "&Caja"
        '
        'ConfiguracionesToolStripMenuItem
        '
        Me.ConfiguracionesToolStripMenuItem.Image = CType(resources.GetObject("ConfiguracionesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConfiguracionesToolStripMenuItem.Name = "ConfiguracionesToolStripMenuItem"
        Me.ConfiguracionesToolStripMenuItem.Size = New System.Drawing.Size(130, 21)
        Me.ConfiguracionesToolStripMenuItem.Text = "&Configuraciones"
        '
        'InformesToolStripMenuItem
        '
        Me.InformesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MensajeDeTextoToolStripMenuItem, Me.InformeDePacientesToolStripMenuItem})
        Me.InformesToolStripMenuItem.Image = CType(resources.GetObject("InformesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InformesToolStripMenuItem.Name = "InformesToolStripMenuItem"
        Me.InformesToolStripMenuItem.Size = New System.Drawing.Size(87, 21)
        Me.InformesToolStripMenuItem.Text = "&Informes"
        '
        'MensajeDeTextoToolStripMenuItem
        '
        Me.MensajeDeTextoToolStripMenuItem.Name = "MensajeDeTextoToolStripMenuItem"
        Me.MensajeDeTextoToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MensajeDeTextoToolStripMenuItem.Text = "Mensaje de texto"
        Me.MensajeDeTextoToolStripMenuItem.Visible = False
        '
        'InformeDePacientesToolStripMenuItem
        '
        Me.InformeDePacientesToolStripMenuItem.Name = "InformeDePacientesToolStripMenuItem"
        Me.InformeDePacientesToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.InformeDePacientesToolStripMenuItem.Text = "Informe de pacientes"
        '
        'DirectorioToolStripMenuItem
        '
        Me.DirectorioToolStripMenuItem.Image = CType(resources.GetObject("DirectorioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DirectorioToolStripMenuItem.Name = "DirectorioToolStripMenuItem"
        Me.DirectorioToolStripMenuItem.Size = New System.Drawing.Size(94, 21)
        Me.DirectorioToolStripMenuItem.Text = "Directorio"
        '
        'ExcelToolStripMenuItem1
        '
        Me.ExcelToolStripMenuItem1.Image = CType(resources.GetObject("ExcelToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ExcelToolStripMenuItem1.Name = "ExcelToolStripMenuItem1"
        Me.ExcelToolStripMenuItem1.Size = New System.Drawing.Size(150, 21)
        Me.ExcelToolStripMenuItem1.Text = "Importar / Exportar"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualDeUsuarioToolStripMenuItem1, Me.HistorialDeActualizacionesToolStripMenuItem, Me.AcercaDeMyOdontoToolStripMenuItem1})
        Me.AyudaToolStripMenuItem.Image = CType(resources.GetObject("AyudaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(76, 21)
        Me.AyudaToolStripMenuItem.Text = "A&yuda "
        '
        'ManualDeUsuarioToolStripMenuItem1
        '
        Me.ManualDeUsuarioToolStripMenuItem1.Name = "ManualDeUsuarioToolStripMenuItem1"
        Me.ManualDeUsuarioToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.ManualDeUsuarioToolStripMenuItem1.Text = "Manual de usuario"
        '
        'AcercaDeMyOdontoToolStripMenuItem1
        '
        Me.AcercaDeMyOdontoToolStripMenuItem1.Name = "AcercaDeMyOdontoToolStripMenuItem1"
        Me.AcercaDeMyOdontoToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.AcercaDeMyOdontoToolStripMenuItem1.Text = "Acerca de MyOdonto"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.SalirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CerrarSesiónToolStripMenuItem, Me.SalirToolStripMenuItem1})
        Me.SalirToolStripMenuItem.Image = CType(resources.GetObject("SalirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(61, 21)
        Me.SalirToolStripMenuItem.Text = "&Salir"
        '
        'CerrarSesiónToolStripMenuItem
        '
        Me.CerrarSesiónToolStripMenuItem.Name = "CerrarSesiónToolStripMenuItem"
        Me.CerrarSesiónToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.CerrarSesiónToolStripMenuItem.Text = "Cerrar sesión"
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.SalirToolStripMenuItem1.Text = "Salir"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.lblUsuario})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 668)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(958, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(47, 17)
        Me.ToolStripStatusLabel.Text = "Usuario"
        '
        'lblUsuario
        '
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(121, 17)
        Me.lblUsuario.Text = "ToolStripStatusLabel1"
        '
        'NotifyIconErrorSMS
        '
        Me.NotifyIconErrorSMS.Icon = CType(resources.GetObject("NotifyIconErrorSMS.Icon"), System.Drawing.Icon)
        Me.NotifyIconErrorSMS.Visible = True
        '
        'ManualDeUsuarioToolStripMenuItem
        '
        Me.ManualDeUsuarioToolStripMenuItem.Name = "ManualDeUsuarioToolStripMenuItem"
        Me.ManualDeUsuarioToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ManualDeUsuarioToolStripMenuItem.Text = "Manual de usuario"
        '
        'AcercaDeMyOdontoToolStripMenuItem
        '
        Me.AcercaDeMyOdontoToolStripMenuItem.Name = "AcercaDeMyOdontoToolStripMenuItem"
        Me.AcercaDeMyOdontoToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AcercaDeMyOdontoToolStripMenuItem.Text = "Acerca de MyOdonto"
        '
        'HistorialDeActualizacionesToolStripMenuItem
        '
        Me.HistorialDeActualizacionesToolStripMenuItem.Name = "HistorialDeActualizacionesToolStripMenuItem"
        Me.HistorialDeActualizacionesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.HistorialDeActualizacionesToolStripMenuItem.Text = "Historial de versiones"
        '
        'MDIPrinicipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(958, 690)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "MDIPrinicipal"
        Me.RightToLeftLayout = True
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema Gestión - Clínica Odontológica"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents CitasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PacientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaboratoriosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CajaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblUsuario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InformesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MensajeDeTextoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIconErrorSMS As System.Windows.Forms.NotifyIcon
    Friend WithEvents CerrarSesiónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectorioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformeDePacientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeguimientoATrabajosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuentasCorrientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualDeUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeMyOdontoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualDeUsuarioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeMyOdontoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistorialDeActualizacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
