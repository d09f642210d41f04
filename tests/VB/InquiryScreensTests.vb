Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's Inquiry screens opened as their menu items open them, on three paid sales of today
' (the program's own format: OrderDate the day, RequiredDate its time, the lines' TaxC/PriceBase per unit), in the SQL Server stand-in:
' 101 = 2 Manzana @2.50 (21%) + 1 Pan @1.20 (10%), cash, invoice 1 of customer 1; 102 = 3 Pan, card;
' 103 = 1 Manzana, cash. Manzana was never bought.
Public Class InquiryScreensTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _port As Integer

    Public Sub New(server As SqlServerStandIn)
        _port = server.Port
        Dim cs = server.ConnectionString("inquiry027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            Using con As New SqlClient.SqlConnection(cs)
                con.Open()
                Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            End Using
            Dim d = Today.ToString("yyyy-MM-dd")
            For Each stmt In {"INSERT INTO Categories (CategoryName) VALUES (N'Fruta')",
                              "INSERT INTO Customers (CompanyName, TaxNumber) VALUES (N'Cliente Uno', N'B12345678')",
                              "INSERT INTO Products (CategoryID, BarCode, UserCode, ProductName, Tax, UnitPrice, UnitsInStock, PricePurchase) VALUES (1, N'8400000000011', N'P001', N'Manzana', 21, 2.5, 97, 1)",
                              "INSERT INTO Products (CategoryID, BarCode, UserCode, ProductName, Tax, UnitPrice, UnitsInStock, PricePurchase) VALUES (1, N'8400000000028', N'P002', N'Pan', 10, 1.2, 96, 0.5)",
                              $"INSERT INTO Orders (EmployeeID, OrderDate, RequiredDate, Status, FacturaID, CustomerID, SubTotal, Receivd, Cash, VISA, TaxC, PriceBase) VALUES (1, '{d} 00:00:00.000', '{d} 10:00:00.000', N'已结账', 1, 2, 6.2, 6.2, 6.2, 0, 0.9587, 5.2413)",
                              $"INSERT INTO Orders (EmployeeID, OrderDate, RequiredDate, Status, FacturaID, CustomerID, SubTotal, Receivd, Cash, VISA, TaxC, PriceBase) VALUES (1, '{d} 00:00:00.000', '{d} 11:00:00.000', N'已结账', 0, 0, 3.6, 3.6, 0, 3.6, 0.3273, 3.2727)",
                              $"INSERT INTO Orders (EmployeeID, OrderDate, RequiredDate, Status, FacturaID, CustomerID, SubTotal, Receivd, Cash, VISA, TaxC, PriceBase) VALUES (1, '{d} 00:00:00.000', '{d} 12:00:00.000', N'已结账', 0, 0, 2.5, 2.5, 2.5, 0, 0.4339, 2.0661)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (1, 1, N'P001', N'Manzana', 21, 1, 2.5, 0.4339, 2.0661, 2, 0)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (1, 2, N'P002', N'Pan', 10, 0.5, 1.2, 0.1091, 1.0909, 1, 0)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (2, 2, N'P002', N'Pan', 10, 0.5, 1.2, 0.1091, 1.0909, 3, 0)",
                              "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, Tax, UnitPricePuchase, UnitPrice, TaxC, PriceBase, Quantity, Discount) VALUES (3, 1, N'P001', N'Manzana', 21, 1, 2.5, 0.4339, 2.0661, 1, 0)"}
                MsSQL.SQL_quiry1(stmt)
            Next
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "inquiry027"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs, Nothing, True)
        Assert.True(FormLogin.登录("admin", ""))
    End Sub

    ''' <summary>Runs 做 while a timer closes each modal window it opens; gives their texts.</summary>
    Private Shared Function 模态(做 As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                   seen.Add(f.Text & ":" & Convert.ToString(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)))
                                   Dim box = f
                                   box.BeginInvoke(New MethodInvoker(Sub() box.Close()))
                               Next
                           End Sub
        t.Start()
        Try
            做()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>The open and shown window of exactly type T (the test fails when there is none).</summary>
    Private Shared Function 已打开(Of T As Form)() As T
        Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.GetType() Is GetType(T))
        Assert.True(f IsNot Nothing AndAlso f.Visible, GetType(T).Name & " is not open")
        Return f
    End Function

    <Fact>
    Public Sub The_product_history_lists_the_sales_of_a_product_never_bought_without_a_division_box()
        Dim f As FormHistoryProduct = Nothing
        Dim boxes = 模态(Sub()
                           Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Inquiry_商品经营历程.PerformClick()
                           f = 已打开(Of FormHistoryProduct)()
                           f.TextBoxFind.Text = "Manzana"
                           f.ButtonFind.PerformClick()
                           Application.DoEvents()
                       End Sub)
        Try
            Assert.Empty(boxes)
            Assert.Equal({3, 1}, f.D_OrdersHistoryDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells(0).Value)).ToArray())
            Assert.Equal("3", f.LabelOC.Text)
        Finally
            f?.Close()
        End Try
    End Sub
    <Fact>
    Public Sub Expenses_and_incomes_are_recorded_in_their_own_categories_and_listed_with_their_totals()
        Dim 等 = Sub()
                    For i = 1 To 30
                        Application.DoEvents()
                        Threading.Thread.Sleep(10)
                    Next
                End Sub
        Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Inquiry_费用及收入.PerformClick()
        Dim f = 已打开(Of FinancialForm)()
        Try
            For Each entry In {(f.ButtonExpense, "Luz", "12.50", -12.5D), (f.ButtonIncome, "Alquiler", "30", 30D)}
                entry.Item1.PerformClick()
                Dim add = 已打开(Of FinancialAddForm)()
                add.ButtonAddName.PerformClick()
                Dim names = 已打开(Of FinancialNameForm)()
                names.ProjectTextBox.Text = entry.Item2
                names.ButtonAdd.PerformClick()
                names.Close()
                等()
                Assert.Equal(entry.Item2, add.ProjectComboBox.Text)
                add.ValueTextBox.Text = entry.Item3
                add.RemarkTextBox.Text = entry.Item2
                add.ButtonSave.PerformClick()
                等()
                Dim row = f.ExpenseIncomeDataGridView.Rows.Cast(Of DataGridViewRow)().Single()
                Assert.Equal({entry.Item2, entry.Item2}, {row.Cells("ProjectColumn").FormattedValue, row.Cells("RemarkColumn").Value})
                Assert.Equal(entry.Item4, CDec(row.Cells("ValueColumn").Value))
                Assert.Equal("合计: " & Format(entry.Item4, "0.00"), f.LabelTotal.Text)
            Next
            ' An amount left empty is not stored.
            f.ButtonIncome.PerformClick()
            Dim boxes = 模态(Sub() 已打开(Of FinancialAddForm)().ButtonSave.PerformClick())
            等()
            Assert.Contains(boxes, Function(b) b.Contains(":添加出错。" & vbCrLf & "Conversion from string """""))
            Assert.Equal(1, f.ExpenseIncomeDataGridView.Rows.Count)
            ' The entry stays open for another try; closing it gives the list back.
            已打开(Of FinancialAddForm)().Close()
            Assert.True(f.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_daily_report_gives_todays_sales_by_payment_and_its_tickets()
        Dim f = Global.My.MyProject.Forms.FormPDAReport
        f.Show()
        Try
            Dim 合计 = CType(f.DataGridView1.Rows(0).DataBoundItem, DataRowView)
            Assert.Equal(12.3D, CDec(合计("SubTotal")))
            Assert.Equal(8.7D, CDec(合计("Cash")))
            Assert.Equal(3.6D, CDec(合计("VISA")))
            Assert.Equal(3, f.DataGridViewMounth.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_advanced_report_with_all_sales_sums_every_ticket_by_category()
        tienda_Sql.App.ShowForm(GetType(FormReportAdvance))
        Dim f = 已打开(Of FormReportAdvance)()
        Try
            ' Invoices only at first (101); 全部 takes the tickets too. The box lies on the form.
            Assert.Equal(6.2D, CDec(f.Sales_by_CategoryDataGridView.Rows(0).Cells("GTotal").Value))
            Assert.True(f.CheckBoxAll.Visible AndAlso f.ClientRectangle.Contains(f.RectangleToClient(f.CheckBoxAll.RectangleToScreen(f.CheckBoxAll.ClientRectangle))))
            f.CheckBoxAll.Checked = True
            f.类别排行ToolStripMenuItem.PerformClick()
            Assert.Equal(12.3D, CDec(CType(f.Sales_by_CategoryDataGridView.Rows(0).DataBoundItem, DataRowView)("ProductSales")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_monthly_tax_report_lists_each_customers_invoices_with_his_tax_number()
        Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Inquiry_月报表带客户税号.PerformClick()
        Dim f = 已打开(Of FormReportMounthIvaDetalles)()
        Try
            f.ButtonFind.PerformClick()
            Dim r = CType(f.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("B12345678", r("TaxNumber"))
            Assert.Equal(5.2413D, CDec(r("Base")))
            Assert.Equal(0.9587D, CDec(r("IVA")))
            Assert.Equal(6.2D, CDec(r("Total")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_query_by_salesperson_lists_his_documents()
        Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Inquiry_按销售员查询.PerformClick()
        Dim f = 已打开(Of FormOrdersLstSelectByEmployee)()
        Try
            f.ComboBoxEmployee.SelectedValue = 1
            f.ButtonFind.PerformClick()
            Assert.Equal({1, 2, 3}, CType(f.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("OrderID"))).OrderBy(Function(i) i).ToArray())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Clearing_the_print_list_empties_the_queue_an_A4_task_stood_in()
        Dim fsql = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)().fsql
        ' The table the program's database upgrade makes.
        fsql.CodeFirst.SyncStructure(Of DORVOLIO.Models.Entity.TaskList)()
        fsql.Insert(Of DORVOLIO.Models.Entity.TaskList)().AppendData(New DORVOLIO.Models.Entity.TaskList With {.Task = "print=1", .Format = DORVOLIO.EnumsRes.PrintingQueue.打印发票}).ExecuteAffrows()
        ' As 清除打印列表 opens it, on the session's store (the menu's _state is set by its Load).
        Call New FormTaskList(fsql).Show()
        Dim f = 已打开(Of FormTaskList)()
        Try
            f.Refresh()
            Assert.Equal(1, f.dgv客户列表.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            f.Menu清除.PerformClick()
            Assert.Equal(0L, fsql.Select(Of DORVOLIO.Models.Entity.TaskList)().Count())
            Assert.Equal(0, f.dgv客户列表.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub A_settlements_search_of_dates_without_settlements_empties_the_grid()
        Dim fsql = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)().fsql
        fsql.CodeFirst.SyncStructure(GetType(DORVOLIO.Models.Entity.Settlements), GetType(DORVOLIO.Models.Entity.SalesRecord))
        fsql.Insert(New DORVOLIO.Models.Entity.Settlements With {.SettlementDate = Today, .EmployeeName = "Luis", .Arrears = 20D}).ExecuteAffrows()
        ' As the menu's btnFormSettlements opens it.
        Dim f = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormSettlements)()
        f.Show()
        Try
            f.TabControl1.SelectedIndex = 1
            Dim tab = f.UcOrmDgv2
            For Each day In {Today, Today.AddYears(-1)}
                tab.UcSelectDate1.DateTimePickerMonthF.Value = day
                tab.UcSelectDate1.DateTimePickerMonthF_end.Value = day
                tab.UcSelectDate1.btnSearch.PerformClick()
                Assert.Equal(If(day = Today, 1, 0), tab.dgv单据.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub A_connection_that_tests_well_can_be_applied()
        Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Config_多点数据连接.PerformClick()
        Dim f = 已打开(Of FormSQL_Muit)()
        Try
            f.RadioButton1.Checked = True
            f.TextBoxRemoteCon1.Text = "127.0.0.1,inquiry027," & _port
            f.ButtonTest.PerformClick()
            Assert.Contains("成功连接", f.TextBoxMsg.Text)
            Assert.True(f.ButtonSave.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub The_data_screen_lists_the_size_of_each_table()
        Global.My.MyProject.Forms.FormMainMenu.TSMenuItem_MM_Help_数据管理入口.PerformClick()
        Dim f = 已打开(Of FormSpaceInfo)()
        Try
            Dim orders = f.Tb_SpaceInfoTableDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, DataRowView)).Single(Function(r) Convert.ToString(r("name")) = "Orders")
            Assert.Equal("3", Convert.ToString(orders("rows")).Trim())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub A_user_made_on_the_users_screen_logs_in_with_his_fewer_rights()
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.TSMenuItem_MM_Config_身份管理.PerformClick()
        Dim f = 已打开(Of FormUsers)()
        Try
            f.ButtonAdd.PerformClick()
            Dim 新 = f.DataGridView1.Rows(f.DataGridView1.Rows.Count - 1)
            新.Cells("UserID").Value = "cajero"
            新.Cells("UserPW").Value = "123"
            新.Cells("OrderList").Value = True
            f.ButtonSave.PerformClick()
        Finally
            f.Close()
        End Try
        Assert.True(FormLogin.登录("cajero", "123"))
        menu.Rights()
        Assert.False(menu.TSMenuItem_MM_Config.Enabled)
        Assert.True(menu.TSMenuItem_MM_Orders_OrderList.Enabled)
        Assert.False(menu.TSMenuItem_MM_Inquiry_月报表.Enabled)
    End Sub

    <Fact>
    Public Sub The_settings_line_width_box_shows_and_keeps_PrnOneLineWords()
        Using f As New FormConfigOld
            f.Show()
            f.TabControl1.SelectedTab = f.TabPagePrint
            Assert.Equal(CDec(Global.My.MySettings.Default.PrnOneLineWords), f.TextBoxPrnOneLineWordsN.Value)
            Dim was = Global.My.MySettings.Default.PrnOneLineWords
            f.TextBoxPrnOneLineWordsN.Value = 44
            Assert.Equal("44", Global.My.MySettings.Default.PrnOneLineWords)
            Global.My.MySettings.Default.PrnOneLineWords = was
        End Using
    End Sub
    <Fact>
    Public Sub The_commission_report_2_totals_the_sales_and_writes_its_Excel_file()
        Dim gv = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
        Dim dir = Path.Combine(Path.GetTempPath(), "exp027-" & Guid.NewGuid().ToString("N"))
        gv.appSetting.AfterCheckoutExportPath = dir
        ' The setting that exports .xlsx to the export folder (without it a save dialog asks where).
        Dim xlsx = Global.My.MySettings.Default.Exp2Excel2007Plus
        Global.My.MySettings.Default.Exp2Excel2007Plus = True
        Dim f = Global.My.MyProject.Forms.FormEmployeeComisions3ed
        Try
            Dim boxes = 模态(Sub()
                               f.Show()
                               f.ButtonOrderMonthF.PerformClick()
                               Assert.Equal(12.3D, CDec(f._EmployeeCommissionGranTotalDataGridView.Rows(0).Cells("SubTotal").Value))
                               f.ButtonExp.PerformClick()
                               Application.DoEvents()
                           End Sub)
            Dim files = Directory.GetFiles(dir, "*.xlsx", SearchOption.AllDirectories)
            Assert.True(files.Length = 1, String.Join("|", boxes))
            Assert.Contains("总表", Path.GetFileName(files(0)))
        Finally
            f.Close()
            Global.My.MySettings.Default.Exp2Excel2007Plus = xlsx
            If Directory.Exists(dir) Then Directory.Delete(dir, True)
        End Try
    End Sub
End Class
