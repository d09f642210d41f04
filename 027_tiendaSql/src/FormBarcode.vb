Namespace tienda_Sql
''' <summary>
''' Other half of the designer's partial class; its WithEvents controls accept Handles clauses here.
''' 生成条码: the product chosen in ComboBoxFind (by code) is listed and its label goes to the label printer, as
''' 便捷打印条码 prints one.
''' </summary>
Class FormBarcode

    Private Sub FormBarcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim row As DataRowView = TryCast(Me.ProductsBindingSource.Current, DataRowView)
        If row Is Nothing Then Return
        Dim code As String = Convert.ToString(row("BarCode"))
        If code = "" Then code = Convert.ToString(row("UserCode"))
        Dim pname As String = Convert.ToString(row("ProductName"))
        DataGridViewBarcode.Rows.Add(code, pname, 1)
        RichTextBoxBarcode.AppendText(code & "  " & pname & vbCrLf)
        WindowsFormsPrint.TSCLIB_DLL.printBarCode(New String() {pname, code, FormatNumber_SaleDiamelBits(row("UnitPrice")), "1", "0"}, Nothing)
    End Sub

End Class
End Namespace
