' Picks the stock location to pull a product from for a pickup order. Each call loads the sort
' order from local config, totals stock per location for products matching a barcode or user code,
' and takes the first location, in that order, that holds at least the requested quantity. It
' returns the location ID and name, two empty strings when no location qualifies, or Nothing after
' a logged outer error.
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Friend Class 库存库位
    ''' <summary>
    ''' Resolved once from the app's service provider when the class is first used, and shared by
    ''' every call.
    ''' </summary>
    Protected Shared _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()

    ''' <summary>
    ''' Default ORDER BY expression, which each call passes as the fallback and replaces with the
    ''' configured value. By default, rows sort on characters 7-8 and then 3-6 of the location code,
    ''' then by ascending stock total.
    ''' </summary>
    Friend Shared 提取库位排序 As String = "SUBSTRING (StockName.stock_ID,7,2),SUBSTRING (StockName.stock_ID,3,4),SUM(Stock.Units) ,Stock.StockId"


    Friend Shared Function 查找最佳库位(code As [String], qty As [String]) As String()
        提取库位排序 = DORVOLIO.vb.ConfigLocalOld.load_configLocalStr("OrderPickupOrderBy", "提取库位排序", 提取库位排序, "configLocal")

        Dim 排序方式 = "  having (SUM(Stock.Units) >0)  ORDER BY  " & 提取库位排序 & ""
        Dim 批次 As String = ""
        Try

            Dim def As New System.Text.StringBuilder()
            Dim i As Integer = 0
            Dim myConnString As String = ModuleMain.ConPublic.ConnectionString()
            Dim mySQLConnection As New SqlClient.SqlConnection(myConnString)
            Dim 库位号 = ""
            Dim 库位名称 = ""

            Dim commandString As String
            Try
                ' qty is a string compared numerically, so a value that cannot convert raises here
                ' and ends in the message-box handler with empty strings returned.
                If qty <> 0 Then
                    mySQLConnection.Open()

                    Dim 库位ID列号 = 0
                    Dim 库位列号 = 1
                    Dim 库存列 = 2
                    Dim 条码列 = 3
                    Dim 批次列 = 4
                    Dim 产品名称列 = 5


                    ' With 批次 empty, PurchaseDate is always an empty string and GROUP BY starts at
                    ' Stock.StockId. HAVING drops locations whose total is not positive.
                    commandString = "Select   Stock.StockId As 库位ID, case when StockName.stock_ID is null then  '库位已删:' + cast(Stock.StockId as varchar(max)) else StockName.stock_ID end AS 库位, SUM(Stock.Units) AS 库存,Products.BarCode," & (If(批次.Length > 0, "case when Stock.PurchaseDate is null then '' else CONVERT(VARCHAR(10), Stock.PurchaseDate, 121) END as PurchaseDate,", "'' as PurchaseDate,")) & " Products.ProductName FROM Stock INNER JOIN  Products ON Stock.ProductID = Products.ProductID RIGHT OUTER JOIN StockName ON Stock.StockId = StockName.id WHERE (Products.BarCode = @code) or (Products.UserCode = @code) GROUP BY " & 批次 & "Stock.StockId, StockName.stock_ID, Products.BarCode, Products.ProductName " & 排序方式
                    Dim mySQLReader As SqlClient.SqlDataReader = Nothing
                    Try
                        commandString = AdvJSON(commandString, True)
                        Dim sqlCommand As SqlClient.SqlCommand = New SqlClient.SqlCommand(commandString, mySQLConnection)
                        sqlCommand.Parameters.Add("@code", SqlDbType.NVarChar).Value = If(code, "")
                        mySQLReader = sqlCommand.ExecuteReader()
                    Catch ex As Exception
                        Throw
                    End Try
                    While mySQLReader.Read()
                        i = i + 1 '记录行数
                        Dim 库存 = Convert.ToInt32(If(IsNumeric(mySQLReader.GetInt32(库存列)), mySQLReader.GetInt32(库存列), 0))
                        Dim 产品名称 = mySQLReader.GetString(产品名称列)


                        If 库存 > 0 Then
                            ' The first qualifying row wins: for qty "5" and rows with totals 3,
                            ' 8, 20 in sort order, the row with 8 is chosen and the loop stops.
                            If 库存 >= qty Then
                                Dim 库位ID As Integer = mySQLReader.GetInt32(库位ID列号) '库位号(库位ID)
                                Dim 库位 As String = mySQLReader.GetString(库位列号) '库位名
                                Dim 数量 As Integer = CInt(qty)
                                Dim 条码 As String = mySQLReader.GetString(条码列)
                                Dim 批次_item As String = mySQLReader.GetString(批次列)
                                库位号 = CStr(库位ID)
                                库位名称 = 库位

                                Exit While
                            End If
                        End If

                    End While

                    mySQLConnection.Close()
                End If
            Catch ex As Exception
                MsgBox("FUN_生成提货单" & vbNewLine & ex.Message)
            End Try
            ' Dispose also releases a connection left open when an exception skipped Close.
            mySQLConnection.Dispose()
            Return New String() {库位号, 库位名称}
        Catch ex As Exception
            _log.sale(Load_Order_ID, "生成提货单V2-遇到错误 " & ex.Message)
        End Try
        ' Reached only after the outer handler has logged an error.
        Return Nothing
    End Function

End Class
End Namespace
