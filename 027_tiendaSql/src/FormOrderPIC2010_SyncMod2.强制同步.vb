' Copies reference data and products from a remote shop's SQL Server into this program's tables;
' the shop is the current row of RemoteStrsDataGridView. 选定点连接串 builds the connection string from
' that row, and the forced syncs and 连接选定点 point the shared con at it. The forced syncs read the
' site through a second connection and rebuild Categories or Suppliers through SQL_quiry1 so that
' every ID matches the site's: they delete rows, reseed the identity, insert numbered placeholders
' up to the site's highest ID, overwrite those with the site's rows, then drop the placeholders
' that are left. The product download instead upserts each remote product by UserCode with
' parameterized commands. watch, info, the log list boxes and LabelRemoteIP are the shared state
' they report through.
Imports DORVOLIO

Namespace tienda_Sql
Partial Public Class FormOrderPIC2010_SyncMod2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inside 强制同步供应商 a local String of the same name shadows this column.
    ''' </summary>
    Private WithEvents CompanyName As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Rebuilds Categories so its IDs and names match the chosen site's. With skipddns True the
    ''' setup is skipped, so con keeps its current string and watch keeps running from any earlier
    ''' start.
    ''' </summary>
    Private Sub 强制同步类别(Optional skipddns As Boolean = False)
        Dim sqls As SqlClient.SqlConnection = Nothing
        Try

            If skipddns = False Then

                watch.Reset()
                watch.Start()

                ProgressBar1.Value = 0

                ListBoxLog.Items.Clear()
                ListBoxERR.Items.Clear()
                Label11.Visible = True


                Dim SQLValue As String = "", NameValue As String = ""
                Dim confstr As String = 选定点连接串(SQLValue, NameValue)

                If confstr <> "ERROR" Then

                    ' The connection is only retested when the chosen site differs from the one
                    ' con already points at.
                    If confstr <> con.ConnectionString Then
                        If con.State <> ConnectionState.Closed Then con.Close()

                        con.ConnectionString = confstr
                        Try
                            con.Open()
                            ' Concatenating Now.Date with a string drops its midnight time, so
                            ' removing that date prefix from Now leaves only the time of day.
                            info = (Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　成功连接 ")
                            config_log(info, True)
                            con.Close()
                        Catch ex As Exception
                            info = (Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　连接错误 " & ex.Message)
                            config_log(info, True)
                            Exit Sub
                        End Try
                    End If
                Else
                    info = (Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　出现故障 ")
                    config_log(info, True)
                    Exit Sub
                End If
                ' Elapsed is logged as minutes'seconds, e.g. 67 seconds gives 1'7.
                info = (Now.ToString.Replace(Now.Date & " ", "") & "强制同步类别" & "[" & LabelRemoteIP.Text & "] " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & vbCrLf & vbCrLf)
                config_log(info, True)
            End If


            UpdateProductVal = 0
            全局调试.Log("强制同步类别 " & Now.ToString, "", DORVOLIO.Enums.调试级别.信息)

            _log.sale(0, "强制同步类别", 2)
            ' The site's highest ID sets how many placeholder rows are made, so every site ID gets
            ' a row to update.
            Dim max As Integer = SQL_quiry(con.ConnectionString, "select max(CategoryID) From Categories",
                              True)
            UpdateProductMax = max
            Dim sqlstr As String
            ' The reader is read by column index, so this order is fixed: 0 name, 1 ID, 2
            ' Description, 3 CategoryName2, 4 Reserve_function.
            sqlstr = "SELECT   CategoryName, CategoryID,[Description],[CategoryName2],[Reserve_function] " & " FROM  Categories Order by CategoryID"
            Dim mysqldr As SqlClient.SqlDataReader
            ' A second connection holds the reader open while SQL_quiry1 rewrites the table; con
            ' itself stays closed.
            sqls = New SqlClient.SqlConnection(con.ConnectionString)
            sqls.Open()
            Dim sqlC As New SqlClient.SqlCommand(sqlstr, sqls)
            mysqldr = sqlC.ExecuteReader

            SQL_quiry1("DELETE FROM Categories", False, False)
            ' On a table that has held rows, reseeding to 0 makes the next insert get ID 1.
            SQL_quiry1("DBCC   CHECKIDENT   (Categories,   RESEED,   0)", False, False)

            Dim sql As String = ""
            ' For max = 4 this inserts DELETE0 to DELETE3, which get IDs 1 to 4.
            For i = 0 To max - 1
                sql = sql & "INSERT INTO [Categories] (CategoryName)  values ('DELETE" & i & "');" & vbCrLf
            Next
            SQL_quiry1(sql, True, False)

            UpdateProductMax = max
            UpdateProductVal = 0
            sql = ""
            Dim Description As String = ""
            Dim CategoryName2 As String = ""
            Dim Reserve_function As String = ""

            While mysqldr.Read()
                ' Rows with a null ID are skipped, since the UPDATE needs an ID to target.
                If Not mysqldr.IsDBNull(1) Then
                    Description = ""
                    CategoryName2 = ""
                    Reserve_function = ""
                    ' Apostrophes and commas are removed and line-break and CRLF2 characters
                    ' trimmed from the ends, because the values go into quoted SQL literals.
                    If Not mysqldr.IsDBNull(2) Then Description = mysqldr.GetString(2).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(CRLF2)
                    If Not mysqldr.IsDBNull(3) Then CategoryName2 = mysqldr.GetString(3).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(CRLF2)
                    If Not mysqldr.IsDBNull(4) Then Reserve_function = mysqldr.GetString(4).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(CRLF2)
                    UpdateProductVal += 1
                    ' N'' literals keep non-ASCII text. Each site row overwrites the placeholder
                    ' with its own ID; the statements are gathered into one batch.
                    sql = sql & "UPDATE Categories  SET CategoryName = N'" & mysqldr.GetString(0).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(CRLF2) & "',Description = N'" & Description & "',CategoryName2 = N'" & CategoryName2 & "',Reserve_function = N'" & Reserve_function & "' WHERE  (CategoryID = " & mysqldr.GetInt32(1).ToString & ");" & vbCrLf
                    ' Progress shows the current ID against max, since IDs, not rows read, run up
                    ' to max.
                    UpdateProductVal = mysqldr.GetInt32(1)

                End If
            End While
            sqls.Close()
            sqls.Dispose()
            ' The cleanup runs after every UPDATE in the same batch. For site IDs 1, 2 and 4 (max
            ' 4), placeholder 3 is still named DELETE2 and is removed; ID 1 is kept even if it is
            ' still a placeholder.
            sql = sql & "DELETE FROM  [Categories] where CategoryID<>1  and (CategoryName LIKE N'DELETE%')"
            SQL_quiry1(sql, True, False)
            info = (Now.ToString.Replace(Now.Date & " ", "") & "强制同步类别完成" & "[" & LabelRemoteIP.Text & "] 耗时" & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & vbCrLf & vbCrLf)
            config_log(info, True)
            _log.sale(0, "强制同步类别完成", 2)

            sqls.Close()
            sqls.Dispose()
        Catch ex As Exception
            ' The error message language follows the Language setting; the failure is also logged
            ' at level 2.5.
            If My.Settings.Language = "es-ES" Then
                MsgBox("sync catalogo error" & ex.Message)
            Else
                MsgBox("同步类别 error" & ex.Message)
            End If
            _log.sale(0, "同步类别ERR: " & ex.Message, 2.5)
        Finally
            If sqls IsNot Nothing Then sqls.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds Suppliers so its IDs and data match the chosen site's, always keeping a row with
    ''' SupplierID 1. The setup part is the same as in 强制同步类别.
    ''' </summary>
    Private Sub 强制同步供应商(Optional skipddns As Boolean = False)
        Dim sqls As SqlClient.SqlConnection = Nothing
        Try
            If skipddns = False Then

                watch.Reset()
                watch.Start()

                ProgressBar1.Value = 0

                ListBoxLog.Items.Clear()
                ListBoxERR.Items.Clear()
                Label11.Visible = True


                Dim SQLValue As String = "", NameValue As String = ""
                Dim confstr As String = 选定点连接串(SQLValue, NameValue)

                If confstr <> "ERROR" Then

                    If confstr <> con.ConnectionString Then
                        If con.State <> ConnectionState.Closed Then con.Close()

                        con.ConnectionString = confstr
                        Try
                            con.Open()
                            info = (Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　成功连接 ")
                            config_log(info, True)
                            con.Close()
                        Catch ex As Exception
                            info = (Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　连接错误 " & ex.Message)
                            config_log(info, True)
                            Exit Sub
                        End Try
                    End If
                Else
                    info = (Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　出现故障 ")
                    config_log(info, True)
                    Exit Sub
                End If

                info = (Now.ToString.Replace(Now.Date & " ", "") & "强制同步供应商" & "[" & LabelRemoteIP.Text & "] " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & vbCrLf & vbCrLf)
                config_log(info, True)
            End If

            UpdateProductVal = 0
            全局调试.Log("强制同步供应商 " & Now.ToString, "", DORVOLIO.Enums.调试级别.信息)

            _log.sale(0, "强制同步供应商", 2)
            ' This is the site's highest SupplierID, read before the target table is touched.
            Dim max As Integer = SQL_quiry(con.ConnectionString, "select max([SupplierID]) From [Suppliers]",
                              True)
            UpdateProductMax = max
            Dim sqlstr As String
            ' The reader is read by index: 0 CompanyName through 8 Discount, 9 SupplierID.
            sqlstr = "SELECT CompanyName,Phone,ContactName,Address,AddressNumber,City,Region,PostalCode,Discount,[SupplierID] FROM [Suppliers] Order by SupplierID"
            Dim mysqldr As SqlClient.SqlDataReader
            sqls = New SqlClient.SqlConnection(con.ConnectionString)
            sqls.Open()

            Dim sqlC As New SqlClient.SqlCommand(sqlstr, sqls)
            mysqldr = sqlC.ExecuteReader
            Try
                ' When no SupplierID 1 exists, the table is emptied and reseeded so a default
                ' supplier row gets ID 1. Any failure here is ignored and the sync goes on.
                If SQL_quiry1("SELECT SupplierID FROM Suppliers WHERE  (SupplierID = 1)", True, False) = "" Then
                    SQL_quiry1("DELETE FROM Suppliers", False, False)
                    SQL_quiry1("DBCC   CHECKIDENT   (Suppliers,   RESEED,   0)", False, False)
                    SQL_quiry1("INSERT INTO [Suppliers] (CompanyName,ContactName)     VALUES('Proveendor',N'Proveendor')", False, False)
                End If

            Catch ex As Exception
            End Try

            SQL_quiry1("DELETE FROM [Suppliers]   WHERE  (SupplierID <> 1)", False, False)
            ' With only ID 1 left, reseeding to 1 makes the placeholders start at ID 2.
            SQL_quiry1("DBCC   CHECKIDENT   ([Suppliers],   RESEED,   1)", False, False)

            Dim sql As String = ""
            ' For max = 3 the placeholders get IDs 2 to 4. Site IDs 1 and 3 then update rows 1 and
            ' 3, and the final DELETE removes 2 and 4.
            For i = 0 To max - 1
                sql = sql & "INSERT INTO [Suppliers] (CompanyName)  values ('DELETE" & i & "');" & vbCrLf
            Next
            SQL_quiry1(sql, True, False)

            UpdateProductMax = max
            UpdateProductVal = 0
            sql = ""

            While mysqldr.Read()

                ' Only suppliers with a CompanyName are copied; their placeholder IDs are deleted
                ' at the end.
                If Not mysqldr.IsDBNull(0) Then
                    UpdateProductVal += 1

                    Dim CompanyName As String = ""
                    Dim Phone As String = ""
                    Dim ContactName As String = ""
                    Dim Address As String = ""
                    Dim City As String = ""
                    Dim Region As String = ""
                    Dim PostalCode As String = ""
                    Dim Discount As Int32 = 0
                    Dim SupplierID As String = "0"

                    Dim tabText As String = vbTab
                    Dim dblqts As String = ChrW(&H22)
                    ' Double quotes are stripped only from CompanyName, Phone and ContactName;
                    ' every field loses apostrophes and commas and has line breaks and tabs
                    ' trimmed from its ends.
                    CompanyName = mysqldr.GetString(0).Replace(dblqts, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)


                    ' Each field is read in its own Try, so one bad cell leaves a blank or " "
                    ' value instead of dropping the whole supplier.
                    Try
                        If Not mysqldr.IsDBNull(1) Then Phone = mysqldr.GetString(1).Replace(dblqts, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                        If Phone Is Nothing Then Phone = " "
                    Catch ex As Exception
                        Phone = " "
                    End Try
                    Try
                        If Not mysqldr.IsDBNull(2) Then ContactName = mysqldr.GetString(2).Replace(dblqts, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                    Catch ex As Exception
                    End Try
                    Try
                        If Not mysqldr.IsDBNull(3) Then Address = mysqldr.GetString(3).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                        ' The street and number columns are joined with a space, then cut to 255
                        ' characters; City and Region are cut to 50.
                        If Not mysqldr.IsDBNull(4) Then Address = Address & " " & mysqldr.GetString(4).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                        If Address.Length > 255 Then Address = Address.Substring(0, 255)
                        If Address Is Nothing Then Address = " "
                    Catch ex As Exception
                        Address = " "
                    End Try
                    Try
                        If Not mysqldr.IsDBNull(5) Then City = mysqldr.GetString(5).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                        If City.Length > 50 Then City = City.Substring(0, 50)
                        If City Is Nothing Then City = " "
                    Catch ex As Exception
                        City = " "
                    End Try
                    Try
                        If Not mysqldr.IsDBNull(6) Then Region = mysqldr.GetString(6).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                        If Region.Length > 50 Then Region = Region.Substring(0, 50)
                        If Region Is Nothing Then Region = " "
                    Catch ex As Exception
                        Region = " "
                    End Try
                    Try
                        If Not mysqldr.IsDBNull(7) Then PostalCode = mysqldr.GetString(7).Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray).Trim(tabText)
                        If PostalCode Is Nothing Then PostalCode = " "
                    Catch ex As Exception
                        PostalCode = " "
                    End Try

                    Try
                        ' Convert.ToInt32 takes any numeric column type and rounds halves to even,
                        ' e.g. 12.5 becomes 12. A value it cannot convert gives 0.
                        If Not mysqldr.IsDBNull(8) Then Discount = Convert.ToInt32(mysqldr.GetValue(8))
                    Catch ex As Exception
                        Discount = 0
                    End Try
                    Try
                        ' If the ID cannot be read, it stays "0", so that UPDATE matches none of
                        ' the rows kept or inserted above.
                        If Not mysqldr.IsDBNull(9) Then SupplierID = mysqldr.GetInt32(9).ToString
                    Catch ex As Exception
                    End Try


                    sql = sql & "UPDATE Suppliers  SET CompanyName = N'" & CompanyName & "',ContactName = N'" & ContactName & "',Phone = N'" & Phone _
                    & "',Address = N'" & Address & "',City = N'" & City & "',Region = N'" & Region & "',PostalCode = N'" & PostalCode _
                    & "',Discount = " & Discount & " WHERE  (SupplierID = " & SupplierID & ");" & vbCrLf
                End If
            End While
            sqls.Close()
            sqls.Dispose()
            ' The cleanup runs after every UPDATE in the same batch; row 1 is kept even when its
            ' name starts with DELETE.
            sql = sql & "DELETE FROM  [Suppliers] where SupplierID<>1  and (CompanyName LIKE N'DELETE%')"
            SQL_quiry1(sql, True, False)
            info = (Now.ToString.Replace(Now.Date & " ", "") & "强制同步供应商完成" & "[" & LabelRemoteIP.Text & "] 耗时" & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & vbCrLf & vbCrLf)
            config_log(info, True)

            _log.sale(0, "强制同步供应商完成", 2)

        Catch ex As Exception
            ' Unlike the category sync, the message box omits ex.Message; only the log keeps it.
            If My.Settings.Language = "es-ES" Then
                MsgBox("sync catalogo error")
            Else
                MsgBox("强制同步供应商 error")
            End If
            _log.sale(0, "强制同步供应商ERR: " & ex.Message, 2.5)
        Finally
            If sqls IsNot Nothing Then sqls.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The sync the main menu starts (FormMainMenu.SYNCP): categories, then suppliers, from the
    ''' chosen shop.
    ''' </summary>
    Friend Sub sync()
        强制同步类别()
        强制同步供应商()
    End Sub

    ''' <summary>
    ''' Declared here with no use in this code.
    ''' </summary>
    Private Delegate Sub TestDelegate()
    ''' <summary>
    ''' The menu runs only the supplier sync, with the full setup because skipddns stays False.
    ''' </summary>
    Private Sub 强制同步供应山ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 强制同步供应山ToolStripMenuItem.Click
        强制同步供应商
    End Sub

    ''' <summary>
    ''' An attached handler, even an empty one, keeps the grid from showing its default error
    ''' dialog; bad cell values are silently ignored.
    ''' </summary>
    Private Sub RemoteStrsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles RemoteStrsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Same as above: the handler is empty, so data errors in this grid are ignored without a
    ''' dialog.
    ''' </summary>
    Private Sub ProductsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProductsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Same as above for DataGridView1.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    ''' <summary>
    ''' The chosen site's products into the list; unless 只查看不下载数据, each goes into the local
    ''' Products by UserCode (updated, or added). Stock stays each shop's own; category and supplier
    ''' go by ID, as the forced syncs make them the same as the site's.
    ''' </summary>
    Private Sub 下载商品列表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 下载商品列表ToolStripMenuItem.Click
        Try
            ' The download only goes ahead if the chosen site answers; 连接选定点 has already logged
            ' why it did not.
            If Not 连接选定点() Then Exit Sub
            watch.Restart()
            Dim remote As New DataTable
            ' LEFT JOINs keep products whose category or supplier is missing on the site, with
            ' nulls in the joined names; the category name arrives as ProductName5.
            Using da As New SqlClient.SqlDataAdapter("SELECT Products.UserCode, Products.BarCode, Products.ProductName, Products.ProductName2, Products.ProductName3, Products.PricePurchase, Products.UnitPrice, Products.UnitPrice2, Products.UnitPrice3, Products.UnitPrice4, Products.Picture, Products.Discount, Products.Remark, Products.Tax, Products.UnitsInStock, Products.CategoryID, Products.SupplierID, Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.MarketingNO, Categories.CategoryName AS ProductName5, Suppliers.CompanyName FROM Products LEFT OUTER JOIN Categories ON Products.CategoryID = Categories.CategoryID LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ORDER BY Products.UserCode", con.ConnectionString)
                da.Fill(remote)
            End Using
            ' The grid is bound again to the list's new columns (Mono keeps the old ones' places).
            ProductsDataGridView.DataSource = Nothing
            ' DataMember is cleared before the new table is set, so the BindingSource does not
            ' look for an old member name in it.
            ProductsBindingSource.DataMember = ""
            ProductsBindingSource.DataSource = remote
            ProductsDataGridView.DataSource = ProductsBindingSource
            ' productcount counts rows written locally, so the log shows read/written, e.g. 120/0
            ' when only viewing.
            productcount = 0
            If Not CheckBoxOnlyView.Checked Then
                ' These names must exist both in the remote table above and in the local Products.
                ' Columns that come only from the joins, and UnitsInStock, are read for display
                ' but not written.
                Dim cols As String() = {"BarCode", "ProductName", "ProductName2", "ProductName3", "PricePurchase", "UnitPrice", "UnitPrice2", "UnitPrice3", "UnitPrice4", "Picture", "Discount", "Remark", "Tax", "CategoryID", "SupplierID", "QuantityPerUnit", "QuantityPerUnit2nd", "MarketingNO"}
                Using local As New SqlClient.SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString)
                    local.Open()
                    For Each row As DataRow In remote.Rows
                        ' One parameterized command per product: UPDATE by UserCode first, and if
                        ' no row changed, the same parameters serve an INSERT.
                        Using cmd As New SqlClient.SqlCommand("UPDATE Products SET " & String.Join(", ", cols.Select(Function(c) "[" & c & "] = @" & c)) & " WHERE UserCode = @UserCode", local)
                            cmd.Parameters.AddWithValue("@UserCode", row("UserCode"))
                            For Each c As String In cols
                                ' Null cells come through as DBNull and are written as NULL.
                                cmd.Parameters.AddWithValue("@" & c, row(c))
                            Next
                            ' If UserCode matches several local rows, all of them are updated and
                            ' nothing is inserted.
                            If cmd.ExecuteNonQuery() = 0 Then
                                cmd.CommandText = "INSERT INTO Products (UserCode, " & String.Join(", ", cols.Select(Function(c) "[" & c & "]")) & ") VALUES (@UserCode, " & String.Join(", ", cols.Select(Function(c) "@" & c)) & ")"
                                cmd.ExecuteNonQuery()
                            End If
                        End Using
                        productcount += 1
                    Next
                End Using
            End If
            ' Log entries go in at index 0, so the newest is at the top of the list.
            info = (Now.ToString.Replace(Now.Date & " ", "") & "下载商品列表" & "[" & LabelRemoteIP.Text & "] " & remote.Rows.Count & "/" & productcount & " 耗时" & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds)
            ListBoxLog.Items.Insert(0, info)
            config_log(info, True)
            _log.sale(0, "下载商品列表完成", 2)
        Catch ex As Exception
            ' The rows are written one by one with no transaction, so rows written before an error
            ' stay.
            MsgBox("下载商品列表 error" & ex.Message)
            _log.sale(0, "下载商品列表ERR: " & ex.Message, 2.5)
        End Try
    End Sub

    Private Sub 连接ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 连接ToolStripMenuItem.Click
        ' Errors thrown here, such as when the list has no current row, are shown in a message
        ' box.
        Try
            连接选定点()
        Catch ex As Exception
            MsgBox("连接 error" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Points con at the site chosen in the list, as the forced syncs do, and tries it; the result
    ''' goes to the log lists.
    ''' </summary>
    Private Function 连接选定点() As Boolean
        ' Unlike the forced syncs, this always reassigns con and tests it, even when the string
        ' has not changed.
        Dim SQLValue As String = "", NameValue As String = ""
        Dim confstr As String = 选定点连接串(SQLValue, NameValue)
        If confstr = "ERROR" Then
            ListBoxERR.Items.Insert(0, Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　出现故障 ")
            Return False
        End If
        If con.State <> ConnectionState.Closed Then con.Close()
        con.ConnectionString = confstr
        Try
            con.Open()
            ' The test leaves con closed; callers only use con.ConnectionString.
            con.Close()
            ' Only a successful test updates LabelRemoteIP, which later log lines quote.
            LabelRemoteIP.Text = SQLValue
            ListBoxLog.Items.Insert(0, Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　成功连接 ")
            Return True
        Catch ex As Exception
            ListBoxERR.Items.Insert(0, Now.ToString.Replace(Now.Date & " ", "") & "[" & NameValue & "]　连接错误 " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The connection string of the site chosen in the list (its SQL1, Name1 and DDNS1 cells), for the
    ''' forced syncs and 连接; "ERROR" when it cannot be built. A missing or unreadable DDNS1 cell falls
    ''' back to False rather than aborting the sync.
    ''' </summary>
    Private Function 选定点连接串(ByRef SQLValue As String, ByRef NameValue As String) As String
        ' Stays False unless the DDNS1 cell holds a value that converts; a string such as "True"
        ' or any nonzero number gives True.
        Dim useDdns As Boolean = False
        Try
            ' A missing current row or column also lands in this Catch, but then fails again at
            ' the SQL1 read below, which has no Catch.
            If RemoteStrsDataGridView.CurrentRow.Cells("DDNS1").IsNotNullNotEmpty Then
                useDdns = CType(RemoteStrsDataGridView.CurrentRow.Cells("DDNS1").Value, Boolean)
            End If
        Catch ex As Exception
        End Try
        ' Only spaces are trimmed; tabs or line breaks in the cell stay in the value.
        SQLValue = RemoteStrsDataGridView.CurrentRow.Cells("SQL1").Value.ToString.Trim(" ")
        NameValue = RemoteStrsDataGridView.CurrentRow.Cells("Name1").Value.ToString.Trim(" ")
        ' The remote port comes from settings; this is where the "ERROR" result that callers check
        ' for can come from.
        Return ModuleMain.Exp_sql_ConnectionString(useDdns, SQLValue, NameValue, My.Settings.RemotePort, True)
    End Function

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the FormOrderPIC2010_Sync default instance, then closes this form.
        FormOrderPIC2010_Sync.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The timer's ticks do nothing.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' The message is shown on every change, whether the box is checked or unchecked; nothing else
    ''' reads the box here.
    ''' </summary>
    Private Sub CheckBoxSpecial1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSpecial1.CheckedChanged
        MsgBox("勾选:强制同步数据,强制同步数据检测到数据不匹配,用户选择强制执行删除")
    End Sub

End Class
End Namespace
