' Reads tab-separated product lines from the clipboard, or from text passed to 接收数据, into
' ProductsDataGridView and sends them to the remote database of the row selected in
' RemoteStrsDataGridView. A connect step (发送数据到远程, testconnect_Slient or the 连接 menu) builds a
' connection string and opens the shared con远程, setting SQLOK. pasete then upserts each product
' remotely and looks up its remote ProductID. save_orders inserts a Purchase header and writes the
' new ID into OrderIDTextBox, and SaveSql replaces the Purchase Details rows for that ID, so the
' order must stay header first, details second. In silent mode the whole chain runs on mythread1,
' started from Load or the test button.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormRemoteSentDiaoBo
  Public id_from_nemu As String
  ''' <summary>
  ''' Running totals that Orders_Ptotal resets and rebuilds from the grid each time it runs, then
  ''' shows in the total labels.
  ''' </summary>
  Dim total_Quantity As Decimal
  Dim total_price As Decimal
  Dim total_discunt As Decimal
  Dim total_TextBoxProfits As Decimal
  Dim TaxTotal As Decimal
  Dim Total As Decimal
  Dim BaseTotal As Decimal
  ''' <summary>
  ''' Set True by each connect routine after a successful Open and never set back to False in this
  ''' form. save_orders inserts the header only while it is True, and SaveSql exits when it is
  ''' False.
  ''' </summary>
  Dim SQLOK As Boolean = False
  ''' <summary>
  ''' One connection shared by every step. Each step opens it and closes it when done, and the
  ''' connect routines replace its connection string only when the newly built string differs.
  ''' </summary>
  Dim con远程 As New SqlConnection
  ''' <summary>
  ''' Text handed in through 接收数据 or copied from the clipboard. pasete reads it only when the
  ''' clipboard holds no text, and empties it after use.
  ''' </summary>
  Dim 数据 As String
  Dim mythread0 As Threading.Thread
  ''' <summary>
  ''' Background thread that runs 发送数据到远程 or testconnect_Slient. The worker and FormClosing abort it
  ''' when they finish or fail.
  ''' </summary>
  Dim mythread1 As Threading.Thread
  ''' <summary>
  ''' Set during the Load scan to the Name1 value of each row in turn, and compared with
  ''' FormOrders.LabelCustomer.Text.
  ''' </summary>
  Dim ddnsname As String
  ''' <summary>
  ''' Local order number received through 接收数据. It is used only as the key for _log.sale entries.
  ''' </summary>
  Dim OrderID本地 As Int32
  Friend _log As DORVOLIO.Services.POSLogService
  '启动 开始
  Sub New()
    ' Resolved before InitializeComponent, so the logger exists before any designer-driven event
    ' can fire. GetRequiredService throws if the service is not registered.
    _log = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()

    ' 此调用是设计器所必需的。
    InitializeComponent()

    ' 在 InitializeComponent() 调用之后添加任何初始化。

  End Sub

  ''' <summary>
  ''' Stores the local order number and the raw tab-separated text. pasete falls back to this text
  ''' when the clipboard has no text.
  ''' </summary>
  Public Sub 接收数据(_OrderID As Int32, _数据 As String)
    OrderID本地 = _OrderID
    数据 = _数据
  End Sub
  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonTestConnect.Click
    ' The button stays disabled until the worker re-enables it, which happens only on the paths
    ' that build a new connection or fail.
    ButtonTestConnect.Enabled = False
    Try
      ' Clipboard text, when present, overrides any text passed earlier through 接收数据.
      If My.Computer.Clipboard.ContainsText Then 数据 = My.Computer.Clipboard.GetText()

      mythread1 = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf 发送数据到远程))
      mythread1.Start()
    Catch ex As Exception
      If mythread1 IsNot Nothing Then
        If mythread1.IsAlive Then
          mythread1.Abort()
        End If
      End If
    End Try
  End Sub

  Private Sub testconnect_Slient()
    Dim sqlstr As String
    Dim str_name As String
    Me.Cursor = Cursors.WaitCursor
    Dim _因特网地址 As Boolean = False
    Try
      ' Tries to read the internet-address flag from ddnsname; a failed conversion leaves it
      ' False.
      _因特网地址 = CBool(ddnsname)
    Catch ex As Exception
    End Try
    ' Reads from the grid's current (selected) row. A missing cell value throws here, and nothing
    ' in this method catches it.
    sqlstr = Me.RemoteStrsDataGridView.CurrentRow.Cells("SQL1").Value.ToString.Trim(" ")
    str_name = Me.RemoteStrsDataGridView.CurrentRow.Cells("Name1").Value.ToString.Trim(" ")
    ' The literal "ERROR" is the only return value treated as failure.
    Dim constr As String = Exp_sql_ConnectionString(_因特网地址, sqlstr, str_name, My.Settings.RemotePort, True)
    If constr <> "ERROR" Then
      ' When the string matches the one already set, no reconnect happens, and SQLOK and the menu
      ' state keep their earlier values.
      If constr <> con远程.ConnectionString Then
        If con远程.State <> ConnectionState.Closed Then con远程.Close()
        con远程.ConnectionString = constr
        Try
          con远程.Open()
          SQLOK = True
          获取数据ToolStripMenuItem.Enabled = True
          ButtonTestConnect.Enabled = True
        Catch ex As Exception
          ButtonTestConnect.Enabled = True
          MsgBox("添加订单遇到错误,请检查远端主机是否连线.")
          TextBoxMsg.Text = Now & " [" & str_name & "]　连接错误 " & ex.Message
          Me.Cursor = Cursors.Arrow
          ' On connection failure the worker shows the message, restores the cursor, then aborts
          ' mythread1, ending the run before any data is sent.
          If mythread1 IsNot Nothing Then
            If mythread1.IsAlive Then
              mythread1.Abort()
            End If
          End If
          Exit Sub
        End Try
      End If
    Else
      ButtonTestConnect.Enabled = True
      ' Replace removes the text of Now.Date followed by a space wherever it occurs in
      ' Now.ToString before the status text is composed.
      TextBoxMsg.Text = Now.ToString.Replace(Now.Date & " ", "") & "[" & str_name & "]　出现故障 "
      Me.Cursor = Cursors.Arrow
      If mythread1 IsNot Nothing Then
        If mythread1.IsAlive Then
          mythread1.Abort()
        End If
      End If
      Exit Sub
    End If
    ' SaveSql disables the grid after sending an order. Connecting again re-enables it and clears
    ' it so a new batch can be loaded.
    If ProductsDataGridView.Enabled = False Then
      ProductsDataGridView.Enabled = True
      ProductsDataGridView.Rows.Clear()
    End If
    ' Silent mode runs the full chain without user clicks: parse and sync products, insert the
    ' header, insert the details, then clear the grid.
    If My.Settings.RemoteSlientMode = True Then
      pasete()'粘贴数据
      获取数据ToolStripMenuItem.Enabled = False
      生成远程订单ToolStripMenuItem.Enabled = False
      save_orders()'需要提交到远端，保存订单主表
      SaveSql()'需要提交到远端，保存订单详细
      Me.ProductsDataGridView.Rows.Clear()
      If ordersIsRun Then
        ' By this point OrderIDTextBox holds the remote Purchase ID that save_orders wrote, so the
        ' remark names the remote document before the form closes.
        ordersremark = vbCrLf + "本单据生成商店【" & Me.Label3.Text & "】的远端订单,单据编号: " & Me.OrderIDTextBox.Text
        Me.Close()
      End If
    End If
    Me.Cursor = Cursors.Arrow
    ' Reached on success; the worker ends itself the same way the failure branches do.
    If mythread1 IsNot Nothing Then
      If mythread1.IsAlive Then
        mythread1.Abort()
      End If
    End If
  End Sub
  ''' <summary>
  ''' Same flow as testconnect_Slient, except that the internet-address flag comes from the selected
  ''' row's DDNS1 cell. It is started by the test button.
  ''' </summary>
  Private Sub 发送数据到远程()
    Dim sqlstr As String
    Dim str_name As String
    Me.Cursor = Cursors.WaitCursor
    Dim _因特网地址 As Boolean = False
    Try
      ' DBNull or an unconvertible cell throws inside the Try and leaves the flag False.
      _因特网地址 = CBool(Me.RemoteStrsDataGridView.CurrentRow.Cells("DDNS1").Value)
    Catch ex As Exception
    End Try
    sqlstr = Me.RemoteStrsDataGridView.CurrentRow.Cells("SQL1").Value.ToString.Trim(" ")
    str_name = Me.RemoteStrsDataGridView.CurrentRow.Cells("Name1").Value.ToString.Trim(" ")
    Dim constr As String = Exp_sql_ConnectionString(_因特网地址, sqlstr, str_name, My.Settings.RemotePort, True)
    If constr <> "ERROR" Then
      If constr <> con远程.ConnectionString Then
        If con远程.State <> ConnectionState.Closed Then con远程.Close()
        con远程.ConnectionString = constr
        Try
          con远程.Open()
          SQLOK = True
          获取数据ToolStripMenuItem.Enabled = True
          ButtonTestConnect.Enabled = True
        Catch ex As Exception
          ButtonTestConnect.Enabled = True
          MsgBox("添加订单遇到错误,请检查远端主机是否连线.")
          TextBoxMsg.Text = Now & " [" & str_name & "]　连接错误 " & ex.Message
          Me.Cursor = Cursors.Arrow
          If mythread1 IsNot Nothing Then
            If mythread1.IsAlive Then
              mythread1.Abort()
            End If
          End If
          Exit Sub
        End Try
      End If
    Else
      ButtonTestConnect.Enabled = True
      TextBoxMsg.Text = Now.ToString.Replace(Now.Date & " ", "") & "[" & str_name & "]　出现故障 "
      Me.Cursor = Cursors.Arrow
      If mythread1 IsNot Nothing Then
        If mythread1.IsAlive Then
          mythread1.Abort()
        End If
      End If
      Exit Sub
    End If
    If ProductsDataGridView.Enabled = False Then
      ProductsDataGridView.Enabled = True
      ProductsDataGridView.Rows.Clear()
    End If
    If My.Settings.RemoteSlientMode = True Then
      pasete()'粘贴数据
      获取数据ToolStripMenuItem.Enabled = False
      生成远程订单ToolStripMenuItem.Enabled = False
      save_orders()'需要提交到远端，保存订单主表
      SaveSql()'需要提交到远端，保存订单详细
      Me.ProductsDataGridView.Rows.Clear()
      If ordersIsRun Then
        ordersremark = vbCrLf + "本单据生成商店【" & Me.Label3.Text & "】的远端订单,单据编号: " & Me.OrderIDTextBox.Text
        Me.Close()
      End If
    End If
    Me.Cursor = Cursors.Arrow
    If mythread1 IsNot Nothing Then
      If mythread1.IsAlive Then
        mythread1.Abort()
      End If
    End If
  End Sub
  Private Sub save_orders()
    Try
      ' The grid keeps a blank new-row at the end, so a RowCount of 1 means no data rows.
      If Me.ProductsDataGridView.RowCount <= 1 Then Exit Sub
      Try
        ' Open throws if the connection is already open; the empty handler lets that case
        ' continue.
        con远程.Open()
      Catch ex As Exception
      End Try
      Dim cmd_update_orders As SqlClient.SqlCommand = New SqlClient.SqlCommand
      Try
        cmd_update_orders.Connection = con远程
        cmd_update_orders.CommandTimeout = 600000
        ' With this setting on, the pre-barcode rows keyed by the number still in OrderIDTextBox
        ' are marked sold with today's date. This runs before the header insert overwrites that
        ' box.
        If My.Settings.PuchaseInputPreBarcode Then
          Dim sta As String = "服务中"
          cmd_update_orders.CommandText = "UPDATE PuechasePreBarcode SET [ShelfLifeDate]= " & Today & " ,[Sale]='True' WHERE  OrderID= " & Me.OrderIDTextBox.Text
          cmd_update_orders.ExecuteNonQuery()
        End If
      Catch ex As Exception
      End Try
      Try
        Dim SupplierID As Integer = 1
        Dim EmployeeID As Integer = Convert.ToInt32(当前用户.EmployeeID)
        Dim OrderDate As String
        Dim Final As Integer = 0
        Dim Status As Integer = 0
        Dim SubTotal As Decimal = 0
        Dim ShipDate As String
        Dim Remark As String
        Dim StoreID As String
        Dim Freight As String
        Try
          ' The subtotal comes from the label that Orders_Ptotal fills. Text that fails to parse
          ' leaves 0.
          SubTotal = Convert.ToDecimal(Me.SubtotalLabel1.Text)
        Catch ex As Exception
        End Try
        Dim str_subtotal As String = SubTotal.ToString
        Try
          ' The value is concatenated into SQL as a literal, so a comma decimal separator becomes
          ' a dot, for example "12,50" becomes "12.50".
          str_subtotal = SubTotal.ToString.Replace(",", ".")
        Catch ex As Exception
        End Try
        OrderDate = Now.ToString
        ShipDate = Now.ToString
        Try
          ' The "d" format gives the day without a leading zero.
          OrderDate = Format(Now, "yyyy-MM-d")
          ShipDate = Format(Now(), "yyyy-MM-d H:mm")
        Catch ex As Exception
        End Try
        StoreID = "打单机器名"
        Freight = "0"
        Dim StatusP As String = "服务中"
        Dim Remark_title As String = "远程调拨单 " & 当前用户.Username & "  " & Now & ".来源: [" & Environment.MachineName & "]" & 当前用户.UidPublic & ",流水号 " & Me.OrderIDTextBox.Text
        Dim CustomerID As String = "Cash"
        cmd_update_orders.Connection = con远程
        cmd_update_orders.CommandTimeout = 600000
        ' The batch ends with select scope_identity(), so ExecuteScalar returns the identity of
        ' the new Purchase row. CInt converts it.
        If SQLOK Then
          ' Column Final receives Freight ("0"), Status receives StatusP, and the remark is passed
          ' as a parameter.
          cmd_update_orders.CommandText = "INSERT INTO [Purchase] ([SupplierID], [EmployeeID], [OrderDate],  [Final], [Status], [SubTotal] , [Remark],TaxInclude) VALUES ( " & SupplierID & "," & EmployeeID & ",N'" & OrderDate & "',N'" & Freight & "',N'" & StatusP & "'," & str_subtotal & ",@Remark,1); select scope_identity()"
          cmd_update_orders.Parameters.AddWithValue("@Remark", Remark_title)
          Dim OrderID As Integer = CInt(cmd_update_orders.ExecuteScalar)
          全局调试.Log("PurchaseID: " & OrderID, "", DORVOLIO.Enums.调试级别.基础)
          ' SaveSql reads this box as the detail key, so it must run after this line has replaced
          ' the local number with the remote ID.
          Me.OrderIDTextBox.Text = OrderID.ToString
          ' Logs the remote document number against the local order, with the subtotal as the
          ' amount.
          _log.sale(OrderID本地, PCNameAndUid() & "本单据生成商店【" & Me.Label3.Text & "】的远端订单,单据编号: " & Me.OrderIDTextBox.Text, SubTotal)
        End If
      Catch ex As Exception
        ' The failed SQL text is appended to the message so the statement can be inspected.
        Me.TextBoxMsg.Text = "err sql save main" & ex.Message & cmd_update_orders.CommandText
      End Try

      con远程.Close()
    Catch ex As Exception
      ' Failures outside the inner handlers are logged against the local order and reported in a
      ' message box.
      _log.sale(OrderID本地, PCNameAndUid() & "本单据生成商店【" & Me.Label3.Text & "】的远端订单遇到错误,请检查远端主机是否连线." & ex.Message, 99)
      MsgBox("添加远端订单遇到错误,请检查远端主机是否连线." & ex.Message)
    End Try
  End Sub

  Private Sub SaveSql()
    Try
      ' Needs data rows and a connection that opened successfully at least once.
      If (Me.ProductsDataGridView.RowCount <= 1) Or Not SQLOK Then Exit Sub
      Me.ProgressBar1.Visible = True
      ' The maximum equals the loop's last index, RowCount - 2, because the final grid row is the
      ' blank new-row.
      Me.ProgressBar1.Maximum = Me.ProductsDataGridView.RowCount - 2
      Try
        con远程.Open()
      Catch ex As Exception
      End Try
      Dim cmd_update_orders As SqlClient.SqlCommand = New SqlClient.SqlCommand
      '商品信息
      Dim CustomerID As String = ""
      Dim ProductID As String = ""
      Dim errproducrid As String = ""
      Dim OrderID As String = "0"
      Dim ProductIDint As Integer = 1
      Dim ProductName As String = ""
      Dim BarCode As String = ""
      Dim StoreID_x As String = ""
      ' These variables are declared once before the loop. A value whose read fails or is skipped
      ' keeps what the previous row set.
      Dim CustomerPrice, UnitPrice, UnitPrice2 As Decimal
      Dim Discount As Integer = 0
      Dim Quantity As Decimal = 1
      Dim tax As Decimal = 0
      Dim total_TextBoxProfits As Decimal = 0
      Dim QuantityPerUnit As Integer = 1
      Dim Bultos As Integer = 1
      Dim QuantityPerUnit2nd As Integer = 1
      Dim Bultos2nd As Integer = 1
      OrderID = Me.OrderIDTextBox.Text
      cmd_update_orders.Connection = con远程
      cmd_update_orders.CommandTimeout = 600000
      '清空订单数据
      Dim OrderIDint As Integer = Convert.ToInt32(OrderID)
      ' Existing details for this ID are deleted first, so running SaveSql again replaces the
      ' lines instead of duplicating them.
      cmd_update_orders.CommandText = "DELETE FROM [Purchase Details]  WHERE ( OrderID = @OrderID)"
      cmd_update_orders.Parameters.Clear()
      cmd_update_orders.Parameters.AddWithValue("@OrderID", OrderIDint)
      cmd_update_orders.ExecuteNonQuery()
      Dim Text_back As String = Me.Text
      ' Inserts are collected first and executed after the loop, so rows that fail to parse only
      ' add to errproducrid and do not interrupt the batch.
      Dim detailCommands As New List(Of SqlCommand)
      For i = 0 To Me.ProductsDataGridView.RowCount - 2
        Try
          ' Progress example: with RowCount 11 the loop runs i = 0..9 over a divisor of 9, so i =
          ' 3 gives 33 and i = 9 gives 100. With RowCount 2 the divisor is 0, the conversion
          ' throws, and the title is left unchanged.
          Me.Text = "订单" & Convert.ToInt64(i / (Me.ProductsDataGridView.RowCount - 2) * 100) & "%"
        Catch ex As Exception
        End Try
        Me.ProgressBar1.Value = i
        ' This read sits outside the per-row Try. An unconvertible ProductID ends SaveSql through
        ' the outer handler before any collected insert runs.
        ProductIDint = Convert.ToInt32(Me.ProductsDataGridView.Rows(i).Cells("ProductID").Value) '在程序中,企业这个字段断不能为空.
        Try
          ' A Nothing value makes ToString throw, so the user code becomes the barcode.
          BarCode = Me.ProductsDataGridView.Rows(i).Cells("BarCode").Value.ToString
        Catch ex As Exception
          BarCode = Me.ProductsDataGridView.Rows(i).Cells("UserCode").Value.ToString
        End Try
        ProductID = Me.ProductsDataGridView.Rows(i).Cells("UserCode").Value.ToString
        '添加到订单

        ProductName = Me.ProductsDataGridView.Rows(i).Cells("ProductName").Value.ToString
        Discount = Convert.ToInt32(Me.ProductsDataGridView.Rows(i).Cells("Discount").Value)
        ' The purchase price goes to the detail's UnitPrice column, while the grid's UnitPrice
        ' becomes PriceSale.
        CustomerPrice = CDec(Me.ProductsDataGridView.Rows(i).Cells("PricePurchase").Value)
        UnitPrice = Convert.ToDecimal(Me.ProductsDataGridView.Rows(i).Cells("UnitPrice").Value)
        UnitPrice2 = Convert.ToDecimal(Me.ProductsDataGridView.Rows(i).Cells("UnitPrice2").Value)
        Try
          tax = Convert.ToDecimal(Me.ProductsDataGridView.Rows(i).Cells("Tax").Value)
        Catch ex As Exception
        End Try
        Try
          ' An empty or unparseable quantity counts as 1.
          If Me.ProductsDataGridView.Rows(i).Cells("Quantity").Value Is Nothing Then
            Quantity = 1
          Else
            Quantity = Convert.ToDecimal(Me.ProductsDataGridView.Rows(i).Cells("Quantity").Value)
          End If
        Catch ex As Exception
          Quantity = 1
        End Try
        Try
          ' The unit-pack fields are read only when the matching setting is on; otherwise they
          ' stay at 1.
          If My.Settings.DoubleUnits Then
            If Me.ProductsDataGridView.Rows(i).Cells("QuantityPerUnit").Value Is Nothing Then
              QuantityPerUnit = 1
            Else
              QuantityPerUnit = Convert.ToInt32(Me.ProductsDataGridView.Rows(i).Cells("QuantityPerUnit").Value)
              Bultos = Convert.ToInt32(Me.ProductsDataGridView.Rows(i).Cells("bultos").Value)
            End If
          End If
        Catch ex As Exception
          QuantityPerUnit = 1
        End Try
        Try
          If My.Settings.Use3Units Then  '数量用3种单位
            If Me.ProductsDataGridView.Rows(i).Cells("QuantityPerUnit2nd").Value Is Nothing Then
              QuantityPerUnit2nd = 1
            Else
              QuantityPerUnit2nd = Convert.ToInt32(Me.ProductsDataGridView.Rows(i).Cells("QuantityPerUnit2nd").Value)
              Bultos2nd = Convert.ToInt32(Me.ProductsDataGridView.Rows(i).Cells("Bultos2nd").Value)
            End If
          End If
        Catch ex As Exception
        End Try
        Try
          Dim Quantity_ As String = Quantity.ToString.Replace(",", ".")
          ' A row is inserted only when its quantity converts to a non-zero Int32 and it has a
          ' user code. Zero rows are skipped silently, and conversion errors are collected in
          ' errproducrid.
          If (Convert.ToInt32(Quantity_) <> 0) And (ProductID.Length > 0) Then
            TextBoxMsg.Text = Now & "添加商品" & ProductID & " 到订单表." & vbCrLf & Me.TextBoxMsg.Text
            Dim cmd_detail As New SqlCommand("INSERT INTO [Purchase Details] ([OrderID], [ProductID],[UserCode],BarCode,  [ProductName], [UnitPrice], [Discount],[Quantity],[QuantityPerUnit2nd],[QuantityPerUnit],[Bultos2nd],[Bultos] ,[Tax],[PriceSale] ) VALUES (@OrderID, @ProductID, @UserCode, @BarCode, @ProductName, @UnitPrice, @Discount, @Quantity, @QuantityPerUnit2nd, @QuantityPerUnit, @Bultos2nd, @Bultos, @Tax, @PriceSale);", con远程)
            cmd_detail.CommandTimeout = 600000
            cmd_detail.Parameters.AddWithValue("@OrderID", OrderIDint)
            cmd_detail.Parameters.AddWithValue("@ProductID", ProductIDint.ToString)
            cmd_detail.Parameters.AddWithValue("@UserCode", ProductID)
            cmd_detail.Parameters.AddWithValue("@BarCode", BarCode)
            ' Apostrophes are removed from the name even though it is passed as a parameter.
            cmd_detail.Parameters.AddWithValue("@ProductName", ProductName.Replace("'", ""))
            cmd_detail.Parameters.AddWithValue("@UnitPrice", CustomerPrice)
            cmd_detail.Parameters.AddWithValue("@Discount", Discount)
            cmd_detail.Parameters.AddWithValue("@Quantity", Quantity)
            cmd_detail.Parameters.AddWithValue("@QuantityPerUnit2nd", QuantityPerUnit2nd)
            cmd_detail.Parameters.AddWithValue("@QuantityPerUnit", QuantityPerUnit)
            cmd_detail.Parameters.AddWithValue("@Bultos2nd", Bultos2nd)
            cmd_detail.Parameters.AddWithValue("@Bultos", Bultos)
            cmd_detail.Parameters.AddWithValue("@Tax", tax)
            cmd_detail.Parameters.AddWithValue("@PriceSale", UnitPrice)
            detailCommands.Add(cmd_detail)
          End If
        Catch ex As Exception
          errproducrid = errproducrid & vbCrLf & ex.Message
        End Try
        Application.DoEvents()
      Next
      Try
        ' Inserts run in grid order. The first failure stops the remaining ones, and the empty
        ' handler hides it.
        For Each cmd_detail As SqlCommand In detailCommands
          cmd_detail.ExecuteNonQuery()
        Next
      Catch ex As Exception
      End Try
      Me.Text = Text_back
      Me.ProgressBar1.Visible = False
      TextBoxMsg.Text = Now & "添加商品到订单表完成." & vbCrLf & Me.TextBoxMsg.Text
      ' The completion box is suppressed when the order form's run flag is set, so silent mode can
      ' close the form without a prompt.
      If ordersIsRun = False Then MsgBox("生成远端订单完成,单据编号: " & OrderID)
      ' The disabled grid blocks edits to a sent order until the next connect clears it.
      Me.ProductsDataGridView.Enabled = False
      con远程.Close()
      If errproducrid.Length > 0 Then MsgBox("出现错误SQL ORDERS DETAILS: " & vbCrLf & vbCrLf & errproducrid)
      ' Totals are recomputed from the rows still in the grid.
      Orders_Ptotal()
    Catch ex As Exception
      MsgBox("遇到错误,请检查远端主机是否连线." & ex.Message)
    End Try
  End Sub
  Private Sub Orders_Ptotal()
    Try
      total_price = 0
      total_Quantity = 0
      total_discunt = 0
      total_TextBoxProfits = 0
      Dim Discount As Integer
      Dim Quantity As Decimal
      Dim CustomerPrice As Decimal
      Dim k As Integer
      ' The loop includes the blank new-row. Convert turns its Nothing cells into 0, so it adds
      ' nothing.
      For k = 0 To Me.ProductsDataGridView.RowCount - 1
        Try
          CustomerPrice = Convert.ToDecimal(Me.ProductsDataGridView.Rows(k).Cells("PricePurchase").Value)
          Quantity = Convert.ToDecimal(Me.ProductsDataGridView.Rows(k).Cells("Quantity").Value)
          Discount = Convert.ToInt32(Me.ProductsDataGridView.Rows(k).Cells("Discount").Value)
          ' Example: price 10, quantity 3, discount 20 gives 10 × 3 × 80 / 100 = 24. The discount
          ' total then gains 24 − 30 = −6, so LabelDTO shows a negative amount.
          Dim pricetest As Decimal = CustomerPrice * Quantity * (100 - Discount) / 100
          total_discunt = total_discunt + (pricetest - Quantity * CustomerPrice)
          total_Quantity = total_Quantity + Quantity
          total_price = total_price + pricetest
        Catch ex As Exception
        End Try
      Next
      Me.QuantityTotalLabel1.Text = total_Quantity.ToString
      ' Both amounts are formatted through FormatNumber_SaleDiamelBits. save_orders later parses
      ' SubtotalLabel1 back, so the two must stay compatible.
      Me.SubtotalLabel1.Text = FormatNumber_SaleDiamelBits(total_price.ToString).ToString
      Me.LabelDTO.Text = FormatNumber_SaleDiamelBits(total_discunt.ToString).ToString

    Catch ex As Exception
    End Try
  End Sub

  Private Sub FormRemoteSentDiaoBo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    Try
      ' Closing the form releases the shared connection and stops any worker still running.
      con远程.Close()
    Catch ex As Exception
    End Try
    Try
      If mythread1 IsNot Nothing Then
        If mythread1.IsAlive Then
          mythread1.Abort()
        End If
      End If
    Catch ex As Exception
    End Try
  End Sub

  Private Sub FormRemoteSentDiaoBo_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' Silent mode hides the manual fetch and send menu items, because the worker drives those
    ' steps.
    ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    If My.Settings.RemoteSlientMode = True Then
      获取数据ToolStripMenuItem.Visible = False
      生成远程订单ToolStripMenuItem.Visible = False
    End If
    Me.RemoteStrsTableAdapter.Fill(Me.JalvitiaDataSet.RemoteStrs)
    Dim i As Integer
    ' Looks for the remote entry whose Name1 equals the customer shown on FormOrders. Only a Yes
    ' answer starts the worker and ends the scan; No or Cancel moves on to the next matching row.
    For i = 0 To Me.RemoteStrsDataGridView.RowCount - 1
      Try
        ddnsname = Me.RemoteStrsDataGridView.Rows(i).Cells("Name1").Value.ToString
      Catch ex As Exception
      End Try
      If FormOrders.LabelCustomer.Text = ddnsname Then
        If MsgBox("选择" & ddnsname & "吗", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
          ButtonTestConnect.Enabled = False
          Try
            If My.Computer.Clipboard.ContainsText Then 数据 = My.Computer.Clipboard.GetText()
            ' The silent worker reads the grid's current row, not the row matched here.
            mythread1 = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf testconnect_Slient))
            mythread1.Start()
          Catch ex As Exception
            If mythread1 IsNot Nothing Then
              If mythread1.IsAlive Then
                mythread1.Abort()
              End If
            End If
          End Try
          Exit For
        End If
      End If
    Next
  End Sub

  Private Sub Button2_Click(sender As Object, e As EventArgs)
    获取数据ToolStripMenuItem.Enabled = False
    生成远程订单ToolStripMenuItem.Enabled = False
    ' The grid's new-row makes a count of 1 mean no data.
    If Me.ProductsDataGridView.RowCount <= 1 Then
      TextBoxMsg.Text = "没有数据"
      Exit Sub
    End If
    save_orders()'需要提交到远端，保存订单主表
    SaveSql()'需要提交到远端，保存订单详细
    Me.ProductsDataGridView.Rows.Clear()
  End Sub

  Private Sub 生成远程订单ToolStripMenuItemDetails_Click(sender As Object, e As EventArgs)
  End Sub

  Private Sub ButtonClear_Click(sender As Object, e As EventArgs)
    Me.ProductsDataGridView.Rows.Clear()
  End Sub

  Private Sub ButtonPasete_Click(sender As Object, e As EventArgs)
    pasete()
  End Sub
  ''' <summary>
  ''' Parses the text into grid rows and syncs each product to the remote Products table. Columns by
  ''' position: 0 user code, 1 barcode, 2 name, 3 quantity, 4 purchase price, 5 sale price, 6
  ''' discount, 7 tax. With CheckBox2 checked, the purchase price is taken from column 5 and the
  ''' sale price from a UnitPrice2 query.
  ''' </summary>
  Private Sub pasete()
    Try
      Dim Text_back As String = Me.Text

      获取数据ToolStripMenuItem.Enabled = False
      生成远程订单ToolStripMenuItem.Enabled = False

      ' Clearing leaves only the blank new-row, which AddCopies below uses as its template row 0.
      Me.ProductsDataGridView.Rows.Clear()
      Dim linedata() As String
      Dim a_line_data() As String
      Dim str_split = ""
      Dim aline() As String
      Dim ii As String = vbTab
      Dim split_char As String = ii

      ' Either source is enough; the clipboard wins when it holds text.
      If My.Computer.Clipboard.ContainsText Or 数据.Length <> 0 Then
        Try
          If con远程.State <> System.Data.ConnectionState.Open Then con远程.Open()
        Catch ex As Exception
        End Try
        Dim cmd_update_orders As SqlCommand = New SqlCommand
        cmd_update_orders.Connection = con远程
        cmd_update_orders.CommandTimeout = 600000
        Dim str_quote As String = """"
        If My.Computer.Clipboard.ContainsText = False Then
          ' Quotes are stripped, and 数据 is emptied, so handed-in text is consumed once.
          str_split = 数据.Replace(str_quote, "")
          数据 = ""
        Else
          str_split = My.Computer.Clipboard.GetText.ToString.Replace(str_quote, "")
        End If
        ' The Trim calls on each field remove any CR or LF characters left over from this split.
        linedata = str_split.Split(vbCrLf)
        Try
          ' Adds Length − 1 rows because a trailing line break yields an empty last element. For
          ' example, "a" CRLF "b" CRLF splits into 3 parts, adds 2 rows, and the loop fills j =
          ' 0..1. Text with no line break gives a count of 0, AddCopies throws, and the method
          ' stops with a message.
          Me.ProductsDataGridView.Rows.AddCopies(0, linedata.Length - 1)
        Catch ex As Exception
          MsgBox("销售数据异常")
          Exit Sub
        End Try
        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Maximum = linedata.Length - 1
        Dim UserCODE As String = ""
        Dim BarCODE As String = ""
        Dim NameInStore As String = ""
        Dim discount As Integer = 0
        ' This variable ends up holding the tax from column 7, which is bound to @Tax.
        Dim CustomerPrice As Decimal = My.Settings.DefaultTax
        Dim sqlconnt As String = ""
        Dim j As Integer
        For j = 0 To linedata.Length - 2    '行数
          Try
            Me.Text = Convert.ToInt32(j / linedata.Length * 100) & "% 同步商品"
          Catch ex As Exception
          End Try
          Me.ProgressBar1.Value = j
          aline = linedata(j).Split(split_char) '子列数
          Try
            UserCODE = aline(0).TrimEnd(vbCrLf)
            UserCODE = UserCODE.Replace(str_quote, "")
            UserCODE = UserCODE.Trim(vbCrLf.ToCharArray)
            UserCODE = UserCODE.Trim(vbTab)
            Me.ProductsDataGridView.Rows(j).Cells("UserCode").Value = UserCODE
          Catch ex As Exception
          End Try
          Try
            BarCODE = aline(1).TrimEnd(vbCrLf)
            BarCODE = BarCODE.Replace(str_quote, "")
            BarCODE = BarCODE.Trim(vbCrLf.ToCharArray)
            BarCODE = BarCODE.Trim(vbTab)
            ' A blank barcode falls back to the user code.
            If BarCODE.Length = 0 Then BarCODE = UserCODE
            Me.ProductsDataGridView.Rows(j).Cells("BarCode").Value = BarCODE
          Catch ex As Exception
          End Try
          Try
            NameInStore = aline(2)
            NameInStore = NameInStore.Trim(vbCrLf.ToCharArray)
            NameInStore = NameInStore.Trim(vbTab)
            ' A blank name becomes "Articulo ".
            If NameInStore.Length = 0 Then NameInStore = "Articulo "
            Me.ProductsDataGridView.Rows(j).Cells("ProductName").Value = NameInStore

          Catch ex As Exception
          End Try
          '该商品的进价Purchase
          Dim PricePurchase As Decimal
          Try
            If CheckBox2.Checked Then
              PricePurchase = Convert.ToDecimal(aline(5))
            Else
              PricePurchase = Convert.ToDecimal(aline(4))
            End If
            Me.ProductsDataGridView.Rows(j).Cells("PricePurchase").Value = PricePurchase
          Catch ex As Exception
          End Try
          '该商品的零售价格
          Dim UnitPrice As Decimal
          Try
            If CheckBox2.Checked Then
              Dim UnitPricetemp As Decimal = Convert.ToDecimal _
      (SQL_quiry1("SELECT   UnitPrice2 FROM      Products WHERE   (UserCode = " & "N'" & UserCODE.Replace("'", "''") & "')", True, False))
              UnitPrice = UnitPricetemp
            Else
              UnitPrice = Convert.ToDecimal(aline(5))
            End If
            Me.ProductsDataGridView.Rows(j).Cells("UnitPrice").Value = UnitPrice
          Catch ex As Exception
          End Try
          Try
            ' The quantity is stored as text; a missing column becomes 0.
            If aline(3).Length = 0 Then aline(3) = "0"
            Me.ProductsDataGridView.Rows(j).Cells("Quantity").Value = aline(3)

          Catch ex As Exception
            Me.ProductsDataGridView.Rows(j).Cells("Quantity").Value = 0
          End Try
          Try
            If aline(6).Length = 0 Then aline(6) = "0"
            discount = Convert.ToInt32(aline(6))
            Me.ProductsDataGridView.Rows(j).Cells("Discount").Value = discount
          Catch ex As Exception
            Me.ProductsDataGridView.Rows(j).Cells("Discount").Value = 0
          End Try
          Try
            If aline(7).Length = 0 Then aline(7) = 0
            CustomerPrice = Convert.ToDecimal(aline(7))
            Me.ProductsDataGridView.Rows(j).Cells("Tax").Value = aline(7)
          Catch ex As Exception
            Me.ProductsDataGridView.Rows(j).Cells("Tax").Value = 0
          End Try
          Application.DoEvents()
          ' Products without a user code or a barcode are added to the grid but not upserted
          ' remotely.
          If UserCODE.Length = 0 Or BarCODE.Length = 0 Then
          Else
            Try
              TextBoxMsg.Text = Now & "添加商品" & UserCODE & vbCrLf & Me.TextBoxMsg.Text
              cmd_update_orders.Parameters.Clear()
              cmd_update_orders.Parameters.AddWithValue("@UserCode", UserCODE)
              cmd_update_orders.Parameters.AddWithValue("@BarCode", BarCODE)
              cmd_update_orders.Parameters.AddWithValue("@ProductName", NameInStore)
              cmd_update_orders.Parameters.AddWithValue("@PricePurchase", PricePurchase)
              cmd_update_orders.Parameters.AddWithValue("@UnitPrice", UnitPrice)
              cmd_update_orders.Parameters.AddWithValue("@NowDate", DORVOLIO.Tools.NowDate)
              cmd_update_orders.Parameters.AddWithValue("@Tax", CustomerPrice)
              ' The insert and update are sent as one batch and keyed by UserCode. A SqlException
              ' is swallowed here, while any other exception type reaches the outer handler, which
              ' ends the whole paste silently.
              cmd_update_orders.CommandText = "INSERT INTO Products ([UserCode], [BarCode], [ProductName], [PricePurchase], [UnitPrice], [ProductName3]) VALUES ( @UserCode, @BarCode, @ProductName, @PricePurchase, @UnitPrice, @NowDate);"
              cmd_update_orders.CommandText = cmd_update_orders.CommandText & "UPDATE Products  SET "
              cmd_update_orders.CommandText = cmd_update_orders.CommandText & " UserCode = @UserCode,"
              cmd_update_orders.CommandText = cmd_update_orders.CommandText & " BarCode = @BarCode,"
              ' Prices and ProductName3 are rewritten only when this setting is True; codes, name
              ' and tax are rewritten either way.
              If My.Settings.RemoteNoUpdateProductInfo = True Then
                cmd_update_orders.CommandText = cmd_update_orders.CommandText & " PricePurchase = @PricePurchase,"
                cmd_update_orders.CommandText = cmd_update_orders.CommandText & " UnitPrice = @UnitPrice,"
                cmd_update_orders.CommandText = cmd_update_orders.CommandText & "ProductName3 = @NowDate, "
              End If
              cmd_update_orders.CommandText = cmd_update_orders.CommandText & " ProductName = @ProductName,"
              cmd_update_orders.CommandText = cmd_update_orders.CommandText & " Tax = @Tax"
              cmd_update_orders.CommandText = cmd_update_orders.CommandText & "  WHERE UserCode = @UserCode; "
              cmd_update_orders.ExecuteNonQuery()
            Catch errocode As SqlException
            End Try
            TextBoxMsg.Text = Now & "查询远端商品ID" & vbCrLf & Me.TextBoxMsg.Text
          End If
          Try
            ' Loads this code's product into JalvitiaDataSet.Products, waits 300 ms, then saves
            ' PicturePictureBox's image as JPEG and writes its bytes to the remote Image column.
            ' If the box has no image, Save throws and the row's picture is skipped.
            If My.Settings.RemoteNOSyncPic = True Then Exit Try
            Me.ProductsTableAdapter.FillByUserCode(Me.JalvitiaDataSet.Products, UserCODE)
            System.Threading.Thread.Sleep(300)
            Dim strm As New System.IO.MemoryStream
            Me.PicturePictureBox.Image.Save(strm, System.Drawing.Imaging.ImageFormat.Jpeg)
            strm.Flush() 'This will complete the save process.
            Dim bytes() As Byte = strm.ToArray 'This is the byte array for the image.
            Dim sql1 As String
            sql1 = "UPDATE Products  SET Image =  @bytes WHERE UserCode = @UserCode "
            Dim conn As SqlConnection = con远程
            Dim sqlcom As New SqlCommand(sql1, conn)
            sqlcom.Parameters.Add("@bytes", SqlDbType.Binary).Value = bytes
            sqlcom.Parameters.AddWithValue("@UserCode", UserCODE)
            sqlcom.ExecuteNonQuery()
          Catch ex As Exception
          End Try
          Try
            cmd_update_orders.Parameters.Clear()
            cmd_update_orders.Parameters.AddWithValue("@BarCode", BarCODE)
            ' Looks up the remote ProductID by barcode, then by the user-code column using the
            ' same barcode value.
            cmd_update_orders.CommandText = "SELECT   ProductID FROM      Products  WHERE   (BarCode = @BarCode)"
            cmd_update_orders.CommandType = CommandType.Text
            Dim ProductID As String = cmd_update_orders.ExecuteScalar.ToString
            ' DBNull.ToString gives "", which VB treats as equal to vbNullString, so a null result
            ' falls through to the second query. A missing row makes ExecuteScalar return Nothing,
            ' its ToString throws, and control moves to the handler below.
            If ProductID = vbNullString Then
              cmd_update_orders.CommandText = "SELECT   ProductID FROM      Products  WHERE   (Usercode = @BarCode)"
              cmd_update_orders.CommandType = CommandType.Text
              ProductID = cmd_update_orders.ExecuteScalar.ToString
            End If
            Me.ProductsDataGridView.Rows(j).Cells("ProductID").Value = ProductID
          Catch ex As Exception
            Try
              cmd_update_orders.Parameters.Clear()
              cmd_update_orders.Parameters.AddWithValue("@BarCode", BarCODE)
              cmd_update_orders.CommandText = "SELECT   ProductID FROM      Products  WHERE   (BarCode = @BarCode)"
              cmd_update_orders.CommandType = CommandType.Text
              Dim ProductID As String = cmd_update_orders.ExecuteScalar.ToString
              If ProductID = vbNullString Then
                cmd_update_orders.CommandText = "SELECT   ProductID FROM      Products  WHERE   (Usercode = @BarCode)"
                cmd_update_orders.CommandType = CommandType.Text
                ProductID = cmd_update_orders.ExecuteScalar.ToString
              End If
              Me.ProductsDataGridView.Rows(j).Cells("ProductID").Value = ProductID
            Catch
            End Try
          End Try
        Next
        ' Closes the connection only on the path that opened it.
        con远程.Close()
      End If
      Me.Text = Text_back
      Me.ProgressBar1.Visible = False
      TextBoxMsg.Text = Now & "处理商品结束." & vbCrLf & Me.TextBoxMsg.Text
      TextBoxMsg.Text = Now & "----------------------------." & vbCrLf & Me.TextBoxMsg.Text
      ' Recomputes totals, which also refreshes SubtotalLabel1 for save_orders.
      Orders_Ptotal()'计算合计总数金额。
      获取数据ToolStripMenuItem.Enabled = True
      生成远程订单ToolStripMenuItem.Enabled = True
    Catch ex As Exception
    End Try
  End Sub


  Private Sub Label4_Click(sender As Object, e As EventArgs)
    My.Computer.Clipboard.SetText(TextBox1.Text)
  End Sub

  Private Sub 查询ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询ToolStripMenuItem.Click

    FormRemoteStock.Show()
  End Sub

  Private Sub 设置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 设置ToolStripMenuItem.Click
    ' Closes this form after opening the configuration form, so remote entries are reloaded on the
    ' next Load.
    FormRemoteConfig.Show()
    Me.Close()
  End Sub

  Private Sub 获取数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 获取数据ToolStripMenuItem.Click
    ' Manual path: parsing and product sync run on the UI thread.
    pasete()
  End Sub

  Private Sub 生成远程订单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 生成远程订单ToolStripMenuItem.Click
    获取数据ToolStripMenuItem.Enabled = False
    生成远程订单ToolStripMenuItem.Enabled = False
    If Me.ProductsDataGridView.RowCount <= 1 Then
      TextBoxMsg.Text = "没有数据"
      Exit Sub
    End If
    ' Header before details, because SaveSql keys the details on the ID that save_orders writes.
    save_orders()'需要提交到远端，保存订单主表
    SaveSql()'需要提交到远端，保存订单详细
    Me.ProductsDataGridView.Rows.Clear()
  End Sub

  Private Sub 复制测试数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 复制测试数据ToolStripMenuItem.Click
    ' Puts the sample text on the clipboard, which pasete then prefers over 数据.
    My.Computer.Clipboard.SetText(TextBox1.Text)

  End Sub

  Private Sub 清空列表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 清空列表ToolStripMenuItem.Click
    Me.ProductsDataGridView.Rows.Clear()
  End Sub

  ''' <summary>
  ''' Only connects: it opens con远程 for the selected row and re-enables a disabled grid, without
  ''' parsing or sending anything.
  ''' </summary>
  Private Sub 连接ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 连接ToolStripMenuItem.Click

    Dim sqlstr As String
    Dim str_name As String
    Dim _因特网地址 As Boolean = False
    Try
      _因特网地址 = CBool(Me.RemoteStrsDataGridView.CurrentRow.Cells("DDNS1").Value)
    Catch ex As Exception
    End Try
    sqlstr = Me.RemoteStrsDataGridView.CurrentRow.Cells("SQL1").Value.ToString.Trim(" ")
    str_name = Me.RemoteStrsDataGridView.CurrentRow.Cells("Name1").Value.ToString.Trim(" ")
    Dim constr As String = Exp_sql_ConnectionString(_因特网地址, sqlstr, str_name, My.Settings.RemotePort, True)
    If constr <> "ERROR" Then
      If constr <> con远程.ConnectionString Then
        If con远程.State <> ConnectionState.Closed Then con远程.Close()
        con远程.ConnectionString = constr
        Try
          con远程.Open()
          SQLOK = True
          获取数据ToolStripMenuItem.Enabled = True
          ButtonTestConnect.Enabled = True
        Catch ex As Exception
          ButtonTestConnect.Enabled = True
          MsgBox("添加订单遇到错误,请检查远端主机是否连线.")
          TextBoxMsg.Text = Now & " [" & str_name & "]　连接错误 " & ex.Message
          Me.Cursor = Cursors.Arrow
          If mythread1 IsNot Nothing Then
            If mythread1.IsAlive Then
              mythread1.Abort()
            End If
          End If
          Exit Sub
        End Try
      End If
    Else
      ButtonTestConnect.Enabled = True
      TextBoxMsg.Text = Now.ToString.Replace(Now.Date & " ", "") & "[" & str_name & "]　出现故障 "
      Me.Cursor = Cursors.Arrow
      If mythread1 IsNot Nothing Then
        If mythread1.IsAlive Then
          mythread1.Abort()
        End If
      End If
      Exit Sub
    End If
    If Me.ProductsDataGridView.Enabled = False Then
      Me.ProductsDataGridView.Enabled = True
      Me.ProductsDataGridView.Rows.Clear()
    End If
  End Sub

  Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
    FormRemoteReport.Show()

  End Sub

  Private Sub 同步商品表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 同步商品表ToolStripMenuItem.Click

    FormRemoteSync.Show()
  End Sub

  Private Sub RemoteStrsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RemoteStrsDataGridView.CellContentClick

  End Sub

  Private Sub RemoteStrsDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles RemoteStrsDataGridView.CellMouseClick

    Dim na As String = Me.RemoteStrsDataGridView.CurrentRow.Cells("Name1").Value.ToString.Trim(" ")
    ' The chosen name appears in the remark and the log entries built after an order is sent.
    Me.Label3.Text = na
  End Sub

  Private Sub TimerPaste_Tick(sender As Object, e As EventArgs) Handles TimerPaste.Tick
    ' Disabled first so each time the timer is enabled, it triggers exactly one paste.
    TimerPaste.Enabled = False
    pasete()

  End Sub

End Class
End Namespace
