' Context-menu handlers on the patient form mark the selected account movement as highlighted or
' as a treatment, call Modificar on it and reload the account data, while a combo handler keeps
' unOdontologo in step with the chosen item.
Imports Dominio

Partial Public Class IUGestionPaciente
    Inherits System.Windows.Forms.Form

    Private Sub ResaltarFilaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResaltarFilaToolStripMenuItem.Click
        If unMovimientoSeleccionado IsNot Nothing Then
            ' The flag is set before Modificar and the reload, so the reloaded data is read after
            ' the change.
            unMovimientoSeleccionado.PDestacado = True
            unMovimientoSeleccionado.Modificar()
            CargarDatosCuentaCorriente()
        Else
            ' With no selected movement, nothing is changed and only this warning appears.
            MsgBox("Debe seleccionar un movimiento.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub TratamientoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TratamientoToolStripMenuItem.Click
        If unMovimientoSeleccionado IsNot Nothing Then
            unMovimientoSeleccionado.PTratamiento = True
            unMovimientoSeleccionado.Modificar()
            CargarDatosCuentaCorriente()
        Else
            MsgBox("Debe seleccionar un movimiento.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub cboOdontologos1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOdontologos1.SelectedIndexChanged
        ' With no selection, SelectedItem is Nothing and unOdontologo becomes Nothing.
        unOdontologo = CType(cboOdontologos1.SelectedItem, Odontologo)
    End Sub

    Private Sub GrpFiltro_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
