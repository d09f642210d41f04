' Lists employee titles in a grid bound to a dataset and lets the user add, edit or delete them.
' Adds and edits go through a modal edit dialog, deletes through a direct SQL statement, and each
' is followed by a refill from the table adapter so the grid shows the database's current rows.
' The edit dialog is told which row to load through its editid field before it is shown.
Namespace tienda_Sql
Public Class FormEmployeeTitle
    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs)
        FormEmpEdit.ShowDialog()
        FormEmpEdit.Dispose()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        FormEmployeeTitleEdit.ShowDialog()
        FormEmployeeTitleEdit.Dispose()
        Me.EmployeeTitleTableAdapter.Fill(Me.JalvitiaDataSet.EmployeeTitle)
    End Sub

    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        Try

            ' With no current row, CurrentCell is Nothing, so
            ' Edit does nothing on an empty list.
            If DataGridView2.CurrentCell Is Nothing Then Exit Sub
            ' The ID cell is read as text and converted with CInt, so a non-numeric value throws
            ' and is reported by the Catch below.
            FormEmployeeTitleEdit.editid = CInt(DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("ID").Value.ToString)
            FormEmployeeTitleEdit.ShowDialog()
            FormEmployeeTitleEdit.Dispose()
            ' Refilling after the dialog closes brings the edited row back into the grid.
            Me.EmployeeTitleTableAdapter.Fill(Me.JalvitiaDataSet.EmployeeTitle)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' Runs after InitializeComponent so the controls it receives already exist.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    Private Sub FormEmployeeTitle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EmployeeTitleTableAdapter.Fill(Me.JalvitiaDataSet.EmployeeTitle)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            If MsgBox("确定删除吗？  Seguro borrar?", MsgBoxStyle.YesNo, "删除确认") = vbYes Then

                ' The current row's ID is converted to Integer before being joined into the
                ' statement; with no current row, the exception is caught and nothing is deleted.
                SQL_quiry1("delete from [EmployeeTitle] where ID=" & CInt(DataGridView2.Rows(DataGridView2.CurrentCell.RowIndex).Cells("ID").Value.ToString), False, False)
                Me.EmployeeTitleTableAdapter.Fill(Me.JalvitiaDataSet.EmployeeTitle)
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
