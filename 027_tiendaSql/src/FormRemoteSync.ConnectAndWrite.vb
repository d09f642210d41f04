Imports System.Data.SqlClient
Imports DORVOLIO

Namespace tienda_Sql
Partial Class FormRemoteSync

    ''' <summary>
    ''' The columns of a product that go from one shop to the other. Stock stays each shop's own;
    ''' supplier and category go by name (Sync_Supplier, Sync_Category); the picture only when
    ''' pictures are synced.
    ''' </summary>
    Private Shared ReadOnly 同步列 As String() = {"BarCode", "ProductName", "ProductName2", "ProductName3", "ProductName4", "ProductName5",
        "QuantityTotal", "Tax", "UnitPrice", "UnitPrice2", "UnitPrice3", "UnitPrice4", "PricePurchase", "Remark", "BigProductID",
        "QuantityPerUnit", "QuantityPerUnit2nd", "ReorderLevel", "Discontinued", "MarketingNO", "Discount", "PriceTransport",
        "PriceFactory", "DtoExipDate", "Image"}

    ''' <summary>
    ''' Connects conTarget to the site chosen in RemoteStrsDataGridView ("连接"); False, with the
    ''' reason in the log, when it cannot.
    ''' </summary>
    Friend Sub InitRemote()
        连接选定点()
    End Sub

    ''' <summary>
    ''' The "下载" column: connects to the chosen site and downloads its product list.
    ''' </summary>
    Private Sub loadp_Init()
        If 连接选定点() Then loadp()
    End Sub

    Private Function 连接选定点() As Boolean
        Dim DDNS As Boolean = False
        Try
            If RemoteStrsDataGridView.CurrentRow.Cells("DDNS1").IsNotNullNotEmpty Then
                DDNS = RemoteStrsDataGridView.CurrentRow.Cells("DDNS1").Value
            End If
        Catch ex As Exception
        End Try
        Dim RemoteIP As String = RemoteStrsDataGridView.CurrentRow.Cells("SQL1").Value.ToString.Trim(" "c)
        Dim RemoteDatabase As String = RemoteStrsDataGridView.CurrentRow.Cells("Name1").Value.ToString.Trim(" "c)
        Dim mStr As String = Exp_sql_ConnectionString(DDNS, RemoteIP, RemoteDatabase, My.Settings.RemotePort, True)
        If mStr = "ERROR" Then
            TextBox1.Text = Now & "[" & RemoteDatabase & "]　出现故障 " & vbCrLf & TextBox1.Text
            Return False
        End If
        If conTarget.State <> ConnectionState.Closed Then conTarget.Close()
        conTarget.ConnectionString = mStr
        Try
            conTarget.Open()
            LabelRemoteIP.Text = RemoteIP
            TextBox1.Text = Now & "[" & RemoteDatabase & "]　成功连接 " & vbCrLf & TextBox1.Text
            ToolStripButtonExport.Enabled = True
            ButtonTestConnect.Enabled = True
            Return True
        Catch ex As Exception
            TextBox1.Text = Now & "[" & RemoteDatabase & "]　连接错误 " & ex.Message & vbCrLf & TextBox1.Text
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the products of the list (ProductsBindingSource) into conTarget's database: a
    ''' product whose UserCode is there is updated, another is added; then its supplier and
    ''' category by name, as the options ask.
    ''' </summary>
    Friend Sub synnc()
        Dim table = TryCast(ProductsBindingSource.DataSource, DataTable)
        If table Is Nothing Then table = JalvitiaDataSet.Products
        If table.Rows.Count = 0 OrElse conTarget.ConnectionString = "" Then Return
        synsing = True
        watch.Restart()
        Dim 价格互换 = My.Settings.OrdersSyncPriceChange
        Dim 同步图片 = Not (My.Settings.RemoteSyncNoPic Or My.Settings.RemoteNOSyncPic)
        Dim cols = 同步列.Where(Function(c) table.Columns.Contains(c) _
            AndAlso Not (c = "Image" AndAlso Not 同步图片) _
            AndAlso Not (c = "Remark" AndAlso My.Settings.RemoteSyncSupplier) _
            AndAlso Not (c = "ProductName5" AndAlso My.Settings.RemoteSyncCategories)).ToList()
        Dim n = 0
        ProgressBar1.Maximum = table.Rows.Count
        Using con As New SqlConnection(conTarget.ConnectionString)
            con.Open()
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim userCode = row("UserCode").ToString
                Try
                    Using cmd As New SqlCommand("", con)
                        For Each c In cols
                            Dim v = row(c)
                            If 价格互换 AndAlso c = "PricePurchase" AndAlso table.Columns.Contains("UnitPrice") Then v = row("UnitPrice")
                            If 价格互换 AndAlso c = "UnitPrice" AndAlso table.Columns.Contains("UnitPrice2") Then v = row("UnitPrice2")
                            cmd.Parameters.AddWithValue("@" & c, If(v Is Nothing, DBNull.Value, v))
                        Next
                        cmd.Parameters.AddWithValue("@UserCode", userCode)
                        cmd.CommandText = "UPDATE Products SET " & String.Join(", ", cols.Select(Function(c) "[" & c & "] = @" & c)) & " WHERE UserCode = @UserCode"
                        If cmd.ExecuteNonQuery() = 0 Then
                            cmd.CommandText = "INSERT INTO Products (UserCode" & String.Concat(cols.Select(Function(c) ", [" & c & "]")) & ") VALUES (@UserCode" & String.Concat(cols.Select(Function(c) ", @" & c)) & ")"
                            cmd.ExecuteNonQuery()
                        End If
                    End Using
                    If table.Columns.Contains("Remark") Then Sync_Supplier(row("Remark").ToString, userCode)
                    If table.Columns.Contains("ProductName5") Then Sync_Category(row("ProductName5").ToString, userCode)
                    n += 1
                Catch ex As Exception
                    TextBox1.Text = Now & "[" & userCode & "] " & ex.Message & vbCrLf & TextBox1.Text
                End Try
                ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, ProgressBar1.Value + 1)
            Next
        End Using
        ProgressBar1.Value = 0
        TextBox1.Text = Now & " " & n & "/" & table.Rows.Count & " " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & vbCrLf & TextBox1.Text
        synsing = False
    End Sub

    ''' <summary>
    ''' The list shown: name or number (TextBoxFind), category, supplier and, unless it is the first
    ''' day (1999/1/1: all), the update date the download also filters on.
    ''' </summary>
    Private Sub 筛选()
        If Not Visible Then Return
        Dim table = TryCast(ProductsBindingSource.DataSource, DataTable)
        Dim 条件 As New List(Of String)
        Dim find = TextBoxFind.Text.Trim.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
        If find.Length > 0 Then 条件.Add(String.Format("(ProductName LIKE '%{0}%' OR UserCode LIKE '%{0}%' OR BarCode LIKE '%{0}%')", find))
        If CategoryIDComboBox.SelectedIndex >= 0 AndAlso CategoryIDComboBox.SelectedValue IsNot Nothing Then 条件.Add("CategoryID = " & CInt(CategoryIDComboBox.SelectedValue))
        If SupplierIDComboBox.SelectedIndex >= 0 AndAlso SupplierIDComboBox.SelectedValue IsNot Nothing Then 条件.Add("SupplierID = " & CInt(SupplierIDComboBox.SelectedValue))
        If DateTimePicker1.Value.Date <> DateTimePicker1.MinDate.Date Then 条件.Add("ProductName3 = '" & Tools.ConvDateES(DateTimePicker1.Value) & "'")
        Try
            ProductsBindingSource.Filter = String.Join(" AND ", 条件)
        Catch ex As Exception
            ' A list without one of these columns is shown whole.
            ProductsBindingSource.RemoveFilter()
        End Try
    End Sub

End Class
End Namespace
