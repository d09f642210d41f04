Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Partial Public Class FormPurchase

    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    ''' <summary>Work handed back to the form's thread (the product picture and information).</summary>
    Private Delegate Sub DelegateUpdateTime()

    Public Sub New()
        InitializeComponent()
        ' Only the purchase and its lines are loaded: the lines' products are not in this form's data set.
        JalvitiaDataSet.EnforceConstraints = False
        ' The lines' grid shows the lines' table, which holds the lines of the purchase on screen: Mono clears the
        ' DataMember (the purchase's relation) that the designer sets before the DataSource, and follows no purchase.
        Purchase_DetailsBindingSource.DataSource = JalvitiaDataSet
        Purchase_DetailsBindingSource.DataMember = "Purchase Details"
        ' A new purchase is made and numbered by its handler (BindingNavigatorAddNewItem_Click), not as an empty row of the navigator.
        OrdersBindingNavigator.AddNewItem = Nothing
        _公共 = App.serviceProvider.GetService(Of GlobalValue)()
        _state = App.serviceProvider.GetService(Of SessionState)()
        _logger = App.serviceProvider.GetService(Of ILogger(Of FormPurchase))()
        _dataService = App.serviceProvider.GetService(Of ExternalDatasService)()
        _reportService = App.serviceProvider.GetService(Of ReportService)()
        _log = App.serviceProvider.GetService(Of POSLogService)()
        __log = _log
        单据DGV = Order_DetailsDataGridView
        商品DGV = ProductsDataGridView
        TimerNewTicket.Start()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' The steps that other menu items ask for before their own work; 12 saves the purchase first
    ''' (the text says why, for the log).
    ''' </summary>
    Private Sub 执行Handler(步骤 As Integer, reason As String)
        Select Case 步骤
            Case DORVOLIO.Enums.进货Handler.保存主单
                SavePucharseDetails(reason)
        End Select
    End Sub

    ''' <summary>
    ''' Saves the purchase on screen, its header and its lines, and shows its totals again. The
    ''' text is written to the purchase's log.
    ''' </summary>
    Friend Sub SavePucharseDetails(reason As String)
        If isSavingPucharse Then Return
        isSavingPucharse = True
        Try
            Me.Validate()
            PurchaseBindingSource.EndEdit()
            ' The grid's new row, taken (Enter in the last line) and left without a product, is no line: it is left
            ' for the first line, which drops it (as the sale's save); with no line before it, the grid leaves its cells.
            Dim 行 = TryCast(Purchase_DetailsBindingSource.Current, DataRowView)
            If 行 IsNot Nothing AndAlso 行.IsNew AndAlso IsDBNull(行("ProductID")) Then 单据DGV.CurrentCell = If(单据DGV.RowCount > 1, 单据DGV(0, 0), Nothing) Else Purchase_DetailsBindingSource.EndEdit()
            ' A code that found no product (商品不存在, the box answered No) is no line either: nothing is stored for it (the
            ' line stayed, and was stored with OrderID and ProductID NULL).
            For Each 无商品 In JalvitiaDataSet.Purchase_Details.Select("ProductID IS NULL")
                无商品.Delete()
            Next
            合计()
            PurchaseTableAdapter.Update(JalvitiaDataSet.Purchase)
            Purchase_DetailsTableAdapter.Update(JalvitiaDataSet.Purchase_Details)
            If reason <> "" AndAlso _log IsNot Nothing Then
                Try
                    _log.sale(OrderIDTextBox.Text, $"{PCNameAndUid()}[进货单] {reason}", total_price)
                Catch ex As Exception
                End Try
            End If
        Finally
            isSavingPucharse = False
        End Try
    End Sub

    ''' <summary>The purchase Load_Purcharse_ID names, with its lines, into the form (the status list shows whether it is closed).</summary>
    Friend Sub Load_OrderII()
        PurchaseTableAdapter.LoadByOID(JalvitiaDataSet.Purchase, Load_Purcharse_ID)
        Purchase_DetailsTableAdapter.FillByOrderID(JalvitiaDataSet.Purchase_Details, Load_Purcharse_ID)
        Dim status = If(JalvitiaDataSet.Purchase.Rows.Count = 0, "", $"{JalvitiaDataSet.Purchase.Rows(0)("Status")}")
        StatusComboBox.SelectedIndex = If(status = "已结账", 2, If(status = "被注销", 3, 0))
        合计()
    End Sub

    ''' <summary>Units and amount of the lines on screen (QuantityTotalLabel1, SubtotalLabel1), the amount into the open purchase.</summary>
    Private Sub 合计()
        total_Quantity = 0
        total_price = 0
        PriceFactoryTotal = 0
        For Each r As DataRow In JalvitiaDataSet.Purchase_Details.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim q = If(IsDBNull(r("Quantity")), 0, CDbl(r("Quantity")))
            total_Quantity += CInt(q)
            total_price += CSng(q * If(IsDBNull(r("UnitPrice")), 0, CDbl(r("UnitPrice"))))
            PriceFactoryTotal += q * If(IsDBNull(r("PriceFactory")), 0, CDbl(r("PriceFactory")))
        Next
        QuantityTotalLabel1.Text = total_Quantity.ToString()
        Dim cur = TryCast(PurchaseBindingSource.Current, DataRowView)
        If cur IsNot Nothing AndAlso $"{cur("Status")}" <> "已结账" AndAlso (IsDBNull(cur("SubTotal")) OrElse CDec(cur("SubTotal")) <> CDec(total_price)) Then cur("SubTotal") = CDec(total_price)
        SubtotalLabel1.Text = FormatNumber_SaleDiamelBits(total_price)
        LabelpuPriceFactoryTotal_1.Text = FormatNumber_SaleDiamelBits(PriceFactoryTotal)
    End Sub

    ''' <summary>
    ''' The sale's margin over the purchase price of each line, in Discount2: what the sale price
    ''' (PriceSale) leaves above the price paid, in percent of the sale price.
    ''' </summary>
    Private Sub Refresh_Discount2(saved As Boolean)
        If Not 单据DGV.Columns.Contains("Discount2") Then Return
        For Each row As DataGridViewRow In 单据DGV.Rows
            If row.IsNewRow Then Continue For
            Dim sale = Val(row.Cells(UnitPrice1_Orders.Index).Value)
            Dim paid = Val(row.Cells(UnitPrice_Orders.Index).Value)
            row.Cells("Discount2").Value = If(sale = 0, 0, Math.Round((sale - paid) / sale * 100, 2))
        Next
    End Sub

    ''' <summary>
    ''' Selects the lines whose code or barcode is the text (a % matches any run of characters) and
    ''' brings the first one into view.
    ''' </summary>
    Friend Sub 查找号码(code As String)
        Dim pattern = code.Replace("*", "[*]").Replace("?", "[?]").Replace("#", "[#]").Replace("%", "*")
        Dim first As DataGridViewRow = Nothing
        单据DGV.ClearSelection()
        For Each row As DataGridViewRow In 单据DGV.Rows
            If row.IsNewRow OrElse Not row.Visible Then Continue For
            If $"{row.Cells(UserCode_Orders.Index).Value}" Like pattern OrElse $"{row.Cells(puBarCode.Index).Value}" Like pattern Then
                row.Selected = True
                If first Is Nothing Then first = row
            End If
        Next
        If first IsNot Nothing Then 单据DGV.FirstDisplayedScrollingRowIndex = first.Index
    End Sub

    ''' <summary>
    ''' The selection of the lines (FormPurchaseOptionAtt): 1 all, 2 inverted, 3 none, 4 the selected
    ''' hidden, 5 the others hidden, 6 all shown again.
    ''' </summary>
    Friend Sub Selectallitem(mode As Integer)
        单据DGV.CurrentCell = Nothing
        For Each row As DataGridViewRow In 单据DGV.Rows
            If row.IsNewRow Then Continue For
            Select Case mode
                Case 1
                    row.Selected = row.Visible
                Case 2
                    row.Selected = row.Visible AndAlso Not row.Selected
                Case 3
                    row.Selected = False
                Case 4
                    If row.Selected Then row.Selected = False : row.Visible = False
                Case 5
                    If Not row.Selected Then row.Visible = False
                Case 6
                    row.Visible = True
            End Select
        Next
    End Sub

    Private Sub SubtotalLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub OrderDateLabel_Click(sender As Object, e As EventArgs)

    End Sub

End Class
End Namespace
