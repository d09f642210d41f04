Imports System.Threading
Imports System.Data.SqlClient

Imports System.Data.Odbc
Imports System.Data.OleDb


Imports CashlogyConnectorDLL
Imports DORVOLIO

Imports DORVOLIO.View
Imports System.ServiceProcess
Imports DORVOLIO.Drive

Namespace tienda_Sql
Partial Class FormRemoteSync
    Inherits System.Windows.Forms.Form

#Region "Sync"


    Private Sub Sync_to_local()
        Cursor = Cursors.WaitCursor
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

        If mStr <> "ERROR" Then

            If mStr <> conTarget.ConnectionString Then
                If conTarget.State <> ConnectionState.Closed Then
                    conTarget.Close()
                End If
                conTarget.ConnectionString = mStr
                Try
                    conTarget.Open()

                    TextBox1.Text = Now.ToString.Replace(String.Concat(CStr(Now.Date), " "), "") & "[" & RemoteDatabase & "]　成功连接 " & vbCrLf & TextBox1.Text
                    ToolStripButtonExport.Enabled = True
                    ButtonTestConnect.Enabled = True
                Catch ex As Exception
                    TextBox1.Text = Now.ToString.Replace(String.Concat(CStr(Now.Date), " "), "") & "[" & RemoteDatabase & "]　连接错误 " & ex.Message & vbCrLf & TextBox1.Text
                    Cursor = Cursors.Arrow
                    Return
                End Try
            End If
        Else
            TextBox1.Text = Now.ToString.Replace(String.Concat(CStr(Now.Date), " "), "") & "[" & RemoteDatabase & "]　出现故障 " & vbCrLf & TextBox1.Text
            Cursor = Cursors.Arrow
            Return
        End If
        Cursor = Cursors.Arrow

        '全部更新本地数据
        TextBox1.Text = Now & "开始上传本机到远程" & vbCrLf & TextBox1.Text
        synnc()
        loadp()

        TextBox1.Text = Now & "开始下载远程到本机" & vbCrLf & TextBox1.Text


        conTarget.ConnectionString = ConPublic.ConnectionString
        synnc()

    End Sub

    Private Sub Save_to_local()
        Cursor = Cursors.WaitCursor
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

        If mStr <> "ERROR" Then

            If mStr <> conTarget.ConnectionString Then
                If conTarget.State <> ConnectionState.Closed Then
                    conTarget.Close()
                End If
                conTarget.ConnectionString = mStr
                Try
                    conTarget.Open()

                    TextBox1.Text = Now.ToString.Replace(String.Concat(CStr(Now.Date), " "), "") & "[" & RemoteDatabase & "]　成功连接 " & vbCrLf & TextBox1.Text
                    ToolStripButtonExport.Enabled = True
                    ButtonTestConnect.Enabled = True
                Catch ex As Exception
                    TextBox1.Text = Now.ToString.Replace(String.Concat(CStr(Now.Date), " "), "") & "[" & RemoteDatabase & "]　连接错误 " & ex.Message & vbCrLf & TextBox1.Text
                    Cursor = Cursors.Arrow
                    Return
                End Try
            End If
        Else
            TextBox1.Text = Now.ToString.Replace(String.Concat(CStr(Now.Date), " "), "") & "[" & RemoteDatabase & "]　出现故障 " & vbCrLf & TextBox1.Text
            Cursor = Cursors.Arrow
            Return
        End If

        Cursor = Cursors.Arrow
        loadp()

        TextBox1.Text = Now & "开始下载远程到本机" & vbCrLf & TextBox1.Text

        Try
            If conTarget.State = ConnectionState.Open Then
                conTarget.Close()
            End If
        Catch ex As Exception

        End Try
        Try
            If conOrginal.State = ConnectionState.Open Then
                conOrginal.Close()
            End If
        Catch ex As Exception

        End Try
        conOrginal.ConnectionString = conTarget.ConnectionString

        conTarget.ConnectionString = ConPublic.ConnectionString
        synnc()

    End Sub

    Private Sub loadp()


        TextBox1.Text = Now & "下载商品列表中，根据网络以及数据量不同，可能需要5-30分钟，请耐心等待。" & vbCrLf & TextBox1.Text
        System.Windows.Forms.Application.DoEvents()

        Try

            Dim conSQL As New SqlConnection(conTarget.ConnectionString)
            Cursor = Cursors.WaitCursor
            Dim Comm As SqlCommand

            If DateTimePicker1.Value <> CDate("1999/1/1") Then


                Comm = New SqlCommand("SELECT   ProductID, BarCode, UserCode, ProductName, ProductName2, ProductName3, ProductName4, ProductName5,QuantityTotal, Tax, SupplierID, CategoryID, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued, MarketingNO, Picture, UnitPrice2, UnitPrice3, UnitPrice4, PricePurchase, Remark, BigProductID, UnitsOnPurchase,Image, QuantityPerUnit, QuantityPerUnit2nd, Discount, PriceTransport, PriceFactory, DtoExipDate " &
"FROM      Products " &
"WHERE (ProductName3 = N'" & Tools.ConvDateES(DateTimePicker1.Value) & "')  " &
"ORDER BY UserCode", conSQL)
            Else

                If My.Settings.RemoteSyncSupplier Then

                    If My.Settings.RemoteSyncNoPic Or My.Settings.RemoteNOSyncPic Then
                        If My.Settings.RemoteSyncCategories = False Then
                            Comm = New SqlCommand("SELECT   Products.ProductID, Products.BarCode, Products.UserCode, Products.ProductName, Products.ProductName2, Products.ProductName3, Products.ProductName4, " &
                                    "Products.ProductName5, Products.QuantityTotal, Products.Tax," &
                                    "Products.SupplierID, Products.CategoryID, Products.UnitPrice, Products.UnitsInStock, Products.UnitsOnOrder," &
                                    "Products.ReorderLevel, Products.Discontinued, Products.MarketingNO, Products.Picture, Products.UnitPrice2," &
                                    "Products.UnitPrice3, Products.UnitPrice4, Products.PricePurchase, Products.BigProductID, Products.UnitsOnPurchase," &
                                    "Products.UnitsOnPurchase as Image, Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.Discount, Products.PriceTransport," &
                                    "Products.PriceFactory, Products.DtoExipDate, Suppliers.CompanyName AS Remark " &
                                    "  FROM   Products LEFT OUTER JOIN  " &
                                    " Suppliers ON Products.SupplierID = Suppliers.SupplierID" &
                                    " ORDER BY Products.UserCode", conSQL)
                        Else
                            Comm = New SqlCommand("SELECT     Products.ProductID, Products.BarCode, Products.UserCode, Products.ProductName, Products.PricePurchase, Products.UnitPrice, " &
                                    "Products.UnitPrice2, Products.UnitPrice3, Products.UnitPrice4, Products.ProductName2, Products.ProductName3, " &
                                    "Products.ProductName4, Products.QuantityTotal, Products.Tax, Products.SupplierID, Products.CategoryID, " &
                                    "Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.UnitsInStock, Products.UnitsOnOrder, " &
                                    "Products.UnitsOnPurchase, Products.ReorderLevel, Products.Discontinued, Products.Discount, Products.MarketingNO, " &
                                    "Products.Picture, Suppliers.CompanyName AS Remark, Products.BigProductID, Products.UnitsOnPurchase as Image, Products.PriceFactory, " &
                                    "Products.PriceTransport, Products.DtoExipDate, Categories.CategoryName AS ProductName5 " &
                                    " FROM   Products LEFT OUTER JOIN  " &
                                    "Suppliers ON Products.SupplierID = Suppliers.SupplierID LEFT OUTER JOIN  " &
                                    " Categories ON Products.CategoryID = Categories.CategoryID" &
                                    "  ORDER BY Products.UserCode", conSQL)
                        End If
                    Else
                        If My.Settings.RemoteSyncCategories = False Then
                            Comm = New SqlCommand("SELECT   Products.ProductID, Products.BarCode, Products.UserCode, Products.ProductName, Products.ProductName2, Products.ProductName3, Products.ProductName4, " &
                                "Products.ProductName5, Products.QuantityTotal, Products.Tax," &
                                "Products.SupplierID, Products.CategoryID, Products.UnitPrice, Products.UnitsInStock, Products.UnitsOnOrder," &
                               "Products.ReorderLevel, Products.Discontinued, Products.MarketingNO, Products.Picture, Products.UnitPrice2," &
                                "Products.UnitPrice3, Products.UnitPrice4, Products.PricePurchase, Products.BigProductID, Products.UnitsOnPurchase," &
                                "Products.Image,                    " &
                                "Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.Discount, Products.PriceTransport," &
                                "Products.PriceFactory, Products.DtoExipDate, Suppliers.CompanyName AS Remark " &
                                "  FROM   Products LEFT OUTER JOIN  " &
                                " Suppliers ON Products.SupplierID = Suppliers.SupplierID" &
                                " ORDER BY Products.UserCode", conSQL)
                        Else
                            Comm = New SqlCommand("SELECT     Products.ProductID, Products.BarCode, Products.UserCode, Products.ProductName, Products.PricePurchase, Products.UnitPrice, " &
                                "Products.UnitPrice2, Products.UnitPrice3, Products.UnitPrice4, Products.ProductName2, Products.ProductName3, " &
                                "Products.ProductName4, Products.QuantityTotal, Products.Tax, Products.SupplierID, Products.CategoryID, " &
                                "Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.UnitsInStock, Products.UnitsOnOrder, " &
                                "Products.UnitsOnPurchase, Products.ReorderLevel, Products.Discontinued, Products.Discount, Products.MarketingNO, " &
                                "Products.Picture, Suppliers.CompanyName AS Remark, Products.BigProductID, Products.Image, Products.PriceFactory, " &
                                "Products.PriceTransport, Products.DtoExipDate, Categories.CategoryName AS ProductName5 " &
                                " FROM   Products LEFT OUTER JOIN  " &
                                "Suppliers ON Products.SupplierID = Suppliers.SupplierID LEFT OUTER JOIN  " &
                                " Categories ON Products.CategoryID = Categories.CategoryID" &
                                " ORDER BY Products.UserCode", conSQL)
                        End If


                    End If

                Else

                    If My.Settings.RemoteSyncCategories = False Then

                        If My.Settings.RemoteSyncNoPic Or My.Settings.RemoteNOSyncPic Then
                            Comm = New SqlCommand("SELECT   ProductID, BarCode, UserCode, ProductName, ProductName2, ProductName3, ProductName4, ProductName5,QuantityTotal, Tax, " &
                                    "SupplierID, CategoryID, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued, MarketingNO, " &
                                    "Picture, UnitPrice2, UnitPrice3, UnitPrice4, PricePurchase, Remark, BigProductID, UnitsOnPurchase," &
                                    "UnitsOnPurchase as Image, QuantityPerUnit, QuantityPerUnit2nd, Discount, PriceTransport, PriceFactory, DtoExipDate " &
                                    "FROM      Products " &
                                    "ORDER BY UserCode", conSQL)
                        Else
                            Comm = New SqlCommand("SELECT   ProductID, BarCode, UserCode, ProductName, ProductName2, ProductName3, ProductName4, ProductName5,QuantityTotal, Tax, " &
                        "SupplierID, CategoryID, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued, MarketingNO, " &
                        "Picture, UnitPrice2, UnitPrice3, UnitPrice4, PricePurchase, Remark, BigProductID, UnitsOnPurchase," &
                        "Image, QuantityPerUnit, QuantityPerUnit2nd, Discount, PriceTransport, PriceFactory, DtoExipDate " &
                        "FROM      Products " &
                        "ORDER BY UserCode", conSQL)
                        End If


                    Else
                        If My.Settings.RemoteSyncNoPic Or My.Settings.RemoteNOSyncPic Then

                            Comm = New SqlCommand("SELECT     Products.ProductID, Products.BarCode, Products.UserCode, Products.ProductName, Products.PricePurchase, Products.UnitPrice, Products.UnitPrice2," &
                        "Products.UnitPrice3, Products.UnitPrice4, Products.ProductName2, Products.ProductName3, " &
                                        "Products.ProductName4, Products.QuantityTotal, Products.Tax, Products.SupplierID, Products.CategoryID, " &
                                        "Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.UnitsInStock, Products.UnitsOnOrder, " &
                                        "Products.UnitsOnPurchase, Products.ReorderLevel, Products.Discontinued, Products.Discount, Products.MarketingNO, " &
                                        "Products.Picture, Products.Remark, Products.BigProductID, Products.UnitsOnPurchase as Image, Products.PriceFactory, " &
                                        "Products.PriceTransport, Products.DtoExipDate, Categories.CategoryName AS ProductName5  " &
                                        " FROM Products  " &
                                        "Products LEFT OUTER JOIN Categories ON Products.CategoryID = Categories.CategoryID" &
                                        " ORDER BY Products.UserCode", conSQL)
                        Else
                            Comm = New SqlCommand("SELECT     Products.ProductID, Products.BarCode, Products.UserCode, Products.ProductName, Products.PricePurchase, Products.UnitPrice, Products.UnitPrice2," &
                     "Products.UnitPrice3, Products.UnitPrice4, Products.ProductName2, Products.ProductName3, " &
                                     "Products.ProductName4, Products.QuantityTotal, Products.Tax, Products.SupplierID, Products.CategoryID, " &
                                     "Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.UnitsInStock, Products.UnitsOnOrder, " &
                                     "Products.UnitsOnPurchase, Products.ReorderLevel, Products.Discontinued, Products.Discount, Products.MarketingNO, " &
                                     "Products.Picture, Products.Remark, Products.BigProductID, Products.Image, Products.PriceFactory, " &
                                     "Products.PriceTransport, Products.DtoExipDate, Categories.CategoryName AS ProductName5  " &
                                     " FROM Products  " &
                                     "Products LEFT OUTER JOIN Categories ON Products.CategoryID = Categories.CategoryID" &
                                     " ORDER BY Products.UserCode", conSQL)
                        End If
                    End If
                End If
            End If

            Dim SqlDa As New SqlDataAdapter

            Comm.CommandType = CommandType.Text
            SqlDa.SelectCommand = Comm


            Dim m_DT As New DataTable
            SqlDa.Fill(m_DT)

            ProductsBindingSource.DataSource = m_DT

            TextBox1.Text = Now & "下载商品列表完成。" & vbCrLf & TextBox1.Text
            System.Windows.Forms.Application.DoEvents()
            MsgBox("下载商品列表完成,开始导入本地.....")
        Catch ex As Exception
            TextBox1.Text = Now & "下载商品列表出错" & vbCrLf & ex.Message & TextBox1.Text
            System.Windows.Forms.Application.DoEvents()

        End Try
        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub RemoteStrsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RemoteStrsDataGridView.CellContentClick
        If e.ColumnIndex = 4 Then
            Try
                Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf loadp_Init))))
                MyThread.IsBackground = True
                MyThread.Start()
            Catch ex As Exception

            End Try
        ElseIf e.ColumnIndex = 5 Then
            Try
                Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Sync_to_local))))
                MyThread.IsBackground = True
                MyThread.Start()
            Catch ex As Exception

            End Try
        ElseIf e.ColumnIndex = 6 Then
            Try
                Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Save_to_local))))
                MyThread.IsBackground = True
                MyThread.Start()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        If synsing = True Then Return
        Sync_Supplier(LabelSupplier.Text, UserCodeTextBox.Text)
    End Sub

    Private Sub Sync_Category(ByVal LabelCategory As String, ByVal UserCodeTextBox As String)
        Dim Category As String
        Dim CategoryID As Integer
        Try

            If My.Settings.RemoteSyncCategories = False Then Return

            Try
                Category = LabelCategory
                If conOrginal.ConnectionString = "" Or conOrginal.ConnectionString = ConPublic.ConnectionString Then
                    Category = SQL_quiry1("SELECT Categories.CategoryName FROM Products INNER JOIN  Categories ON Products.CategoryID = Categories.CategoryID where Products.UserCode='" & Replace(UserCodeTextBox, "'", "''") & "'", True, False)
                End If

                Dim sqlQuery As String = "SELECT   CategoryID FROM  Categories WHERE   (CategoryName = N'" & Replace(Category, "'", "''") & "')"

                Dim CategoryIDr As Object = SQL_quiry(conTarget.ConnectionString, sqlQuery, True)
                If DORVOLIO.Tools.IsNumeric(CategoryIDr, False) = True Then
                    CategoryID = CategoryIDr
                End If

                If CategoryID = 0 Then
                    Try
                        CategoryID = SQL_quiry(conTarget.ConnectionString, "INSERT INTO [Categories] (CategoryName)  values (N'" & Replace(Category, "'", "''") & "');select scope_identity()", True)

                    Catch ex As Exception

                    End Try
                End If
                SQL_quiry(conTarget.ConnectionString, "UPDATE Products  SET  CategoryID = N'" & CategoryID & "'  WHERE UserCode = N'" & UserCodeTextBox.Replace(",", "").Replace("'", "") & "' ", False)
            Catch ex As Exception

            End Try
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Sync_Supplier(ByVal LabelSupplier As String, ByVal UserCodeTextBox As String)
        Dim Supplier As String
        Dim ContactName As String = ""
        Dim Phone As String = ""
        Dim Address As String = ""
        Dim City As String = ""
        Dim HomePage As String = ""
        Dim SupplierID As Object
        Try

            If My.Settings.RemoteSyncSupplier = False Then Return
            If LabelSupplier.Length = 0 Then Return

            Supplier = LabelSupplier
            Dim sqlQuery As String = "SELECT top 1 SupplierID  FROM Suppliers where CompanyName=N'" & Replace(Supplier, "'", "''") & "'"

            SupplierID = SQL_quiry(conTarget.ConnectionString, sqlQuery, True)
            If DORVOLIO.Tools.IsNumeric(SupplierID, False) = True Then
            Else
                FormSupplierRemote.TextBoxCon.Text = conOrginal.ConnectionString
                FormSupplierRemote.TextBoxSID.Text = Supplier
                System.Windows.Forms.Application.DoEvents()

                FormSupplierRemote.Show()
                System.Windows.Forms.Application.DoEvents()

                ContactName = FormSupplierRemote.ContactNameTextBox.Text
                Address = FormSupplierRemote.AddressTextBox.Text.Trim(CRLF2.ToCharArray).Trim(vbCrLf.ToCharArray)
                Phone = FormSupplierRemote.PhoneTextBox.Text
                City = FormSupplierRemote.CityTextBox.Text
                HomePage = FormSupplierRemote.HomePageTextBox.Text

                SupplierID = SQL_quiry(conTarget.ConnectionString, "INSERT INTO Suppliers(CompanyName,ContactName,Phone,[Address],City,HomePage) VALUES (N'" & Replace(Supplier, "'", "''") & "',N'" & Replace(ContactName, "'", "''") & "',N'" & Replace(Phone, "'", "''") & "',N'" & Replace(Address, "'", "''") & "',N'" & Replace(City, "'", "''") & "',N'" & Replace(HomePage, "'", "''") & "');select scope_identity()", True)
                FormSupplierRemote.Close()
            End If

            SQL_quiry(conTarget.ConnectionString, ("UPDATE Products  SET  SupplierID = N'" & SupplierID) & "'  WHERE UserCode = N'" & Replace(UserCodeTextBox, "'", "''") & "' ", False)

            System.Windows.Forms.Application.DoEvents()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub 连接ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 连接ToolStripMenuItem.Click
        Try
            Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf InitRemote))))
            MyThread.IsBackground = True
            MyThread.Start()
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
End Namespace
