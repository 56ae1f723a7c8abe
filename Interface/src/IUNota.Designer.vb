<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUNota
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUNota))
        Me.lblNota = New System.Windows.Forms.Label
        Me.txtNota = New System.Windows.Forms.RichTextBox
        Me.BtnBorrar = New System.Windows.Forms.PictureBox
        Me.BtnNueva = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnGuardar = New System.Windows.Forms.PictureBox
        CType(Me.BtnBorrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNueva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNota
        '
        Me.lblNota.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNota.Font = New System.Drawing.Font("Lucida Handwriting", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNota.Location = New System.Drawing.Point(-1, 31)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New System.Drawing.Size(204, 148)
        Me.lblNota.TabIndex = 0
        '
        'txtNota
        '
        Me.txtNota.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNota.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNota.Font = New System.Drawing.Font("Lucida Handwriting", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNota.Location = New System.Drawing.Point(2, 31)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New System.Drawing.Size(201, 148)
        Me.txtNota.TabIndex = 0
        Me.txtNota.Text = ""
        '
        'BtnBorrar
        '
        Me.BtnBorrar.Image = CType(resources.GetObject("BtnBorrar.Image"), System.Drawing.Image)
        Me.BtnBorrar.Location = New System.Drawing.Point(169, 4)
        Me.BtnBorrar.Name = "BtnBorrar"
        Me.BtnBorrar.Size = New System.Drawing.Size(21, 24)
        Me.BtnBorrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BtnBorrar.TabIndex = 8
        Me.BtnBorrar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnBorrar, "Eliminar nota")
        Me.BtnBorrar.Visible = False
        '
        'BtnNueva
        '
        Me.BtnNueva.Image = CType(resources.GetObject("BtnNueva.Image"), System.Drawing.Image)
        Me.BtnNueva.Location = New System.Drawing.Point(12, 4)
        Me.BtnNueva.Name = "BtnNueva"
        Me.BtnNueva.Size = New System.Drawing.Size(21, 24)
        Me.BtnNueva.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BtnNueva.TabIndex = 9
        Me.BtnNueva.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnNueva, "Nueva nota")
        Me.BtnNueva.Visible = False
        '
        'BtnGuardar
        '
        Me.BtnGuardar.Image = CType(resources.GetObject("BtnGuardar.Image"), System.Drawing.Image)
        Me.BtnGuardar.Location = New System.Drawing.Point(89, 4)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(21, 24)
        Me.BtnGuardar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BtnGuardar.TabIndex = 10
        Me.BtnGuardar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnGuardar, "Guardar nota")
        Me.BtnGuardar.Visible = False
        '
        'IUNota
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(202, 179)
        Me.Controls.Add(Me.BtnGuardar)
        Me.Controls.Add(Me.BtnNueva)
        Me.Controls.Add(Me.BtnBorrar)
        Me.Controls.Add(Me.txtNota)
        Me.Controls.Add(Me.lblNota)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUNota"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.BtnBorrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNueva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents txtNota As System.Windows.Forms.RichTextBox
    Friend WithEvents BtnBorrar As System.Windows.Forms.PictureBox
    Friend WithEvents BtnNueva As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BtnGuardar As System.Windows.Forms.PictureBox
End Class
