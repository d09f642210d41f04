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

    ''' <summary>
    ''' Sets the fonts of a screen to the scale of dpi: the control's own font when 本身 is set, and
    ''' those of the controls inside it, all the way down, when 子控件 is set. The sizes are read
    ''' before any is set, so a font a control takes from its parent is scaled once.
    ''' </summary>
    Friend Sub SetControlTextByDPI(ctrl As Control, dpi As FontSizeDPI, 本身 As Boolean, 子控件 As Boolean)
        If dpi.Rate = 1 Then Return
        Dim controls As New List(Of Control)
        If 本身 Then controls.Add(ctrl)
        If 子控件 Then 收集子控件(ctrl, controls)
        Dim fonts = controls.Select(Function(c) c.Font).ToList()
        For i = 0 To controls.Count - 1
            controls(i).Font = New Font(fonts(i).FontFamily, dpi.Size(fonts(i).Size), fonts(i).Style)
        Next
    End Sub

    Private Sub 收集子控件(parent As Control, controls As List(Of Control))
        For Each c As Control In parent.Controls
            controls.Add(c)
            收集子控件(c, controls)
        Next
    End Sub
End Module
End Namespace
