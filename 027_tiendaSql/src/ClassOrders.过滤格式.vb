Namespace tienda_Sql
Partial Friend Class ClassOrders

    ''' <summary>
    ''' The name filters of the A4 invoice (slot 21 of Facformat/Albformat), in the order
    ''' FormOrderA4_Exp reads them: 0 both names, 1 only the Spanish part, 2 only the Chinese part,
    ''' 3 and 4 without Chinese characters (by barcode), 5 the second name.
    ''' </summary>
    Friend Shared Sub 初始化过滤格式(combo As ComboBox)
        combo.Items.Clear()
        combo.Items.AddRange(New Object() {"中西文", "仅西文[显示*星号前段]", "仅中文[显示*星号后段]", "全过滤中文字符-条码排序", "全过滤中文字符-条码排序2", "仅名称II"})
    End Sub

    ''' <summary>
    ''' Shows the filter of the given slot value; the check box says whether a filter is on.
    ''' False when the value is no filter of the list.
    ''' </summary>
    Friend Shared Function 设置过滤格式(index As Integer, combo As ComboBox, check As CheckBox) As Boolean
        If index < 0 OrElse index >= combo.Items.Count Then Return False
        combo.SelectedIndex = index
        check.Checked = index <> 0
        Return True
    End Function

End Class
End Namespace
