Imports Dominio
Public Class IUInformePacientes
    Public listaPacientes As New ArrayList()
    Public listaOdontologos As New ArrayList()

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarPacientes()

        Try
            listaPacientes.Clear()

            For Each unPaciente As Paciente In Servicios.Fachada.instancia.CargarPacientes()

                unPaciente.PUnOdontologo = GetOdontologosxId(unPaciente.PUnOdontologo)
                listaPacientes.Add(unPaciente)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Public Sub CargarListaPaciente()
        dgvPacientes.Rows.Clear()
        For Each unPaciente As Paciente In listaPacientes
            dgvPacientes.Rows.Add(unPaciente.PIdPaciente, unPaciente.ToString, unPaciente.PCi, unPaciente.PFechaNac.ToShortDateString, unPaciente.PTelefono, unPaciente.PCelular, unPaciente.PDireccion, unPaciente.PMail, unPaciente.PFichaRX, unPaciente.PUnOdontologo.PNombre + " " + unPaciente.PUnOdontologo.PApellido)
        Next
    End Sub
    Public Sub CargarOdontologos()
        Try
            listaOdontologos = Servicios.Fachada.instancia.CargarOdontologos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Function GetOdontologosxId(ByVal unOdontologo As Odontologo) As Odontologo
        For Each od As Odontologo In listaOdontologos
            If od.PIdOdontologo = unOdontologo.PIdOdontologo Then
                Return od
            End If
        Next
        Return unOdontologo
    End Function

    Private Sub txtFiltroNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltroNombre.TextChanged
        dgvPacientes.Rows.Clear()
        For Each unPaciente As Paciente In listaPacientes
            If unPaciente.ToString.ToUpper.Contains(txtFiltroNombre.Text.ToUpper) Or
            unPaciente.PCi.ToUpper.Contains(txtFiltroNombre.Text.ToUpper) Or
            unPaciente.PFichaRX.ToUpper.Contains(txtFiltroNombre.Text.ToUpper) Then
                dgvPacientes.Rows.Add(unPaciente.PIdPaciente, unPaciente.ToString, unPaciente.PCi, unPaciente.PFechaNac.ToShortDateString, unPaciente.PTelefono, unPaciente.PCelular, unPaciente.PDireccion, unPaciente.PMail, unPaciente.PFichaRX, unPaciente.PUnOdontologo.PNombre + " " + unPaciente.PUnOdontologo.PApellido)
            End If
        Next
    End Sub

    Private Sub Btnimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnimprimir.Click
        Try
            Dim dsListado As New EntidadesDeNegocio.DSInformePacientes()

            For Each row As DataGridViewRow In dgvPacientes.Rows
                Dim nuevaFila As EntidadesDeNegocio.DSInformePacientes.PacientesRow = dsListado.Pacientes.NewPacientesRow()
                nuevaFila.Id_Paciente = CInt(row.Cells(0).Value.ToString)
                nuevaFila.Nombre = row.Cells(1).Value.ToString
                nuevaFila.NroRX = row.Cells(8).Value.ToString
                nuevaFila.Cedula = row.Cells(2).Value.ToString
                nuevaFila.Direccion = row.Cells(6).Value.ToString
                nuevaFila.Telefono = row.Cells(4).Value.ToString
                nuevaFila.Celular = row.Cells(5).Value.ToString
                nuevaFila.FNac = row.Cells(3).Value.ToString
                nuevaFila.Odontologo = row.Cells(9).Value.ToString
                dsListado.Tables("Pacientes").Rows.Add(nuevaFila)
            Next

            If dgvPacientes.Rows.Count = 0 Then
                Throw New Exception("No hay pacientes para imprimir.")
            End If

            Me.Cursor = Cursors.WaitCursor
            IUInformes.CargarInformePaciente(dsListado)
            IUInformes.MdiParent = Me.MdiParent
            IUInformes.BringToFront()
            Me.Cursor = Cursors.Default
            IUInformes.Show()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        End Try
    End Sub
End Class
