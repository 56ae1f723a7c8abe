<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUModo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUModo))
        Me.Label2 = New System.Windows.Forms.Label
        Me.RbWEb = New System.Windows.Forms.RadioButton
        Me.RbLocal = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.BtoSiguiente = New System.Windows.Forms.Button
        Me.BtnAtras = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Seleccione un modo de instalación."
        '
        'RbWEb
        '
        Me.RbWEb.AutoSize = True
        Me.RbWEb.Checked = True
        Me.RbWEb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbWEb.Location = New System.Drawing.Point(13, 145)
        Me.RbWEb.Name = "RbWEb"
        Me.RbWEb.Size = New System.Drawing.Size(277, 20)
        Me.RbWEb.TabIndex = 1
        Me.RbWEb.TabStop = True
        Me.RbWEb.Text = "Web   (Se instalará en un servidor externo)"
        Me.RbWEb.UseVisualStyleBackColor = True
        '
        'RbLocal
        '
        Me.RbLocal.AutoSize = True
        Me.RbLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbLocal.Location = New System.Drawing.Point(15, 223)
        Me.RbLocal.Name = "RbLocal"
        Me.RbLocal.Size = New System.Drawing.Size(268, 20)
        Me.RbLocal.TabIndex = 0
        Me.RbLocal.Text = "Local    (Se instalará en su computadora)"
        Me.RbLocal.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(324, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Este modo instalará su base de datos en su computadora."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(380, 30)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Este modo instalará su base de datos en los servidores de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejemplo Sistemas. Myodonto, p" & _
            "ermanecerá en su computadora."
        '
        'BtoSiguiente
        '
        Me.BtoSiguiente.Location = New System.Drawing.Point(338, 296)
        Me.BtoSiguiente.Name = "BtoSiguiente"
        Me.BtoSiguiente.Size = New System.Drawing.Size(91, 28)
        Me.BtoSiguiente.TabIndex = 2
        Me.BtoSiguiente.Text = "Siguiente"
        Me.BtoSiguiente.UseVisualStyleBackColor = True
        '
        'BtnAtras
        '
        Me.BtnAtras.Location = New System.Drawing.Point(241, 296)
        Me.BtnAtras.Name = "BtnAtras"
        Me.BtnAtras.Size = New System.Drawing.Size(91, 28)
        Me.BtnAtras.TabIndex = 3
        Me.BtnAtras.Text = "Atras"
        Me.BtnAtras.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(443, 71)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'IUModo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(441, 336)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnAtras)
        Me.Controls.Add(Me.BtoSiguiente)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RbLocal)
        Me.Controls.Add(Me.RbWEb)
        Me.Controls.Add(Me.Label2)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUModo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MyOdonto"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RbWEb As System.Windows.Forms.RadioButton
    Friend WithEvents RbLocal As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtoSiguiente As System.Windows.Forms.Button
    Friend WithEvents BtnAtras As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
