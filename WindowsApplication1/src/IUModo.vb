''' <summary>
''' Back returns the MDI parent to the start form. Next sets the parent's local flag, true only when
''' the local option is checked, before loading the registration form, so the flag is set before
''' that form loads.
''' </summary>
Public Class IUModo

    Private Sub BtnAtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtras.Click
        Dim principal As MDI
        principal = MdiParent
        principal.LoadIuInicio()
    End Sub

    Private Sub BtoSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSiguiente.Click
        Dim principal As MDI
        principal = MdiParent

        If RbLocal.Checked = True Then
            principal.local = True
        Else
            principal.local = False
        End If
        principal.LoadIURegistro()
    End Sub
End Class
