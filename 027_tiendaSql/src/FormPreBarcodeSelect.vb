Namespace tienda_Sql
''' <summary>
''' Picks one finished-goods barcode of a product for an order line (the sale screen): FindByPID
''' lists the product's unsold barcodes (PuechasePreBarcode without an order); a double click or
''' OK hands the barcode to the sale through 销售静态变量.BarcodeFinished.
''' </summary>
Public Class FormPreBarcodeSelect
    Inherits FormQueryGrid

    Friend WithEvents TextBox1 As New TextBox With {.Width = 120}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .AutoSize = True}

    Public Sub New()
        Text = "成品条码"
        工具栏.Controls.AddRange({TextBox1, OK_Button})
    End Sub

    Public Sub FindByPID()
        查询("SELECT ID, Barcode, Date, ShelfLifeDate, Remark FROM PuechasePreBarcode WHERE ProductID = @p AND ISNULL(OrderID, 0) = 0 ORDER BY ID", "@p", Val(TextBox1.Text))
    End Sub

    Private Sub 选择(sender As Object, e As EventArgs) Handles OK_Button.Click, DataGridView1.DoubleClick
        If DataGridView1.CurrentRow Is Nothing Then Return
        销售静态变量.Create.BarcodeFinished = Convert.ToString(DataGridView1.CurrentRow.Cells("Barcode").Value)
        Close()
    End Sub
End Class
End Namespace
