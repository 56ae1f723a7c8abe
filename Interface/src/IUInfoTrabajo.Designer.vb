<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IUInfoTrabajo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IUInfoTrabajo))
        Me.lblOdontologo = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtLaboratorio = New System.Windows.Forms.Label
        Me.txtPaciente = New System.Windows.Forms.Label
        Me.txtFechaentrega = New System.Windows.Forms.Label
        Me.txtMoneda = New System.Windows.Forms.Label
        Me.TxtOdontologo = New System.Windows.Forms.Label
        Me.txtPago = New System.Windows.Forms.Label
        Me.txtEstado = New System.Windows.Forms.Label
        Me.TxtDescripcion = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblOdontologo
        '
        Me.lblOdontologo.AutoSize = True
        Me.lblOdontologo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdontologo.ForeColor = System.Drawing.Color.Black
        Me.lblOdontologo.Location = New System.Drawing.Point(12, 149)
        Me.lblOdontologo.Name = "lblOdontologo"
        Me.lblOdontologo.Size = New System.Drawing.Size(90, 17)
        Me.lblOdontologo.TabIndex = 41
        Me.lblOdontologo.Text = "Odontólogo:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 17)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Fecha entrega: "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(11, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 17)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Descripción:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Paciente:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(12, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 17)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Laboratorio:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 17)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Costo:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Pago:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 17)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Estado:"
        '
        'txtLaboratorio
        '
        Me.txtLaboratorio.AutoSize = True
        Me.txtLaboratorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLaboratorio.Location = New System.Drawing.Point(117, 23)
        Me.txtLaboratorio.Name = "txtLaboratorio"
        Me.txtLaboratorio.Size = New System.Drawing.Size(51, 18)
        Me.txtLaboratorio.TabIndex = 44
        Me.txtLaboratorio.Text = "Label4"
        '
        'txtPaciente
        '
        Me.txtPaciente.AutoSize = True
        Me.txtPaciente.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaciente.Location = New System.Drawing.Point(117, 52)
        Me.txtPaciente.Name = "txtPaciente"
        Me.txtPaciente.Size = New System.Drawing.Size(51, 18)
        Me.txtPaciente.TabIndex = 45
        Me.txtPaciente.Text = "Label5"
        '
        'txtFechaentrega
        '
        Me.txtFechaentrega.AutoSize = True
        Me.txtFechaentrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaentrega.Location = New System.Drawing.Point(117, 85)
        Me.txtFechaentrega.Name = "txtFechaentrega"
        Me.txtFechaentrega.Size = New System.Drawing.Size(51, 18)
        Me.txtFechaentrega.TabIndex = 46
        Me.txtFechaentrega.Text = "Label5"
        '
        'txtMoneda
        '
        Me.txtMoneda.AutoSize = True
        Me.txtMoneda.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMoneda.Location = New System.Drawing.Point(117, 120)
        Me.txtMoneda.Name = "txtMoneda"
        Me.txtMoneda.Size = New System.Drawing.Size(28, 18)
        Me.txtMoneda.TabIndex = 48
        Me.txtMoneda.Text = "SS"
        '
        'TxtOdontologo
        '
        Me.TxtOdontologo.AutoSize = True
        Me.TxtOdontologo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOdontologo.Location = New System.Drawing.Point(117, 149)
        Me.TxtOdontologo.Name = "TxtOdontologo"
        Me.TxtOdontologo.Size = New System.Drawing.Size(51, 18)
        Me.TxtOdontologo.TabIndex = 49
        Me.TxtOdontologo.Text = "Label5"
        '
        'txtPago
        '
        Me.txtPago.AutoSize = True
        Me.txtPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPago.Location = New System.Drawing.Point(117, 181)
        Me.txtPago.Name = "txtPago"
        Me.txtPago.Size = New System.Drawing.Size(51, 18)
        Me.txtPago.TabIndex = 50
        Me.txtPago.Text = "Label5"
        '
        'txtEstado
        '
        Me.txtEstado.AutoSize = True
        Me.txtEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstado.Location = New System.Drawing.Point(117, 216)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(51, 18)
        Me.txtEstado.TabIndex = 51
        Me.txtEstado.Text = "Label5"
        '
        'TxtDescripcion
        '
        Me.TxtDescripcion.AutoSize = True
        Me.TxtDescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescripcion.Location = New System.Drawing.Point(117, 247)
        Me.TxtDescripcion.Name = "TxtDescripcion"
        Me.TxtDescripcion.Size = New System.Drawing.Size(51, 18)
        Me.TxtDescripcion.TabIndex = 52
        Me.TxtDescripcion.Text = "Label5"
        '
        'IUInfoTrabajo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(491, 306)
        Me.Controls.Add(Me.TxtDescripcion)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.txtPago)
        Me.Controls.Add(Me.TxtOdontologo)
        Me.Controls.Add(Me.txtMoneda)
        Me.Controls.Add(Me.txtFechaentrega)
        Me.Controls.Add(Me.txtPaciente)
        Me.Controls.Add(Me.txtLaboratorio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOdontologo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IUInfoTrabajo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trabajo de laboratorio"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOdontologo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLaboratorio As System.Windows.Forms.Label
    Friend WithEvents txtPaciente As System.Windows.Forms.Label
    Friend WithEvents txtFechaentrega As System.Windows.Forms.Label
    Friend WithEvents txtMoneda As System.Windows.Forms.Label
    Friend WithEvents TxtOdontologo As System.Windows.Forms.Label
    Friend WithEvents txtPago As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.Label
    Friend WithEvents TxtDescripcion As System.Windows.Forms.Label
End Class
