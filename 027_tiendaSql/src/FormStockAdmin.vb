' Shows stock records from wmsDataSet in DataGridView1 and lets the user switch between several
' views of them. Each toolbar or menu handler first sets which of the ProductDate, StockId and
' combo columns are visible. It then refills the shared Stock table through StockTableAdapter with
' a different query, so the grid shows whichever view ran last. Two views ask for a numeric ID in
' an input box before filtering, and loading starts in the FillSumProduct view.
Namespace tienda_Sql
Public Class FormStockAdmin


    Private Sub FormStockAdmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Me.StockNameTableAdapter.Fill(Me.wmsDataSet.StockName)

        Me.StockTableAdapter.FillSumProduct(Me.wmsDataSet.Stock)

        Me.ProductsTableAdapter.Fill(Me.wmsDataSet.Products)
        ' Looking up a column by a name that is absent throws, and the empty Catch swallows that
        ' so the form still loads.
        Try
            DataGridView1.Columns("ProductDate").Visible = False
            DataGridView1.Columns("StockId").Visible = False
            ' The combo column copies StockId's visibility, so the two are always shown or hidden
            ' together.
            DataGridView1.Columns("DataGridViewComboBoxColumn1").Visible = DataGridView1.Columns("StockId").Visible
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' Only Validate runs here, raising validation for the focused control; no table adapter
        ' call follows.
        Me.Validate()
    End Sub

    Private Sub ToolStripButton库存列表1_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripButton库存列表1.ButtonClick
        Try
            DataGridView1.Columns("ProductDate").Visible = False
            DataGridView1.Columns("StockId").Visible = False
            DataGridView1.Columns("DataGridViewComboBoxColumn1").Visible = DataGridView1.Columns("StockId").Visible
        Catch ex As Exception

        End Try
        StockTableAdapter.FillSumProduct(Me.wmsDataSet.Stock)
    End Sub

    Private Sub ToolStripMenuItem库存列表1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem库存列表1.Click
        Try
            DataGridView1.Columns("ProductDate").Visible = False
            DataGridView1.Columns("StockId").Visible = False
            DataGridView1.Columns("DataGridViewComboBoxColumn1").Visible = DataGridView1.Columns("StockId").Visible
        Catch ex As Exception

        End Try

        ' Cancel or a blank box gives an empty string, and text such as "abc" fails TryParse;
        ' either way the grid keeps its current rows, while "12" filters with id 12.
        Dim inputValue As String = InputBox("")
        Dim id As Integer
        If inputValue.Length > 0 AndAlso Integer.TryParse(inputValue, id) Then
            StockTableAdapter.FillByProductID2StockId(Me.wmsDataSet.Stock, id)
        End If
    End Sub

    Private Sub ToolStripButton库存列表2_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripButton库存列表2.ButtonClick
        Try
            DataGridView1.Columns("ProductDate").Visible = False
            ' The FillStockIDSumProduct view shows StockId and, with it, the combo column, but
            ' still hides ProductDate.
            DataGridView1.Columns("StockId").Visible = True
            DataGridView1.Columns("DataGridViewComboBoxColumn1").Visible = DataGridView1.Columns("StockId").Visible
        Catch ex As Exception

        End Try
        StockTableAdapter.FillStockIDSumProduct(Me.wmsDataSet.Stock)

    End Sub

    Private Sub ToolStripMenuItem库存列表2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem库存列表2.Click
        Try
            DataGridView1.Columns("StockId").Visible = True
            DataGridView1.Columns("DataGridViewComboBoxColumn1").Visible = DataGridView1.Columns("StockId").Visible
            DataGridView1.Columns("ProductDate").Visible = False
        Catch ex As Exception

        End Try

        Dim inputValue As String = InputBox("")
        Dim id As Integer
        If inputValue.Length > 0 AndAlso Integer.TryParse(inputValue, id) Then
            ' The input rule is the same as above, but the ID is passed to FillByStockId instead
            ' of FillByProductID2StockId.
            StockTableAdapter.FillByStockId(Me.wmsDataSet.Stock, id)
        End If
    End Sub

    Private Sub 添加ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 添加ToolStripMenuItem.Click
        ' Show on the default instance reuses one FormAddStock window rather than creating a new
        ' one each click.
        FormAddStock.Show()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Try
            DataGridView1.Columns("ProductDate").Visible = True
            DataGridView1.Columns("StockId").Visible = True
            DataGridView1.Columns("DataGridViewComboBoxColumn1").Visible = DataGridView1.Columns("StockId").Visible
        Catch ex As Exception

        End Try

        ' The plain Fill view is the only one that sets every column visible, including
        ' ProductDate.
        StockTableAdapter.Fill(Me.wmsDataSet.Stock)

    End Sub
End Class
End Namespace
