<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUInicio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUInicio))
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RbSevidor = New System.Windows.Forms.RadioButton
        Me.RbCliente = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtoSiguiente = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 230)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 30)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Si ya ha instalado MyOdonto en su negocio pero lo que desea es" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "instalarlo en una" & _
            " nueva máquina seleccione esta opción." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(349, 30)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Si aún no a instalado MyOdonto en su negocio seleccione esta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "opción."
        '
        'RbSevidor
        '
        Me.RbSevidor.AutoSize = True
        Me.RbSevidor.Checked = True
        Me.RbSevidor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbSevidor.Location = New System.Drawing.Point(26, 137)
        Me.RbSevidor.Name = "RbSevidor"
        Me.RbSevidor.Size = New System.Drawing.Size(97, 20)
        Me.RbSevidor.TabIndex = 0
        Me.RbSevidor.TabStop = True
        Me.RbSevidor.Text = "Primera vez"
        Me.RbSevidor.UseVisualStyleBackColor = True
        '
        'RbCliente
        '
        Me.RbCliente.AutoSize = True
        Me.RbCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbCliente.Location = New System.Drawing.Point(26, 207)
        Me.RbCliente.Name = "RbCliente"
        Me.RbCliente.Size = New System.Drawing.Size(110, 20)
        Me.RbCliente.TabIndex = 1
        Me.RbCliente.Text = "Ya soy cliente"
        Me.RbCliente.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Seleccione una opción para la instalación:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(313, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Bienvenido a la configuración de MyOdonto."
        '
        'BtoSiguiente
        '
        Me.BtoSiguiente.Location = New System.Drawing.Point(327, 296)
        Me.BtoSiguiente.Name = "BtoSiguiente"
        Me.BtoSiguiente.Size = New System.Drawing.Size(91, 28)
        Me.BtoSiguiente.TabIndex = 2
        Me.BtoSiguiente.Text = "Siguiente"
        Me.BtoSiguiente.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(443, 71)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'IUInicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(441, 336)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtoSiguiente)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RbSevidor)
        Me.Controls.Add(Me.RbCliente)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IUInicio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IUInicio"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RbSevidor As System.Windows.Forms.RadioButton
    Friend WithEvents RbCliente As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtoSiguiente As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
