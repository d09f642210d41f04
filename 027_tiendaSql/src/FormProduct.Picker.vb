Namespace tienda_Sql
Partial Public Class FormProduct
    ''' <summary>
    ''' Which screen opened the picker ("Orders", "FormOrders_Style2" …), the form's own name for
    ''' ModuleMain.FormProduct_Orders_Format.
    ''' </summary>
    Friend Property Orders_Format As String
        Get
            Return FormProduct_Orders_Format
        End Get
        Set(value As String)
            FormProduct_Orders_Format = value
        End Set
    End Property

    ''' <summary>True when the caller handed a search in (FormProduct_TextBoxFind_Text): a modal caller then reads the pick back itself.</summary>
    Private 调用者读取选择 As Boolean

    ''' <summary>The caller's search (FormProduct_TextBoxFind_Text) is looked up on opening.</summary>
    Private Sub FormProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        调用者读取选择 = Not String.IsNullOrEmpty(FormProduct_TextBoxFind_Text)
        If 调用者读取选择 Then TextBoxFind.Text = FormProduct_TextBoxFind_Text
        FormProduct_TextBoxFind_Text = ""
        ButtonFind.PerformClick()
        ActiveControl = TextBoxFind
    End Sub

    ''' <summary>Lists the products whose barcode, code or name contain the text of TextBoxFind.</summary>
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click, TimerFind.Tick
        TimerFind.Enabled = False
        Dim t = "%" & TextBoxFind.Text.Trim & "%"
        ProductsTableAdapter.FillByLikeSimple(JalvitiaDataSet.Products, t, t, t)
        LabelMsg.Text = JalvitiaDataSet.Products.Count.ToString
    End Sub

    Private Sub TextBoxFind_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxFind.KeyDown
        If e.KeyCode = Keys.Enter Then ButtonFind.PerformClick() : e.Handled = True
    End Sub

    ''' <summary>Esc closes the list without a pick (KeyPreview): the sale gets its code cell back.</summary>
    Private Sub FormProduct_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Private Sub ProductsDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProductsDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then 使用ToolStripMenuItem.PerformClick() : e.Handled = True
    End Sub

    Private Sub ProductsDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsDataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then 使用ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>新添 opens the product editor on a new product, 编辑 on the current one; the list is read again after.</summary>
    Private Sub 新添ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新添ToolStripMenuItem.Click, BindingNavigatorAddNewItem.Click
        商品编辑(Nothing, Nothing, Nothing, True)
        ButtonFind.PerformClick()
    End Sub

    Private Sub 编辑ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 编辑ToolStripMenuItem.Click, ToolStripButtonEdit.Click
        If ProductsDataGridView.CurrentRow Is Nothing Then Exit Sub
        商品编辑(ProductsDataGridView.CurrentRow.Cells("UserCode").Value.ToString, Nothing, Nothing, False)
        ButtonFind.PerformClick()
    End Sub

    ''' <summary>
    ''' The current product is picked: the screen that opened the list (Orders_Format) gets its
    ''' code in id_from_nemu, and a sale's TimerUserCodeFromProduct puts it on the ticket.
    ''' </summary>
    Private Sub 使用ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用ToolStripMenuItem.Click
        If ProductsDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim code = ProductsDataGridView.CurrentRow.Cells("UserCode").Value.ToString
        If Not (Modal AndAlso 调用者读取选择) Then
            Select Case Orders_Format
                Case "Orders"
                    FormOrders.id_from_nemu = code
                    FormOrders.TimerUserCodeFromProduct.Enabled = True
                Case "FormPurchase"
                    FormPurchase.id_from_nemu = code
                Case "FormOrders_Style2"
                    FormOrders_Style2.id_from_nemu = code
                    FormOrders_Style2.TimerUserCodeFromProduct.Enabled = True
                Case "FormOrdersSimple"
                    FormOrdersSimple.id_from_nemu = code
                    FormOrdersSimple.TimerUserCodeFromProduct.Enabled = True
            End Select
        End If
        DialogResult = DialogResult.Yes
    End Sub
End Class
End Namespace
