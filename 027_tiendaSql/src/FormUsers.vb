Namespace tienda_Sql
''' <summary>
''' 身份管理: the program's users (the Config table's logins) with the rights FormLogin and the
''' main menu's Rights() read. 新增 adds a user with no rights, 删除 removes the chosen one, 保存
''' writes the list.
''' </summary>
Public Class FormUsers
    Inherits System.Windows.Forms.Form

    Friend JalvitiaDataSet As New jalvitiaDataSet
    Friend ConfigTableAdapter As New jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
    Friend WithEvents 工具栏 As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
    Friend WithEvents ButtonAdd As New Button With {.Text = "新增", .AutoSize = True}
    Friend WithEvents ButtonDel As New Button With {.Text = "删除", .AutoSize = True}
    Friend WithEvents ButtonSave As New Button With {.Text = "保存", .AutoSize = True}
    Private ReadOnly 列 As String() = {"EmployeeID", "UserID", "UserPW", "OrderList", "Config", "ReportDay", "ReportMonth", "ReportHide", "DelDB", "EditProduct", "EditCustomer", "CustomerPay", "Authority_Vouchers"}

    Public Sub New()
        Text = "身份管理"
        Size = New Size(1000, 400)
        工具栏.Controls.AddRange({ButtonAdd, ButtonDel, ButtonSave})
        Controls.Add(DataGridView1)
        Controls.Add(工具栏)
    End Sub

    Private Sub FormUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConfigTableAdapter.Fill(JalvitiaDataSet.Config)
        DataGridView1.DataSource = JalvitiaDataSet.Config
        For Each c As DataGridViewColumn In DataGridView1.Columns
            c.Visible = 列.Contains(c.DataPropertyName)
        Next
        DataGridView1.Columns("EmployeeID").ReadOnly = True
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        Dim r = JalvitiaDataSet.Config.NewConfigRow()
        For Each c As DataColumn In JalvitiaDataSet.Config.Columns
            If c.DataType Is GetType(Boolean) Then r(c) = False
        Next
        r.UserID = ""
        r.UserPW = ""
        JalvitiaDataSet.Config.Rows.Add(r)
    End Sub

    Private Sub ButtonDel_Click(sender As Object, e As EventArgs) Handles ButtonDel.Click
        If DataGridView1.CurrentRow IsNot Nothing Then CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Delete()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Validate()
        DataGridView1.EndEdit()
        ConfigTableAdapter.Update(JalvitiaDataSet.Config)
        ConfigTableAdapter.Fill(JalvitiaDataSet.Config)
    End Sub
End Class
End Namespace
