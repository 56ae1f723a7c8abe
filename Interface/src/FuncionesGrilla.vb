''' <summary>
''' Rows added to a grid with their values already in their cells. Under Mono, Rows.Add(values) selects
''' the new row and raises SelectionChanged before its cells hold the values, so a handler that reads
''' the selected row finds it empty; a row made first and then added raises it with the values, as on
''' Windows.
''' </summary>
Module FuncionesGrilla

    Public Function AgregarFila(ByVal dgv As DataGridView, ByVal ParamArray valores() As Object) As Integer
        Dim fila As DataGridViewRow = CType(dgv.RowTemplate.Clone(), DataGridViewRow)
        fila.CreateCells(dgv, valores)
        Return dgv.Rows.Add(fila)
    End Function

End Module
