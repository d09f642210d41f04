Namespace tienda_Sql
Partial Public Class FormOrdersList

    ''' <summary>
    ''' The search field of the find box: the item picked is checked and its Tag (Number, Remark,
    ''' CustomerID, Subtotal, Employee, Customer) goes to ToolStripLabelSQL, which shows its text.
    ''' </summary>
    Private Sub 查找字段ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 号码ToolStripMenuItem.Click, 备注ToolStripMenuItem.Click, 客户号ToolStripMenuItem.Click, 单据金额ToolStripMenuItem.Click, 销售员ToolStripMenuItem1.Click, 客户前段模糊查找ToolStripMenuItem.Click
        Dim item = CType(sender, ToolStripMenuItem)
        For Each other In {号码ToolStripMenuItem, 备注ToolStripMenuItem, 客户号ToolStripMenuItem, 单据金额ToolStripMenuItem, 前段模糊查找ToolStripMenuItem, 销售员ToolStripMenuItem1, 客户前段模糊查找ToolStripMenuItem}
            other.Checked = other Is item
        Next
        ToolStripLabelSQL.Text = item.Text
        ToolStripLabelSQL.Tag = item.Tag
        ToolStripTextBoxFind.Focus()
    End Sub

    Private Sub 使用日期条件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用日期条件ToolStripMenuItem.Click
        使用日期条件ToolStripMenuItem.Checked = Not 使用日期条件ToolStripMenuItem.Checked
    End Sub

    Private Sub 使用状态条件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用状态条件ToolStripMenuItem.Click
        使用状态条件ToolStripMenuItem.Checked = Not 使用状态条件ToolStripMenuItem.Checked
    End Sub

    Private Sub 整合分发单据信息ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 整合分发单据信息ToolStripMenuItem.Click
        整合分发单据信息ToolStripMenuItem.Checked = Not My.Settings.OrderListShowDistributeInfo
        My.Settings.OrderListShowDistributeInfo = 整合分发单据信息ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

End Class
End Namespace
