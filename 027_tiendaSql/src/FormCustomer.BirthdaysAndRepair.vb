' Builds a member birthday list and runs a stored repair statement, both as menu actions on the
' customer form. The birthday action appends a filter to the base query sqlOrg0, reloads the grid
' through FillOrders, then hides every column except name, VIP ID, birthday, phone and email.
Imports System.Threading
Imports DORVOLIO.Extensions
Imports DORVOLIO.vb
Imports Timer = System.Windows.Forms.Timer

Namespace tienda_Sql

Partial Public Class FormCustomer
    Inherits System.Windows.Forms.Form

    Private Sub 会员生日表ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 会员生日表ToolStripMenuItem1.Click
        Dim sqlOrg2 As String
        Try
            ' The WHERE and ORDER BY text is appended directly, so sqlOrg0 must end without its
            ' own WHERE or ORDER BY clause.
            sqlOrg2 = sqlOrg0 &
                      " WHERE   (VIPID IS NOT NULL) AND (VIPID <> '')
ORDER BY VIPID, CompanyName"

            FillOrders(sqlOrg2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '隐藏所有列
        For i As Integer = 0 To CustomersDataGridView.ColumnCount - 1
            CustomersDataGridView.Columns(i).Visible = False
        Next

        '显示指定列
        CustomersDataGridView.Columns("CompanyName").Visible = True '公司
        CustomersDataGridView.Columns("VIPIDCol").Visible = True
        CustomersDataGridView.Columns("Birthday").Visible = True
        CustomersDataGridView.Columns("Phone").Visible = True '电话
        CustomersDataGridView.Columns("email").Visible = True '邮箱
    End Sub

    Private Sub CustomersDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CustomersDataGridView.CellContentClick
    End Sub

    Private Sub 修复商品客户供应商名称异常字符ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 修复商品客户供应商名称异常字符ToolStripMenuItem.Click
        MsSQL.SQL_quiry1(DORVOLIO.vb.Report.修复语句.修复商品客户供应商名称异常字符, False, False)
        ' Shown once the repair call returns.
        MsgBoxDS("完成", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
    End Sub

    Friend NotInheritable Class np
        Public cyu As Integer
    End Class

    Private Delegate Sub TestDelegate()
End Class
End Namespace
