Imports MiniExcelLibs

Namespace tienda_Sql
''' <summary>Exports the product list to an Excel file (FormSyncApp): code, barcode, name, prices, stock, category and supplier.</summary>
Public Class FormProductExport
    Inherits FormQueryGrid

    Friend WithEvents ButtonExport As New Button With {.Text = "导出 Excel", .AutoSize = True}

    Public Sub New()
        Text = "导出商品"
        工具栏.Controls.Add(ButtonExport)
    End Sub

    Private Sub FormProductExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        查询("SELECT ProductID, UserCode, BarCode, ProductName, UnitPrice, PricePurchase, UnitsInStock, CategoryID, SupplierID FROM Products ORDER BY UserCode")
    End Sub

    ''' <summary>Saves the listed products as an .xlsx file.</summary>
    Public Sub 导出(file As String)
        MiniExcel.SaveAs(file, CType(DataGridView1.DataSource, DataTable), overwriteFile:=True)
    End Sub

    Private Sub ButtonExport_Click(sender As Object, e As EventArgs) Handles ButtonExport.Click
        Using d As New SaveFileDialog With {.Filter = "Excel|*.xlsx", .FileName = "Products.xlsx"}
            If d.ShowDialog(Me) = DialogResult.OK Then 导出(d.FileName)
        End Using
    End Sub
End Class
End Namespace
