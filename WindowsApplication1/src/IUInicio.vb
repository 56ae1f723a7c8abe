''' <summary>
''' On Next, a server choice clears the MDI parent's local flag before loading the registration
''' form; a client choice loads the client form; with neither checked nothing happens.
''' </summary>
Public Class IUInicio

    Private Sub BtoSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSiguiente.Click

        If RbSevidor.Checked = True Then
            Dim principal As MDI
            principal = MdiParent
            principal.local = False
            principal.LoadIURegistro()

        ElseIf RbCliente.Checked = True Then
            Dim principal As MDI
            principal = MdiParent
            principal.LoadIuCliente()

        End If

    End Sub

End Class
