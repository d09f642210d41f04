Namespace tienda_Sql
''' <summary>
''' A list from a fixed query (FormParkingIn's parking tickets, FormPurchase): FormAdvReport run
''' on sqlstr0, with the search button, date picker, search box and search menu its callers
''' name; ButtonSQLStr runs the query again.
''' </summary>
Friend Class FormAdvPlan
    Inherits FormAdvReport

    Friend WithEvents ButtonSQLStr As New Button With {.Dock = DockStyle.Top}
    Friend UcSelectDatetime1 As New Panel With {.Visible = False}
    Friend ToolStripTextBox1 As New ToolStripTextBox
    Friend 查找ToolStripMenuItem As New ToolStripMenuItem

    Public Sub New()
        Controls.Add(ButtonSQLStr)
    End Sub

    Private Sub ButtonSQLStr_Click(sender As Object, e As EventArgs) Handles ButtonSQLStr.Click
        downloadDatas()
    End Sub
End Class
End Namespace
