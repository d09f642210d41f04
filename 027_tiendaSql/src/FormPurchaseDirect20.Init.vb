Imports System.Data.SqlClient
Imports DORVOLIO
Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20
    Delegate Sub DelegateProductSearchClick()
    Delegate Sub initDelegate()

    ''' <summary>
    ''' The entry screen's start, after Load has taken the grids' columns: the last visible column of
    ''' the entry grid (an edit ended there opens a new row) and the flag that lets the cell events run.
    ''' </summary>
    Private Sub 初始化()
        Dim ultima = dgv录入.Columns.GetLastColumn(DataGridViewElementStates.Visible, DataGridViewElementStates.None)
        最后一个列 = If(ultima Is Nothing, 0, ultima.Index)
        load_ok = True
    End Sub

    ''' <summary>
    ''' One pasted line (fields2(RowID), tab-separated) into the entry grid's row RowID, field k into
    ''' column k (the grid's columns are the paste's layout), and its product into the service's
    ''' list, so that Process walks the rows with it. A line of fewer than three fields is skipped.
    ''' </summary>
    Private Sub 粘贴处理(RowID As Integer)
        Dim fields = fields2(RowID).TrimStart(CChar(vbLf)).Split(CChar(CRLF2))
        If fields.Length < 3 Then Exit Sub
        With dgv录入.Rows(RowID).Cells
            For k = 0 To Math.Min(fields.Length, .Count) - 1
                .Item(k).Value = fields(k).Trim()
            Next
        End With
        dataService._itemList.Add(New ProductsLite With {.UserCode = fields(0).Trim(), .BarCode = fields(1).Trim(), .ProductName = fields(2).Trim()})
    End Sub

    ''' <summary>Process's step for one product of the list: 添加商品 on the grid row that holds it.</summary>
    Private Sub 添加商品New(item As Object)
        Dim row = dataService._itemList.IndexOf(item)
        If row >= 0 AndAlso row < dgv录入.RowCount Then 添加商品(row)
    End Sub

    ''' <summary>
    ''' The repeat mode's update: the product with this code takes the row's name, prices, tax,
    ''' discount, family, supplier, units, place and size, and its change goes to the update log.
    ''' </summary>
    Private Sub 更新资料()
        Using con As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("UPDATE Products SET ProductName = @ProductName, ProductName2 = @ProductName2, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, UnitPrice2 = @UnitPrice2, UnitPrice3 = @UnitPrice3, UnitPrice4 = @UnitPrice4, Tax = @Tax, Discount = @Discount, CategoryID = @CategoryID, SupplierID = @SupplierID, QuantityPerUnit = @QuantityPerUnit, QuantityPerUnit2nd = @QuantityPerUnit2nd, StorageLocation = @StorageLocation, [length] = @length, [width] = @width, [height] = @height, [weight] = @weight WHERE UserCode = @UserCode; SELECT ProductID FROM Products WHERE UserCode = @UserCode", con)
            ' The names were doubled for the insert's SQL text; here they go as parameters.
            cmd.Parameters.AddWithValue("@ProductName", AddProduct_ProductName.Replace("''", "'"))
            cmd.Parameters.AddWithValue("@ProductName2", AddProduct_ProductName2.Replace("''", "'"))
            cmd.Parameters.AddWithValue("@PricePurchase", AddProduct_priceBuy)
            cmd.Parameters.AddWithValue("@UnitPrice", AddProduct_UnitPrice1)
            cmd.Parameters.AddWithValue("@UnitPrice2", AddProduct_UnitPrice2)
            cmd.Parameters.AddWithValue("@UnitPrice3", AddProduct_UnitPrice3)
            cmd.Parameters.AddWithValue("@UnitPrice4", AddProduct_UnitPrice4)
            cmd.Parameters.AddWithValue("@Tax", AddProduct_Iva)
            cmd.Parameters.AddWithValue("@Discount", AddProduct_dto1)
            cmd.Parameters.AddWithValue("@CategoryID", AddProduct_Familia)
            cmd.Parameters.AddWithValue("@SupplierID", AddProduct_Suppelier)
            cmd.Parameters.AddWithValue("@QuantityPerUnit", AddProduct_Unis)
            cmd.Parameters.AddWithValue("@QuantityPerUnit2nd", AddProduct_Unis2)
            cmd.Parameters.AddWithValue("@StorageLocation", AddProduct_StorageLocation)
            cmd.Parameters.AddWithValue("@length", AddProduct_Plength)
            cmd.Parameters.AddWithValue("@width", AddProduct_Pwidth)
            cmd.Parameters.AddWithValue("@height", AddProduct_Pheight)
            cmd.Parameters.AddWithValue("@weight", AddProduct_Pweight)
            cmd.Parameters.AddWithValue("@UserCode", AddProduct_usercode)
            con.Open()
            Dim id = cmd.ExecuteScalar()
            If id IsNot Nothing Then
                Update_Recores += 1
                DORVOLIO.vb.ProductOld.ProductUpLog(id, False)
            End If
        End Using
    End Sub

    ''' <summary>Adds a row to the entry grid and puts the cursor in its first visible column.</summary>
    Private Sub 新添一行并光标移到新行第一列()
        Try
            Dim i = dgv录入.Rows.Add()
            Dim primera = dgv录入.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
            If primera IsNot Nothing Then dgv录入.CurrentCell = dgv录入.Rows(i).Cells(primera.Index)
        Catch ex As Exception
            ' A grid bound to the product list takes no new rows of its own.
        End Try
    End Sub

    ''' <summary>
    ''' Imports the first sheet of an Excel (.xlsx) or .csv file as if its rows were pasted: one grid
    ''' row per sheet row, each cell into the column at its position.
    ''' </summary>
    Friend Sub openExcelFile()
        Using f As New OpenFileDialog With {.Filter = "Excel|*.xlsx|csv|*.csv", .Title = "打开Excel文件导入"}
            If f.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim names = ClassFiles.ExcelSheetName(f.FileName, False)
            If names.Count = 0 Then
                MsgBox("系统异常：导入文件格式错误/文件不能识别/数据为空。" & ClassFiles.Session_lastErrMsg)
                Exit Sub
            End If
            Dim t = ClassFiles.ExcelDataSource(f.FileName, New ArrayList From {names(0)}, False).Tables(0)
            text2 = String.Join(vbCr, t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(CRLF2, r.ItemArray.Select(Function(v) If(IsDBNull(v), "", v.ToString())))))
            If t.Rows.Count > 0 Then dgv录入.Rows.Add(t.Rows.Count)
            粘贴()
        End Using
    End Sub
End Class
End Namespace
