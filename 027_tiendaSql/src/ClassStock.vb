' Chooses a stock location for one product. A single SQL query sums units per location for rows
' whose barcode or user code equals the given code, keeps only positive totals and sorts by a
' configurable ORDER BY. It returns the first location, in that order, whose total covers the
' requested quantity. The shared sort field is reloaded from local configuration on each call.
' Errors inside the query are shown in a message box, and errors outside it are written to the
' sale log.
Imports System.Data.SqlClient
Imports DORVOLIO.vb
Imports System.Text
Imports System.Text.RegularExpressions

Namespace tienda_Sql
Class ClassStock

    ''' <summary>
    ''' Default sort: characters 7–8 of the location code, then characters 3–6, then total units,
    ''' then StockId.
    ''' </summary>
    Friend Shared 提取库位排序 As String = "SUBSTRING (StockName.stock_ID,7,2),SUBSTRING (StockName.stock_ID,3,4),SUM(Stock.Units) ,Stock.StockId"

    ''' <summary>
    ''' Returns {location id, location code} of the first location with enough stock. Both are empty
    ''' strings when qty is zero or no location qualifies, and the result is Nothing when the outer
    ''' Catch logs an error.
    ''' </summary>
    Friend Shared Function 查找最佳库位(ByVal code As String, ByVal qty As String) As String()
        提取库位排序 = ConfigLocal.load_configLocalStr("OrderPickupOrderBy", "提取库位排序", ClassStock.提取库位排序, "configLocal")
        ' HAVING keeps only locations with a positive summed stock, so empty and negative totals
        ' never reach the loop.
        Dim Ordwhere As String = "  having (SUM(Stock.Units) >0)  ORDER BY  " & 提取库位排序 & ""
        Dim 日期筛选 As String = ""
        Try
            Dim Search As New StringBuilder
            Dim searchCount As Integer = 0
            Dim s As String = ConPublic.ConnectionString
            Dim sqlCon As SqlConnection = New SqlConnection(s)
            Dim stock_ID_For1库存 As String = ""
            Dim stock_ID_For0库存 As String = ""
            Try
                If qty <> 0 Then
                    sqlCon.Open()


                    ' These are column ordinals matching the SELECT list order: id, location,
                    ' stock, barcode, purchase date, product name.
                    Dim 库位ID = 0
                    Dim 库位 = 1
                    Dim 库存 = 2
                    Dim StockId = 3
                    Dim PurchaseDate = 4
                    Dim ProductName = 5

                    ' Doubles the single quotes so the code can sit inside the N'...' literals.
                    Dim codeSql As String = Replace(code, "'", "''")
                    ' Rows are grouped per location, so each row carries one location's total. A
                    ' null StockName.stock_ID is labelled with a marker plus the numeric StockId.
                    ' With 日期筛选 empty, PurchaseDate is the literal ''.
                    Dim sql As String = "Select   Stock.StockId As 库位ID, case when StockName.stock_ID is null then  '库位已删:' + cast(Stock.StockId as varchar(max)) else StockName.stock_ID end AS 库位, SUM(Stock.Units) AS 库存,Products.BarCode," _
                            & (If(日期筛选.Length > 0, "case when Stock.PurchaseDate is null then '' else CONVERT(VARCHAR(10), Stock.PurchaseDate, 121) END as PurchaseDate,", "'' as PurchaseDate,")) _
                            & " Products.ProductName FROM Stock INNER JOIN  Products ON Stock.ProductID = Products.ProductID RIGHT OUTER JOIN StockName ON Stock.StockId = StockName.id WHERE (Products.BarCode = N'" & codeSql & "') or (Products.UserCode = N'" & codeSql & "') GROUP BY " & 日期筛选 & "Stock.StockId, StockName.stock_ID, Products.BarCode, Products.ProductName " & Ordwhere
                    Dim sqlDataReader As SqlDataReader = Nothing
                    Try
                        sql = ModuleMain.AdvJSON(sql, True)
                        Dim sqlCmmnd As New SqlCommand(sql, sqlCon)
                        sqlDataReader = sqlCmmnd.ExecuteReader()
                    Catch ex As Exception
                        Throw
                    End Try
                    Do While sqlDataReader.Read()
                        searchCount += 1
                        Dim 库存Now As Integer = If(IsNumeric(sqlDataReader.GetInt32(库存)), sqlDataReader.GetInt32(库存), 0)
                        Dim 可看 As String = sqlDataReader.GetString(ProductName)
                        ' Example: with qty 5, a location holding 3 is passed over and the next
                        ' one holding 8 is chosen.
                        If 库存Now > 0 Then
                            If 库存Now >= qty Then
                                Dim 库位IDNow As Integer = sqlDataReader.GetInt32(库位ID)
                                Dim 库位Now As String = sqlDataReader.GetString(库位)
                                Dim qtyNow As Integer = qty
                                Dim barCodeNow As String = sqlDataReader.GetString(StockId)
                                Dim purchaseDateNow As String = sqlDataReader.GetString(PurchaseDate)
                                ' The integer id is stored as text, so both values fit in the
                                ' returned String array.
                                stock_ID_For1库存 = 库位IDNow
                                stock_ID_For0库存 = 库位Now
                                Exit Do
                            End If
                        End If
                    Loop
                    sqlCon.Close()
                End If
            Catch ex As Exception
                ' A query or read failure is shown here, and the function still returns the empty
                ' pair.
                MsgBox("FUN_生成提货单" & vbCrLf & ex.Message)
            End Try
            sqlCon.Dispose()
            Return {stock_ID_For1库存, stock_ID_For0库存}
        Catch ex As Exception
            ' Reached only for failures outside the inner Try, such as loading the sort setting;
            ' the error is logged under Load_Order_ID.
            Orders.Set_log_sale_local(Load_Order_ID, "生成提货单V2-遇到错误 " & ex.Message, 9999, "")
        End Try
        Return Nothing
    End Function
End Class
End Namespace
