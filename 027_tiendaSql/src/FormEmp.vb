' Lists employees in DataGridView2 from JalvitiaDataSet.Employees. Add and edit open FormEmpEdit
' modally, dispose it, then refill the table so the grid shows the changes; edit first passes the
' selected EmployeeID through editid.
Namespace tienda_Sql
Public Class FormEmp
    ''' <summary>
    ''' Unlike the navigator add button, this does not refill the table afterwards.
    ''' </summary>
    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs)
        FormEmpEdit.ShowDialog()
        FormEmpEdit.Dispose()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        FormEmpEdit.ShowDialog()
        FormEmpEdit.Dispose()
        EmployeesTableAdapter.Fill(JalvitiaDataSet.Employees)
    End Sub

    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click

        Try
            ' editid must be set before ShowDialog; with no current cell this throws, and the
            ' empty Catch leaves everything unchanged.
            FormEmpEdit.editid = CInt(DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("EmployeeID").Value.ToString)

            FormEmpEdit.ShowDialog()
            FormEmpEdit.Dispose()
            EmployeesTableAdapter.Fill(JalvitiaDataSet.Employees)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub FormEmp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EmployeesTableAdapter.Fill(JalvitiaDataSet.Employees)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        FormEmployeeTitle.Show()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try

            If MsgBox("确定删除吗？  Seguro borrar?", MsgBoxStyle.YesNo, "删除确认") = MsgBoxResult.Yes Then
                ' CInt makes the selected ID numeric, so an ID of 7 yields "delete from
                ' [Employees] where EmployeeID=7".
                SQL_quiry1("delete from [Employees] where EmployeeID=" & CInt(Me.DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("EmployeeID").Value.ToString), False, False)
                EmployeesTableAdapter.Fill(Me.JalvitiaDataSet.Employees)

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
