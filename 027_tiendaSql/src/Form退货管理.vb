' Loads a finished order by its code and lists its remaining lines in a left grid; clicking a row
' moves one unit at a time into a right grid of items to return, and clicking there moves it back.
' Both grids are bound to DataTables: DtOrg comes from the database and DtTaget is built locally.
' One shared click handler picks source and target by grid name and recomputes both totals after
' each move. Printing or paying turns DtTaget into a refund order with negated quantities, created
' once and rewritten on later calls through SQL_OrderID. Paying then finalises it through the
' payment dialog and reopens it for ticket printing.
Imports System.Data.SqlClient
Imports tienda_Sql.ModuleMain
Imports DORVOLIO
Imports DORVOLIO.vb
Imports DORVOLIO.Enums
Imports tienda_Sql.ClassPrintTicket
Imports DORVOLIO.Extensions
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class Form退货管理
  ''' <summary>
  ''' DgvOrg shows the loaded order's lines and DgvTaget the lines chosen for return; both are set
  ''' up by initGV at load time rather than in the designer.
  ''' </summary>
  Private DgvOrg, DgvTaget As DataGridView
  Private DtOrg As DataTable
  ''' <summary>
  ''' Every DtTaget column is String, so the arithmetic on its cells relies on late-bound conversion
  ''' of the text values.
  ''' </summary>
  Private DtTaget As New DataTable("DgvTaget")
  Public colorBtnBagth As String = "#FA6B45"
  Public colorBtn As String = "#FFFFFF"
  Dim ConnectionString As String = ModuleMain.ConPublic.ConnectionString
  ''' <summary>
  ''' Id of the refund order built from DtTaget; 0 means none has been created for the currently
  ''' loaded order.
  ''' </summary>
  Private SQL_OrderID As Integer = 0
  Protected _log As DORVOLIO.Services.POSLogService = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()
  ''' <summary>
  ''' Places the source grid in row 3 of TlpMain across two columns, then loads an order; the layout
  ''' suspended here is resumed inside 调入单据.
  ''' </summary>
  Private Sub FormSplitTicket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    TlpMain.SuspendLayout()
    DORVOLIO.ClassDGV.initGV(DgvOrg, "DgvOrg", True, New Point(16, 85), size:=New Size(430, 600), dpi:=dpirate, anchor:=CType((AnchorStyles.Top Or AnchorStyles.Left), AnchorStyles))
    AddHandler DgvOrg.CellClick, AddressOf DgvCellClick
    DgvOrg.Dock = DockStyle.Fill
    TlpMain.Controls.Add(DgvOrg, 0, 3)
    TlpMain.SetColumnSpan(DgvOrg, 2)
    调入单据()
  End Sub
  Private Sub 调入单据()
    ' The target grid and its table are created only on the first call; reloading through btnCode
    ' reuses them.
    If DgvTaget Is Nothing Then
      DORVOLIO.ClassDGV.initGV(DgvTaget, "DgvTaget", True, New Point(466, 85), size:=New Size(450, 600), dpi:=dpirate, anchor:=CType((AnchorStyles.Top Or AnchorStyles.Left), AnchorStyles))
      DgvTaget.Dock = DockStyle.Fill
      TlpMain.Controls.Add(DgvTaget, 2, 3)
      TlpMain.SetColumnSpan(DgvTaget, 2)
      AddHandler DgvTaget.CellClick, AddressOf DgvCellClick
      初始化DT(DtTaget, {"HideID", "Producto", "Cantidad", "Precio", "Dto%", "Suma"})
      DgvTaget.DataSource = DtTaget
      ' Hides column 0 when its header is HideID, since the expression is Not (header = "HideID").
      DgvTaget.Columns(0).Visible = (DgvTaget.Columns(0).HeaderText = "HideID") = False
      DgvTaget.Columns(1).Width = "300"
    End If
    TlpMain.ResumeLayout(False)
    TlpMain.PerformLayout()
    Dim OrderID As String = ""
    ' A cancelled or blank entry, or a code that yields no numeric OrderID, returns before any
    ' grid data changes.
    Dim StrCode As String = InputBox("Codigo")
    If String.IsNullOrWhiteSpace(StrCode) = False Then
      ' Doubles single quotes so the entered code stays inside the SQL string literal.
      Dim SafeCode As String = StrCode.Replace("'", "''")
      StrCode = ModuleMain.SQL_quiry1($"select OrderID from Orders where sn = '{SafeCode}'")
      If IsNumeric(StrCode) Then
        OrderID = StrCode
      Else
        Return
      End If
    Else
      Return
    End If
    ' Resetting here makes the next print or payment create a new refund order instead of
    ' rewriting the previous one.
    SQL_OrderID = 0
    ' Rows with the same product, price, discount and final price are merged by summing Quantity,
    ' and lines that net to zero are dropped; DATALENGTH sorts shorter codes first, so "9" comes
    ' before "10".
    Dim sql As String = $"SELECT UserCode AS HideID, ProductName AS Producto, CAST(SUM(Quantity) AS int) AS Cantidad, CAST(UnitPrice AS decimal(18, 2)) AS Precio, Discount as [Dto%] , CAST(PriceIncTax AS decimal(18, 2)) AS Suma
                                FROM    [Order Details]
                                WHERE  (OrderID = {OrderID})
                                GROUP BY UserCode, ProductName, UnitPrice, Discount, PriceIncTax
                                HAVING (SUM(Quantity) <> 0)
                                ORDER BY DATALENGTH(UserCode), HideID"
    DtOrg = ClassDGV.连接数据库(sql, ConnectionString)
    DgvOrg.DataSource = DtOrg
    LabelDate.Text = ModuleMain.SQL_quiry1($"select [RequiredDate] from orders where  OrderID={OrderID}")
    Dim SubTotal As Double = ModuleMain.SQL_quiry1($"select [SubTotal] from orders where  OrderID={OrderID}")
    LabelTotal.Text = FormatNumber(SubTotal, 2)
    LabelOrderID.Text = OrderID
    DgvOrg.Columns(0).Visible = (DgvOrg.Columns(0).HeaderText = "HideID") = False
    DgvOrg.Columns(1).Width = "300"


    Dim FieldName As String = IIf(My.Settings.Language = "", "", $"case when btnname_{My.Settings.Language} is null then btnname else btnname_{My.Settings.Language} end as ")


    btnPrn.BackColor = ColorTranslator.FromHtml(colorBtnBagth)
    btnPrn.ForeColor = ColorTranslator.FromHtml(colorBtn)
    btnPaydemo.BackColor = ColorTranslator.FromHtml(colorBtnBagth)
    btnPaydemo.ForeColor = ColorTranslator.FromHtml(colorBtn)
    btnClose.BackColor = ColorTranslator.FromHtml(colorBtnBagth)
    btnClose.ForeColor = ColorTranslator.FromHtml(colorBtn)
  End Sub
  Private Sub 初始化DT(dt As DataTable, ColumnName As String())
    For Each item In ColumnName
      dt.Columns.Add(item, Type.GetType("System.String"))
    Next
  End Sub
  Private Sub 初始化DGV(Dgv As DataGridView, ColumnName() As String)
    For Each item In ColumnName
      Dim TextBoxColumn As New DataGridViewTextBoxColumn
      TextBoxColumn.Name = item
      TextBoxColumn.HeaderText = item
      TextBoxColumn.Width = 100
      TextBoxColumn.Visible = item <> "HideID"
      Dgv.Columns.Add(TextBoxColumn)
    Next
    AddHandler Dgv.CellClick, AddressOf DgvCellClick
  End Sub
  ''' <summary>
  ''' Moves one unit per click. Example: a source row with Cantidad 3, Precio 10 and Dto% 20 drops
  ''' to 2 with Suma 16.00, and the target row gains one unit worth 8 (10 × 80 / 100).
  ''' </summary>
  Private Sub DgvCellClick(sender As Object, e As Object)
    Dim SenderDgv As DataGridView = sender
    ' Header clicks arrive with RowIndex -1 and are ignored.
    If TypeOf e Is DataGridViewCellEventArgs AndAlso CType(e, DataGridViewCellEventArgs).RowIndex < 0 Then Return
    Dim StrSelected As String = SenderDgv.Item(2, SenderDgv.CurrentRow.Index).Value
    ' Rows whose quantity is not numeric, such as an empty row, are ignored.
    If IsNumeric(StrSelected) = False Then Return
    Dim StrCode As String = SenderDgv.Item(0, SenderDgv.CurrentRow.Index).Value
    Dim StrName As String = SenderDgv.Item(1, SenderDgv.CurrentRow.Index).Value
    Dim StrPrice As String = SenderDgv.Item(3, SenderDgv.CurrentRow.Index).Value
    Dim StrDiscountRate As String = SenderDgv.Item(4, SenderDgv.CurrentRow.Index).Value
    Dim StrPriceIncTax As String = SenderDgv.Item(5, SenderDgv.CurrentRow.Index).Value

    Dim DtSender As DataTable = DtOrg
    Dim DtTarget As DataTable = DtTaget
    Select Case SenderDgv.Name
      Case "DgvOrg"
        DtSender = DtOrg
        DtTarget = DtTaget
      Case "DgvTaget"
        DtSender = DtTaget
        DtTarget = DtOrg
    End Select
    '数量减一
    Dim DrExistDtTarget As DataRow = 行存在(StrCode, StrPrice, StrDiscountRate, DtTarget)
    Dim SenderRow As DataRow = CType(SenderDgv.CurrentRow.DataBoundItem, DataRowView).Row
    Select Case StrSelected
      ' When the quantity is 1 the row is removed; otherwise it is decremented and Suma becomes
      ' price × qty × (100 − discount) / 100.
      Case 1
        DtSender.Rows.Remove(SenderRow)
      Case Else
        SenderRow(2) = StrSelected - 1
        SenderRow(5) = FormatNumber((StrPrice * SenderRow(2) * (100 - StrDiscountRate)) / 100, 2)
    End Select
    If DrExistDtTarget Is Nothing Then
      ' A new target row starts with quantity 1, and its Suma is the price of one unit after
      ' discount.
      DtTarget.Rows.Add(StrCode, StrName, 1, StrPrice, StrDiscountRate, StrPrice * (100 - StrDiscountRate) / 100)
    Else
      With DrExistDtTarget
        .Item(2) += 1
        DrExistDtTarget(5) = FormatNumber((StrPrice * DrExistDtTarget(2) * (100 - DrExistDtTarget(4))) / 100, 2)
      End With
    End If
    ' Totals are recomputed from quantity, price and discount, not read from the Suma column.
    Dim Total As Double = 计算合计(DtOrg)
    LabelTotal.Text = FormatNumber(Total, 2)
    Dim TotalTar As Double = 计算合计(DtTaget)
    LabelTotalTar.Text = FormatNumber(TotalTar, 2)
    ' Print and pay stay enabled only while DtTaget has rows.
    btnPaydemo.Enabled = DtTaget.Rows.Count > 0
    btnPrn.Enabled = btnPaydemo.Enabled
  End Sub
  ''' <summary>
  ''' Compares the price and discount as text, so the same amount written in two different ways does
  ''' not match and produces a separate row.
  ''' </summary>
  Private Function 行存在(code As String, price As String, discountRate As String, Dt As DataTable) As DataRow
    For Each dr As DataRow In Dt.Rows
      If dr(0) = code AndAlso CStr(dr(3)) = price AndAlso CStr(dr(4)) = discountRate Then
        Return dr
      End If
    Next
    Return Nothing
  End Function
  Private Function 数据存在(code As String, Dt As DataTable) As DataRow
    For Each dr As DataRow In Dt.Rows
      If dr(0) = code Then
        Return dr
      End If
    Next
    Return Nothing
  End Function
  ''' <summary>
  ''' Example: a row with qty 2, price 5 and discount 10 adds 2 × 5 × 90 / 100 = 9.
  ''' </summary>
  Private Function 计算合计(Dt As DataTable) As Double
    ' 定义在事件处理程序外面就成为了类的字段，可以在多个事件中访问（不推荐）
    ' 应该定义在事件处理程序里面（推荐）
    Dim Sum As Double
    For Each dr As DataRow In Dt.Rows
      Dim Qty = dr(2)
      ' 如果当前行是空行，则跳过空行
      If IsNumeric(Qty) = False Then Continue For
      Dim Price = dr(3)
      Dim DiscountRate = dr(4)
      Sum += (Qty * Price * (100 - DiscountRate)) / 100
    Next dr
    Sum = Sum
    Return Sum
  End Function

  Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
    MsgBox(sender.SelectedRows.Item(0).ToString)
  End Sub

  Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    ' Returning No lets the caller tell closing apart from a completed refund.
    DialogResult = DialogResult.No
    Close()
  End Sub

  ''' <summary>
  ''' The ticket is printed for the refund order that 生成临时分单1 has just created or rewritten.
  ''' </summary>
  Private Sub BtnPrn_Click(sender As Object, e As EventArgs) Handles btnPrn.Click
    生成临时分单1()
    printIt("", SQL_OrderID, "")
  End Sub
  ''' <summary>
  ''' The first call creates the refund order; later calls delete its detail rows and write them
  ''' again, so repeated printing or paying keeps one order matching DtTaget.
  ''' </summary>
  Private Function 生成临时分单1() As String
    '生成临时分单1
    Dim TotalTar As Double = 计算合计(DtTaget)
    If SQL_OrderID = 0 Then
      SQL_OrderID = ClassOrders.NewOrder("退单", "退单", "", Nothing)
    Else
      SQL_quiry1($"delete [Order Details] where OrderID={SQL_OrderID}", False, False)
    End If
    LabelTotalTar1.Text = SQL_OrderID
    ' InvariantCulture keeps a '.' decimal separator in the SQL text whatever the machine's
    ' locale.
    Dim sql As String = ($"update orders set subtotal={TotalTar.ToString(System.Globalization.CultureInfo.InvariantCulture)} where orderid={SQL_OrderID}")
    SQL_quiry1(sql, False, False)
    For Each item As DataRow In DtTaget.Rows
      Dim UserCode As String = item(0)
      ' Returned quantities are saved as negatives, so 2 units become -2.
      Dim Qty As Integer = -item(2)
      Dim Price As Double = item(3)
      Dim DiscountRate As Integer = item(4)
      DORVOLIO.vb.OrdersOld.SaveDetailsII(SQL_OrderID, UserCode, Qty, 0, 0, 0, True, Price, "", DiscountRate, "", "", "", False, False, False, "", "", "")
    Next
    Return SQL_OrderID
  End Function
  Private Sub BtnPaydemo_Click(sender As Object, e As EventArgs) Handles btnPaydemo.Click
    ' This local string shadows the field and carries the id into 結算.
    Dim SQL_OrderID As String = 生成临时分单1()
    结算(SQL_OrderID)
  End Sub
  ''' <summary>
  ''' Both grids and both buttons are disabled while the payment dialog is open.
  ''' </summary>
  Private Function 结算(SQL_OrderID As String) As Boolean
    ' Buttons and both grids are locked before the payment dialog and unlocked again unless
    ' the refund is paid.
    btnPaydemo.Enabled = False
    btnPrn.Enabled = btnPaydemo.Enabled
    DgvOrg.Enabled = False
    DgvTaget.Enabled = False
    ' If no payment option is checked, the defaults Cash and "Dinero." remain; Nopay sends empty
    ' strings.
    If FormBatchPay.ShowDialog = DialogResult.Yes Then
      Dim dollar_money As String = "Dinero."
      Dim StrPayType As String = "Cash"
      If FormBatchPay.RadioButtonCash.Checked Then
        dollar_money = "Dinero."
        StrPayType = "Cash"
      ElseIf FormBatchPay.RadioButtonVISA.Checked Then
        dollar_money = "VISA."
        StrPayType = "VISA"
      ElseIf FormBatchPay.RadioButtonOthers.Checked Then
        dollar_money = "Otros."
        StrPayType = "PayOthers"
      ElseIf FormBatchPay.RadioButtonBank.Checked Then
        dollar_money = "Prepago."
        StrPayType = "Bank"
      ElseIf FormBatchPay.RadioButtonNopay.Checked Then
        dollar_money = ""
        StrPayType = ""
      End If
      ' TaxType is 2 unless the Tax0 option is checked, in which case it is 4.
      Dim TaxType As Integer = 2
      If FormBatchPay.RadioButtonTax0.Checked Then
        TaxType = 4
      End If
      _log.sale(SQL_OrderID, $"{ModuleMain.PCNameAndUid}退单结帐:" + StrPayType + " TaxType:" & TaxType, 9999)
      Dim Order As New DORVOLIO.vb.OrdersOld(_log)
      Dim rv As String = Order.FinOrders(SQL_OrderID, True, FormBatchPay.RadioButtonAlbaran.Checked, StrPayType, dollar_money, TaxType, FormBatchPay.TextBoxPK.Text, My.Settings.OnExpVISA)
      ' When payment succeeds, the order form is closed and reopened on this order through
      ' Load_Order_ID and prints a ticket unless the order is locked; Finally clears Load_Order_ID
      ' even if this fails.
      If rv = "ok" Then
        btnPaydemo.Enabled = False
        Try
          FormOrders.Close()
          Load_Order_ID = CInt(SQL_OrderID)
          If ClassOrders.IsLockOrder(Load_Order_ID) = False Then
            FormOrders.Show()
            FormOrders.PrnTicket()
          End If
          Load_Order_ID = 0
        Catch ex As Exception
          MsgBox("打开单据失败 " & ex.Message)
        Finally
          Load_Order_ID = 0 '只操作一次
        End Try
        ' Setting the local id to "0" skips the re-enable block below, so the grids stay locked
        ' after a paid refund.
        SQL_OrderID = 0
      End If
    End If
    If SQL_OrderID <> "0" Then
      DgvOrg.Enabled = True
      DgvTaget.Enabled = True
      btnPaydemo.Enabled = DtTaget.Rows.Count > 0
      btnPrn.Enabled = btnPaydemo.Enabled
    End If
    ' Returns False on every path.
    Return False
  End Function

  Private Sub FormSplitTicket_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
    全局调试.Log("close")
  End Sub

  ''' <summary>
  ''' Loads another order into the source grid while the target grid and its table are kept.
  ''' </summary>
  Private Sub btnCode_Click(sender As Object, e As EventArgs) Handles btnCode.Click
    调入单据()
  End Sub
End Class
End Namespace
