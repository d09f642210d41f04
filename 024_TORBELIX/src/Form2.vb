Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MsgBox is modal, so the table fills only after this notice is closed.
        MsgBox("首先停止sql数据库服务。把程序放到长城数据目录下面执行就可以了,常见目录是,C:\gw\caldarix\data  或  c:\gw\caldarix2005\data 注意，需要先安装.net2.0和sql2005.")
        ' Mono's grid shows none of the rows its binding source gets while it is bound: bound after the fill.
        DataTable1DataGridView.DataSource = Nothing
        Me.DataTable1TableAdapter.Fill(Me.CaldarixDataSet.DataTable1)
        DataTable1DataGridView.DataSource = DataTable1BindingSource

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.Show()
        Return
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        Form4.Show()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' ClearBeforeFill is True, so this replaces the grid with the rows FillBy returns for
            ' the typed text. Only Enter runs it, not each keystroke.
            DataTable1DataGridView.DataSource = Nothing
            Me.DataTable1TableAdapter.FillBy(Me.CaldarixDataSet.DataTable1, TextBox1.Text)
            DataTable1DataGridView.DataSource = DataTable1BindingSource

        End If
    End Sub

    Private Sub DataTable1DataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataTable1DataGridView.KeyDown
        ' Mono's grid has no Ctrl+C of its own: the selected cells go to the clipboard as on Windows.
        If e.Control AndAlso e.KeyCode = Keys.C AndAlso DataTable1DataGridView.GetCellCount(DataGridViewElementStates.Selected) > 0 Then Clipboard.SetDataObject(DataTable1DataGridView.GetClipboardContent())
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
