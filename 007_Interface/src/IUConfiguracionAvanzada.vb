Partial Public Class IUConfiguracion
    Inherits System.Windows.Forms.Form


    Private Sub btnEliminarLaboratorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Not LaboratorioSeleccionado Is Nothing Then
                If MsgBox("¿Desea continuar con la operación?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                    MyBase.Cursor = Cursors.WaitCursor
                    Servicios.Fachada.instancia.EliminarLaboratorio(LaboratorioSeleccionado)
                    ListaLaboratorios.Remove(LaboratorioSeleccionado)
                    limpiarLaboratorios()
                    MyBase.Cursor = Cursors.Default
                    MsgBox("El laboratorio se eliminó correctamente.", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MyBase.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
