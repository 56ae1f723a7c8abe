<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUAgregarImagenes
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
        Me.grpImagen = New System.Windows.Forms.GroupBox()
        Me.btnExaminar = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.btnAgregar = New System.Windows.Forms.Button()
        Me.grpAgregadas = New System.Windows.Forms.GroupBox()
        Me.lstImagenes = New System.Windows.Forms.ListBox()
        Me.btnListo = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.grpImagen.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAgregadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpImagen
        '
        Me.grpImagen.Controls.Add(Me.btnExaminar)
        Me.grpImagen.Controls.Add(Me.PictureBox1)
        Me.grpImagen.Controls.Add(Me.Label1)
        Me.grpImagen.Controls.Add(Me.txtNombre)
        Me.grpImagen.Controls.Add(Me.Label2)
        Me.grpImagen.Controls.Add(Me.txtDescripcion)
        Me.grpImagen.Controls.Add(Me.btnAgregar)
        Me.grpImagen.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpImagen.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpImagen.Location = New System.Drawing.Point(12, 12)
        Me.grpImagen.Name = "grpImagen"
        Me.grpImagen.Size = New System.Drawing.Size(300, 400)
        Me.grpImagen.TabIndex = 0
        Me.grpImagen.TabStop = False
        Me.grpImagen.Text = "Imagen"
        '
        'btnExaminar
        '
        Me.btnExaminar.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExaminar.ForeColor = System.Drawing.Color.Black
        Me.btnExaminar.Location = New System.Drawing.Point(16, 26)
        Me.btnExaminar.Name = "btnExaminar"
        Me.btnExaminar.Size = New System.Drawing.Size(95, 31)
        Me.btnExaminar.TabIndex = 0
        Me.btnExaminar.Text = "Examinar..."
        Me.btnExaminar.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(16, 66)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(268, 201)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 275)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(100, 272)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(184, 25)
        Me.txtNombre.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 305)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Descripción"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Location = New System.Drawing.Point(100, 302)
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(184, 50)
        Me.txtDescripcion.TabIndex = 5
        '
        'btnAgregar
        '
        Me.btnAgregar.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.ForeColor = System.Drawing.Color.Black
        Me.btnAgregar.Location = New System.Drawing.Point(189, 360)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(95, 31)
        Me.btnAgregar.TabIndex = 6
        Me.btnAgregar.Text = "Agregar"
        Me.btnAgregar.UseVisualStyleBackColor = True
        '
        'grpAgregadas
        '
        Me.grpAgregadas.Controls.Add(Me.lstImagenes)
        Me.grpAgregadas.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAgregadas.ForeColor = System.Drawing.Color.SteelBlue
        Me.grpAgregadas.Location = New System.Drawing.Point(318, 12)
        Me.grpAgregadas.Name = "grpAgregadas"
        Me.grpAgregadas.Size = New System.Drawing.Size(200, 400)
        Me.grpAgregadas.TabIndex = 1
        Me.grpAgregadas.TabStop = False
        Me.grpAgregadas.Text = "Imágenes a guardar"
        '
        'lstImagenes
        '
        Me.lstImagenes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstImagenes.FormattingEnabled = True
        Me.lstImagenes.ItemHeight = 17
        Me.lstImagenes.Location = New System.Drawing.Point(12, 26)
        Me.lstImagenes.Name = "lstImagenes"
        Me.lstImagenes.Size = New System.Drawing.Size(176, 361)
        Me.lstImagenes.TabIndex = 0
        '
        'btnListo
        '
        Me.btnListo.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListo.Location = New System.Drawing.Point(423, 420)
        Me.btnListo.Name = "btnListo"
        Me.btnListo.Size = New System.Drawing.Size(95, 31)
        Me.btnListo.TabIndex = 2
        Me.btnListo.Text = "Guardar"
        Me.btnListo.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Archivos de Imagen|*.jpg;*.bmp;*.gif"
        '
        'IUAgregarImagenes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(530, 461)
        Me.Controls.Add(Me.btnListo)
        Me.Controls.Add(Me.grpAgregadas)
        Me.Controls.Add(Me.grpImagen)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUAgregarImagenes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Agregar imágenes"
        Me.grpImagen.ResumeLayout(False)
        Me.grpImagen.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAgregadas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpImagen As System.Windows.Forms.GroupBox
    Friend WithEvents btnExaminar As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregar As System.Windows.Forms.Button
    Friend WithEvents grpAgregadas As System.Windows.Forms.GroupBox
    Friend WithEvents lstImagenes As System.Windows.Forms.ListBox
    Friend WithEvents btnListo As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
