Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20
    ''' <summary>
    ''' The entry screen's start, after Load has taken the grids' columns: the last visible column of
    ''' the entry grid (an edit ended there opens a new row) and the flag that lets the cell events run.
    ''' </summary>
    Private Sub 初始化()
        Dim ultima = dgv录入.Columns.GetLastColumn(DataGridViewElementStates.Visible, DataGridViewElementStates.None)
        最后一个列 = If(ultima Is Nothing, 0, ultima.Index)
        load_ok = True
    End Sub
End Class
End Namespace
