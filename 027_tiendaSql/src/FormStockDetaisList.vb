' Lists stock detail rows and reloads them either by a fixed category or by a search term. Every
' handler refills the same StockDetailsList table in JalvitiaDataSet through
' StockDetailsListTableAdapter, which replaces what the grid shows. The menu items pass a fixed
' string to FillBySQL. The find button builds a wildcard pattern from the text box and the
' match-type combo box, then passes it to FillLIKEUID.
Namespace tienda_Sql
Public Class FormStockDetaisList
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' Called after InitializeComponent so that the controls it receives through Me already
        ' exist.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    Private Sub FormStockDetaisList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ToolStripMenuItemADD_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemADD.Click
        Try
            Me.StockDetailsListTableAdapter.FillBySQL(Me.JalvitiaDataSet.StockDetailsList, "ADD")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItemMOVE_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemMOVE.Click
        Try
            ' Unlike "ADD", "ORDER" and "INVENT", this argument ends in %, the usual SQL LIKE
            ' wildcard.
            Me.StockDetailsListTableAdapter.FillBySQL(Me.JalvitiaDataSet.StockDetailsList, "MOVE%")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItemOUT_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemOUT.Click
        Try
            Me.StockDetailsListTableAdapter.FillBySQL(Me.JalvitiaDataSet.StockDetailsList, "ORDER")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItemINVEN_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemINVEN.Click
        Try
            Me.StockDetailsListTableAdapter.FillBySQL(Me.JalvitiaDataSet.StockDetailsList, "INVENT")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Errors are shown in a message, like the menu handlers.
    ''' </summary>
    Public Sub find(sql_txt As String)
        Try
            ' The text is passed unchanged, so callers must add any % wildcards themselves, which
            ' ButtonFind_Click does.
            Me.StockDetailsListTableAdapter.FillLIKEUID(Me.JalvitiaDataSet.StockDetailsList, sql_txt)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click


        ' An empty search box reloads all rows with the plain Fill.
        If TextBoxFind.Text = "" Then
            Me.StockDetailsListTableAdapter.Fill(Me.JalvitiaDataSet.StockDetailsList)
        Else
            '模糊查找
            Dim term As String = ""
            ' Example with "A12": index 0 gives "%A12%", index 1 gives "A12", index 2 gives
            ' "A12%", and index 3 gives "%A12".
            Select Case ComboBoxSqlType.SelectedIndex
                Case 0
                    term = "%" + TextBoxFind.Text + "%"
                Case 1
                    term = TextBoxFind.Text
                Case 2
                    term = TextBoxFind.Text + "%"
                Case 3
                    term = "%" + TextBoxFind.Text
                Case Else
            End Select
            Me.StockDetailsListTableAdapter.FillLIKEUID(Me.JalvitiaDataSet.StockDetailsList, term)
        End If
    End Sub

    Private Sub TextBoxFind_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxFind.KeyDown
        ' Only Enter starts a search, and PerformClick routes it through the same code as the
        ' button.
        If e.KeyCode <> Keys.Enter Then
        Else
            '搜索数据
            ButtonFind.PerformClick()
        End If
    End Sub


    Private Sub 注销记录ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 注销记录ToolStripMenuItem.Click
        Try
            ' Like the "MOVE%" item, this passes an argument that ends in %.
            Me.StockDetailsListTableAdapter.FillBySQL(Me.JalvitiaDataSet.StockDetailsList, "DEL%")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace
