Namespace tienda_Sql
' The module's helpers that the order screens call by their bare names.
Partial Module ModuleMain

    ''' <summary>Column headers of the grid sort on a click (FormInvoiceSerial).</summary>
    Friend Sub DGV点击排序(dgv As DataGridView)
        DORVOLIO.DataGridViewCellExtensions.DGV点击排序(dgv)
    End Sub

    ''' <summary>The sort a header click asks for: the column's binding name, "asc"/"desc" and the grid.</summary>
    Friend Sub DGV点击排序Handler(dgv As DataGridView, customSort As Action(Of String, String, DataGridView))
        DORVOLIO.DataGridViewCellExtensions.DGV点击排序Handler(dgv, customSort)
    End Sub
End Module
End Namespace
