Imports System.Data.SqlClient
Imports DORVOLIO.vb

Namespace tienda_Sql
Partial Public Class FormCustomer

    ' The column switches of 显示列: the grid column, the check mark and, where the program keeps
    ' one, the setting (CustomerList_*), as FormOrdersList does with its columns.
    Private Sub 显示列切换(item As ToolStripMenuItem, columnName As String)
        item.Checked = Not item.Checked
        CustomersDataGridView.Columns(columnName).Visible = item.Checked
    End Sub

    Private Sub 客户编号ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 客户编号ToolStripMenuItem.Click
        显示列切换(客户编号ToolStripMenuItem, "CustomerID")
        My.Settings.CustomerList_ID = 客户编号ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 联系人ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联系人ToolStripMenuItem.Click
        显示列切换(联系人ToolStripMenuItem, "ContactName")
        My.Settings.CustomerList_Contac = 联系人ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 账户状况ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 账户状况ToolStripMenuItem.Click
        显示列切换(账户状况ToolStripMenuItem, "Account_Status")
        My.Settings.CustomerList_PaymentState = 账户状况ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 消费合计ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 消费合计ToolStripMenuItem.Click
        显示列切换(消费合计ToolStripMenuItem, "ConsumerOnOrder")
        My.Settings.CustomerList_BuyTotal = 消费合计ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 已付款ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 已付款ToolStripMenuItem.Click
        显示列切换(已付款ToolStripMenuItem, "Prepaid")
        My.Settings.CustomerList_Paid = 已付款ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 最后消费日期ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 最后消费日期ToolStripMenuItem.Click
        显示列切换(最后消费日期ToolStripMenuItem, "LastPurchaseDate")
        My.Settings.CustomerList_LastBuyDate = 最后消费日期ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub VIPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VIPToolStripMenuItem.Click
        显示列切换(VIPToolStripMenuItem, "VIPIDCol")
        My.Settings.CustomerList_VIP = VIPToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 税号ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 税号ToolStripMenuItem.Click
        显示列切换(税号ToolStripMenuItem, "TaxNumber")
        My.Settings.CustomerList_NIF = 税号ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 地址ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 地址ToolStripMenuItem.Click
        显示列切换(地址ToolStripMenuItem, "Address")
        My.Settings.CustomerList_Adress = 地址ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 城市ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 城市ToolStripMenuItem.Click
        显示列切换(城市ToolStripMenuItem, "City")
        My.Settings.CustomerList_City = 城市ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 地区ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 地区ToolStripMenuItem.Click
        显示列切换(地区ToolStripMenuItem, "Region")
        My.Settings.CustomerList_Region = 地区ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 邮编ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 邮编ToolStripMenuItem.Click
        显示列切换(邮编ToolStripMenuItem, "PostalCode")
        My.Settings.CustomerList_PostCode = 邮编ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 显示默认价格ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示默认价格ToolStripMenuItem.Click
        显示列切换(显示默认价格ToolStripMenuItem, "PriceType")
    End Sub

    Private Sub 折扣ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 折扣ToolStripMenuItem.Click
        显示列切换(折扣ToolStripMenuItem, "Discount")
    End Sub

    Private Sub ConsumerOnPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsumerOnPurchaseToolStripMenuItem.Click
        显示列切换(ConsumerOnPurchaseToolStripMenuItem, "ConsumerOnPurchase")
    End Sub

    Private Sub 生日ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 生日ToolStripMenuItem.Click
        显示列切换(生日ToolStripMenuItem, "Birthday")
    End Sub

    Private Sub EmailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmailToolStripMenuItem.Click
        显示列切换(EmailToolStripMenuItem, "email")
    End Sub

    Private Sub 销售员ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles 销售员ToolStripMenuItem2.Click
        显示列切换(销售员ToolStripMenuItem2, "Salesman")
    End Sub

    Private Sub 备注ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 备注ToolStripMenuItem.Click
        显示列切换(备注ToolStripMenuItem, "Remark")
    End Sub

    Private Sub 显示列ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示列ToolStripMenuItem.Click
        显示列ToolStripMenuItem.ShowDropDown()
    End Sub

    Private Sub ToolStripButtonConfig_Click(sender As Object, e As EventArgs) Handles ToolStripButtonConfig.Click
        ToolStripButtonConfig.ShowDropDown()
    End Sub

    Private Sub SmartFillToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SmartFillToolStripMenuItem.Click
        SmartFillToolStripMenuItem.Checked = Not My.Settings.CustomerSmartFill
        My.Settings.CustomerSmartFill = SmartFillToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    ' The lists below filter the customers the way 会员生日表ToolStripMenuItem1 does: the form's
    ' query (sqlOrg0) with a WHERE of its own.

    ''' <summary>
    ''' The customers with documents not fully paid (as FormCustomerPay counts them: SubTotal
    ''' other than Receivd, closed: a sale checked out unpaid is stored 已结账 with Receivd 0).
    ''' </summary>
    Private Sub 欠款客户ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 欠款客户ToolStripMenuItem.Click
        Try
            FillOrders(sqlOrg0 & " WHERE CustomerID IN (SELECT CustomerID FROM Orders WHERE SubTotal <> ISNULL(Receivd, 0) AND Status = N'已结账') ORDER BY CompanyName")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The customers whose invoices of this year add up to 3000 or more (the declaration limit).
    ''' </summary>
    Private Sub 查询发票金额3000ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询发票金额3000ToolStripMenuItem.Click
        Try
            FillOrders(sqlOrg0 & " WHERE CustomerID IN (SELECT CustomerID FROM Orders WHERE ISNULL(FacturaID, '') <> '' AND YEAR(OrderDate) = YEAR(GETDATE()) GROUP BY CustomerID HAVING SUM(SubTotal) >= 3000) ORDER BY CompanyName")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 查询本年消费总计ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询本年消费总计ToolStripMenuItem.Click
        Try
            FillOrders(sqlOrg0 & " WHERE CustomerID IN (SELECT CustomerID FROM Orders WHERE YEAR(OrderDate) = YEAR(GETDATE())) ORDER BY CompanyName")
            CustomersDataGridView.Columns("ConsumerOnOrderThisYear").Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 新窗口打开本年消费总计ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新窗口打开本年消费总计ToolStripMenuItem.Click
        FormCustomerSum.Show()
    End Sub

    Private Sub VIP列表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VIP列表ToolStripMenuItem.Click
        Try
            FillOrders(sqlOrg0 & " WHERE (VIPID IS NOT NULL) AND (VIPID <> '') ORDER BY VIPID, CompanyName")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The card holders whose birthday falls in this month (会员生日表ToolStripMenuItem1 lists all).
    ''' </summary>
    Private Sub 会员生日表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 会员生日表ToolStripMenuItem.Click
        Try
            FillOrders(sqlOrg0 & " WHERE (VIPID IS NOT NULL) AND (VIPID <> '') AND MONTH(Birthday) = MONTH(GETDATE()) ORDER BY DAY(Birthday), CompanyName")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 经营历程流水账ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 经营历程流水账ToolStripMenuItem.Click
        Try
            My.Forms.FormPayMode.Show()
            My.Forms.FormPayMode.load_cid(CInt(CustomersDataGridView.Rows(CustomersDataGridView.CurrentCell.RowIndex).Cells("CustomerID").Value))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 使用PUNTOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用PUNTOToolStripMenuItem.Click
        FormCusPuntoReport.Show()
    End Sub

    ' The grid shows the customers that sql selects (sqlOrg0 with a WHERE of its own, or alone).
    Private Sub FillOrders(sql As String, ParamArray parameters As SqlParameter())
        JalvitiaDataSet.Customers.Clear()
        Using da As New SqlDataAdapter(sql, ConPublic.ConnectionString)
            da.SelectCommand.Parameters.AddRange(parameters)
            da.Fill(JalvitiaDataSet.Customers)
        End Using
    End Sub

    Private Sub FormCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillOrders(sqlOrg0 & " ORDER BY CompanyName")
    End Sub

    ''' <summary>The customers whose name, phone, tax number or card holds the text of the find box.</summary>
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        FillOrders(sqlOrg0 & " WHERE CompanyName LIKE @Find OR Phone LIKE @Find OR TaxNumber LIKE @Find OR VIPID LIKE @Find ORDER BY CompanyName", New SqlParameter("@Find", "%" & TextBoxFind.Text.Trim() & "%"))
    End Sub

    ''' <summary>
    ''' The details screen of a customer (Edit_CustomerID), or of a new one for 0; the list is read
    ''' again when it closes.
    ''' </summary>
    Private Sub 客户资料(customerID As Integer)
        Dim form As New FormCustomerDetails With {.Edit_CustomerID = customerID}
        AddHandler form.FormClosed, Sub() FillOrders(sqlOrg0 & " ORDER BY CompanyName")
        form.Show()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        客户资料(0)
    End Sub

    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        If CustomersDataGridView.CurrentRow IsNot Nothing Then 客户资料(CInt(CustomersDataGridView.CurrentRow.Cells("CustomerID").Value))
    End Sub

    ''' <summary>The VIP card of the customer picked, as the details screen shows it (FormCusVIP).</summary>
    Private Sub ToolStripButtonVIP_Click(sender As Object, e As EventArgs) Handles ToolStripButtonVIP.Click
        If CustomersDataGridView.CurrentRow Is Nothing Then Exit Sub
        CustomerVIP = CustomersDataGridView.CurrentRow.Cells("VIPIDCol").Value & ""
        FormCusVIP.Show()
    End Sub

    ''' <summary>
    ''' A double-click or Enter on a customer: opened as a dialog (the sale, 客户消费趋势), the list
    ''' hands the customer back with Yes; else the customer's details open.
    ''' </summary>
    Private Sub CustomersDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles CustomersDataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then 选择客户()
    End Sub

    Private Sub CustomersDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles CustomersDataGridView.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        e.Handled = True
        选择客户()
    End Sub

    Private Sub 选择客户()
        Dim row = CustomersDataGridView.CurrentRow
        If row Is Nothing Then Exit Sub
        If Not Modal Then
            ToolStripButtonEdit.PerformClick()
            Exit Sub
        End If
        id_from_Customer_list = CInt(row.Cells("CustomerID").Value)
        Name_from_Customer_list = row.Cells("CompanyName").Value & ""
        AttcTax = (row.Cells("AttachTax").Value & "") = "True"
        ' A customer whose tax type was never set sells at the shop's (DefaultTaxType).
        Tax_Type = If(row.Cells("TaxType").Value & "" = "", My.Settings.DefaultTaxType, CInt(Val(row.Cells("TaxType").Value & "")))
        VIPID = row.Cells("VIPIDCol").Value & ""
        DialogResult = DialogResult.Yes
    End Sub

    ' Batch settings: the value asked for goes to every selected customer.
    Private Sub 批量设置(column As String, prompt As String)
        Dim v = InputBox(prompt)
        If v.Length = 0 OrElse Not IsNumeric(v) Then Exit Sub
        For Each row As DataGridViewRow In CustomersDataGridView.SelectedRows
            MsSQL.GetDataSet("UPDATE Customers SET " & column & " = @v WHERE CustomerID = @id", MsSQL.ConnectionString,
                             {New SqlParameter("@v", CInt(v)), New SqlParameter("@id", row.Cells("CustomerID").Value)})
        Next
        FillOrders(sqlOrg0)
    End Sub

    Private Sub 销售员ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 销售员ToolStripMenuItem.Click, 销售员ToolStripMenuItem1.Click
        批量设置("EmployeeID", "销售员 ID")
    End Sub

    Private Sub 付款天数ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 付款天数ToolStripMenuItem.Click, 付款天数ToolStripMenuItem1.Click
        批量设置("PayDays", "付款天数")
    End Sub

    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, CustomersDataGridView, "客户列表- " & Now, 1, False, False, False, False, "", Nothing)
    End Sub

    ' The two timers (200 ms, started by no code of this form) refresh the list once when they
    ' fire: after the points (PUNTO) and after the automatic application of a change.
    Private Sub TimerPunto_Tick(sender As Object, e As EventArgs) Handles TimerPunto.Tick
        TimerPunto.Stop()
        FillOrders(sqlOrg0)
    End Sub

    Private Sub TimerAutApp_Tick(sender As Object, e As EventArgs) Handles TimerAutApp.Tick
        TimerAutApp.Stop()
        FillOrders(sqlOrg0)
    End Sub

End Class
End Namespace
