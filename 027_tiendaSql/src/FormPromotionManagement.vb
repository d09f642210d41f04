' Routes menu and button clicks to other forms, each handler opening one form through its Visual
' Basic default instance, so repeated clicks reuse the same window instead of creating new ones.
Namespace tienda_Sql
Public Class FormPromotionManagement

    Private Sub 折扣组ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 折扣组ToolStripMenuItem.Click
        FormDiscountGroup.Activate()
        FormDiscountGroup.Show()
    End Sub

    ''' <summary>
    ''' Opens the same discount group form as the handler above; no separate form is shown for this
    ''' entry.
    ''' </summary>
    Private Sub 返点折扣组ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 返点折扣组ToolStripMenuItem.Click
        FormDiscountGroup.Activate()
        FormDiscountGroup.Show()
    End Sub

    Private Sub 推销员设置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 推销员设置ToolStripMenuItem.Click
        FormEDiscountGroup.Activate()
        FormEDiscountGroup.Show()
    End Sub

    Private Sub 商品类别折扣组设置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 商品类别折扣组设置ToolStripMenuItem.Click
        FormCategories.Activate()
        FormCategories.Show()
    End Sub

    Private Sub 销售折扣规则ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 销售折扣规则ToolStripMenuItem.Click
        FormOrdersDiscuntRule.Activate()
        FormOrdersDiscuntRule.Show()
    End Sub

    ''' <summary>
    ''' Button1 is a second way to reach the discount group form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FormDiscountGroup.Activate()
        FormDiscountGroup.Show()
    End Sub
End Class
End Namespace
