Option Strict Off
Option Explicit On

Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If ds.Tables("Customers") IsNot Nothing Then MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            If ds.Tables("Order Details") IsNot Nothing Then MyBase.Tables.Add(New Order_DetailsDataTable(ds.Tables("Order Details")))
            If ds.Tables("Orders") IsNot Nothing Then MyBase.Tables.Add(New OrdersDataTable(ds.Tables("Orders")))
            If ds.Tables("Products") IsNot Nothing Then MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            If ds.Tables("Purchase") IsNot Nothing Then MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            If ds.Tables("Purchase Details") IsNot Nothing Then MyBase.Tables.Add(New Purchase_DetailsDataTable(ds.Tables("Purchase Details")))
            If ds.Tables("Suppliers") IsNot Nothing Then MyBase.Tables.Add(New SuppliersDataTable(ds.Tables("Suppliers")))
            If ds.Tables("Categories") IsNot Nothing Then MyBase.Tables.Add(New CategoriesDataTable(ds.Tables("Categories")))
            If ds.Tables("Order Subtotals Day") IsNot Nothing Then MyBase.Tables.Add(New Order_Subtotals_DayDataTable(ds.Tables("Order Subtotals Day")))
            If ds.Tables("Order Subtotals Month") IsNot Nothing Then MyBase.Tables.Add(New Order_Subtotals_MonthDataTable(ds.Tables("Order Subtotals Month")))
            If ds.Tables("Config") IsNot Nothing Then MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            If ds.Tables("String") IsNot Nothing Then MyBase.Tables.Add(New StringDataTable(ds.Tables("String")))
            If ds.Tables("CustomerOrdersOfPayStatus") IsNot Nothing Then MyBase.Tables.Add(New CustomerOrdersOfPayStatusDataTable(ds.Tables("CustomerOrdersOfPayStatus")))
            If ds.Tables("CustomerPay") IsNot Nothing Then MyBase.Tables.Add(New CustomerPayDataTable(ds.Tables("CustomerPay")))
            If ds.Tables("Order Qry Total") IsNot Nothing Then MyBase.Tables.Add(New Order_Qry_TotalDataTable(ds.Tables("Order Qry Total")))
            If ds.Tables("DataTableA4") IsNot Nothing Then MyBase.Tables.Add(New DataTableA4DataTable(ds.Tables("DataTableA4")))
            If ds.Tables("Purchase Qry Total") IsNot Nothing Then MyBase.Tables.Add(New Purchase_Qry_TotalDataTable(ds.Tables("Purchase Qry Total")))
            If ds.Tables("file") IsNot Nothing Then MyBase.Tables.Add(New fileDataTable(ds.Tables("file")))
            If ds.Tables("ExpenseIncome") IsNot Nothing Then MyBase.Tables.Add(New ExpenseIncomeDataTable(ds.Tables("ExpenseIncome")))
            If ds.Tables("ExpenseIncomeText") IsNot Nothing Then MyBase.Tables.Add(New ExpenseIncomeTextDataTable(ds.Tables("ExpenseIncomeText")))
            If ds.Tables("ExpenseIncomeDetails") IsNot Nothing Then MyBase.Tables.Add(New ExpenseIncomeDetailsDataTable(ds.Tables("ExpenseIncomeDetails")))
            If ds.Tables("ExpenseIncomeTotal") IsNot Nothing Then MyBase.Tables.Add(New ExpenseIncomeTotalDataTable(ds.Tables("ExpenseIncomeTotal")))
            If ds.Tables("PayMode2Dates") IsNot Nothing Then MyBase.Tables.Add(New PayMode2DatesDataTable(ds.Tables("PayMode2Dates")))
            If ds.Tables("PayMode2DatesDetails") IsNot Nothing Then MyBase.Tables.Add(New PayMode2DatesDetailsDataTable(ds.Tables("PayMode2DatesDetails")))
            If ds.Tables("Order Top Products") IsNot Nothing Then MyBase.Tables.Add(New Order_Top_ProductsDataTable(ds.Tables("Order Top Products")))
            If ds.Tables("Order Top Products2") IsNot Nothing Then MyBase.Tables.Add(New Order_Top_Products2DataTable(ds.Tables("Order Top Products2")))
            If ds.Tables("Puchase Top Products2") IsNot Nothing Then MyBase.Tables.Add(New Puchase_Top_Products2DataTable(ds.Tables("Puchase Top Products2")))
            If ds.Tables("Order Details Ticket") IsNot Nothing Then MyBase.Tables.Add(New Order_Details_TicketDataTable(ds.Tables("Order Details Ticket")))
            If ds.Tables("ProductsRemote") IsNot Nothing Then MyBase.Tables.Add(New ProductsRemoteDataTable(ds.Tables("ProductsRemote")))
            If ds.Tables("Sales by Category") IsNot Nothing Then MyBase.Tables.Add(New Sales_by_CategoryDataTable(ds.Tables("Sales by Category")))
            If ds.Tables("OrdersMonthReport") IsNot Nothing Then MyBase.Tables.Add(New OrdersMonthReportDataTable(ds.Tables("OrdersMonthReport")))
            If ds.Tables("PucharseMonthReport") IsNot Nothing Then MyBase.Tables.Add(New PucharseMonthReportDataTable(ds.Tables("PucharseMonthReport")))
            If ds.Tables("SupplierPuchaseOfPayStatus") IsNot Nothing Then MyBase.Tables.Add(New SupplierPuchaseOfPayStatusDataTable(ds.Tables("SupplierPuchaseOfPayStatus")))
            If ds.Tables("StockName") IsNot Nothing Then MyBase.Tables.Add(New StockNameDataTable(ds.Tables("StockName")))
            If ds.Tables("Stock") IsNot Nothing Then MyBase.Tables.Add(New StockDataTable(ds.Tables("Stock")))
            If ds.Tables("StockDetails") IsNot Nothing Then MyBase.Tables.Add(New StockDetailsDataTable(ds.Tables("StockDetails")))
            If ds.Tables("StockDetailsList") IsNot Nothing Then MyBase.Tables.Add(New StockDetailsListDataTable(ds.Tables("StockDetailsList")))
            If ds.Tables("Products1") IsNot Nothing Then MyBase.Tables.Add(New Products1DataTable(ds.Tables("Products1")))
            If ds.Tables("Order Details1") IsNot Nothing Then MyBase.Tables.Add(New Order_Details1DataTable(ds.Tables("Order Details1")))
            If ds.Tables("OrderByEmployee") IsNot Nothing Then MyBase.Tables.Add(New OrderByEmployeeDataTable(ds.Tables("OrderByEmployee")))
            If ds.Tables("PurchaseTOTAL") IsNot Nothing Then MyBase.Tables.Add(New PurchaseTOTALDataTable(ds.Tables("PurchaseTOTAL")))
            If ds.Tables("OrderTOTAL") IsNot Nothing Then MyBase.Tables.Add(New OrderTOTALDataTable(ds.Tables("OrderTOTAL")))
            If ds.Tables("D_PurchaseHistory") IsNot Nothing Then MyBase.Tables.Add(New D_PurchaseHistoryDataTable(ds.Tables("D_PurchaseHistory")))
            If ds.Tables("D_OrdersHistory") IsNot Nothing Then MyBase.Tables.Add(New D_OrdersHistoryDataTable(ds.Tables("D_OrdersHistory")))
            If ds.Tables("DataTable2009") IsNot Nothing Then MyBase.Tables.Add(New DataTable2009DataTable(ds.Tables("DataTable2009")))
            If ds.Tables("DataTable2009-2") IsNot Nothing Then MyBase.Tables.Add(New _DataTable2009_2DataTable(ds.Tables("DataTable2009-2")))
            If ds.Tables("Order_Tax") IsNot Nothing Then MyBase.Tables.Add(New Order_TaxDataTable(ds.Tables("Order_Tax")))
            If ds.Tables("OrderDetails_Tax") IsNot Nothing Then MyBase.Tables.Add(New OrderDetails_TaxDataTable(ds.Tables("OrderDetails_Tax")))
            If ds.Tables("PuechasePreBarcode") IsNot Nothing Then MyBase.Tables.Add(New PuechasePreBarcodeDataTable(ds.Tables("PuechasePreBarcode")))
            If ds.Tables("PreBarcode") IsNot Nothing Then MyBase.Tables.Add(New PreBarcodeDataTable(ds.Tables("PreBarcode")))
            If ds.Tables("Products_PIC") IsNot Nothing Then MyBase.Tables.Add(New Products_PICDataTable(ds.Tables("Products_PIC")))
            If ds.Tables("ProPlus") IsNot Nothing Then MyBase.Tables.Add(New ProPlusDataTable(ds.Tables("ProPlus")))
            If ds.Tables("TransString") IsNot Nothing Then MyBase.Tables.Add(New TransStringDataTable(ds.Tables("TransString")))
            If ds.Tables("Orders2DatesDetails") IsNot Nothing Then MyBase.Tables.Add(New Orders2DatesDetailsDataTable(ds.Tables("Orders2DatesDetails")))
            If ds.Tables("DataTableCusFac") IsNot Nothing Then MyBase.Tables.Add(New DataTableCusFacDataTable(ds.Tables("DataTableCusFac")))
            If ds.Tables("OrderDetailsRemote") IsNot Nothing Then MyBase.Tables.Add(New OrderDetailsRemoteDataTable(ds.Tables("OrderDetailsRemote")))
            If ds.Tables("Orders1") IsNot Nothing Then MyBase.Tables.Add(New Orders1DataTable(ds.Tables("Orders1")))
            If ds.Tables("OrdersDayRemote") IsNot Nothing Then MyBase.Tables.Add(New OrdersDayRemoteDataTable(ds.Tables("OrdersDayRemote")))
            If ds.Tables("OrdersRemote") IsNot Nothing Then MyBase.Tables.Add(New OrdersRemoteDataTable(ds.Tables("OrdersRemote")))
            If ds.Tables("EmployeeCommissions") IsNot Nothing Then MyBase.Tables.Add(New EmployeeCommissionsDataTable(ds.Tables("EmployeeCommissions")))
            If ds.Tables("Products11") IsNot Nothing Then MyBase.Tables.Add(New Products11DataTable(ds.Tables("Products11")))
            If ds.Tables("CusTotalFix") IsNot Nothing Then MyBase.Tables.Add(New CusTotalFixDataTable(ds.Tables("CusTotalFix")))
            If ds.Tables("Sys_log") IsNot Nothing Then MyBase.Tables.Add(New Sys_logDataTable(ds.Tables("Sys_log")))
            If ds.Tables("Sys_log2") IsNot Nothing Then MyBase.Tables.Add(New Sys_log2DataTable(ds.Tables("Sys_log2")))
            If ds.Tables("Sys_log3") IsNot Nothing Then MyBase.Tables.Add(New Sys_log3DataTable(ds.Tables("Sys_log3")))
            If ds.Tables("Sys_log4") IsNot Nothing Then MyBase.Tables.Add(New Sys_log4DataTable(ds.Tables("Sys_log4")))
            If ds.Tables("OrdersIvaIncErr") IsNot Nothing Then MyBase.Tables.Add(New OrdersIvaIncErrDataTable(ds.Tables("OrdersIvaIncErr")))
            If ds.Tables("ProductsTaxGroup") IsNot Nothing Then MyBase.Tables.Add(New ProductsTaxGroupDataTable(ds.Tables("ProductsTaxGroup")))
            If ds.Tables("Customers_Adress") IsNot Nothing Then MyBase.Tables.Add(New Customers_AdressDataTable(ds.Tables("Customers_Adress")))
            If ds.Tables("Sys_log_All") IsNot Nothing Then MyBase.Tables.Add(New Sys_log_AllDataTable(ds.Tables("Sys_log_All")))
            If ds.Tables("Sys_log_All1") IsNot Nothing Then MyBase.Tables.Add(New Sys_log_All1DataTable(ds.Tables("Sys_log_All1")))
            If ds.Tables("Sys_log_All_B") IsNot Nothing Then MyBase.Tables.Add(New Sys_log_All_BDataTable(ds.Tables("Sys_log_All_B")))
            If ds.Tables("Orders_duplicadoAlb") IsNot Nothing Then MyBase.Tables.Add(New Orders_duplicadoAlbDataTable(ds.Tables("Orders_duplicadoAlb")))
            If ds.Tables("Orders_duplicadoFac") IsNot Nothing Then MyBase.Tables.Add(New Orders_duplicadoFacDataTable(ds.Tables("Orders_duplicadoFac")))
            If ds.Tables("MinMaxFID") IsNot Nothing Then MyBase.Tables.Add(New MinMaxFIDDataTable(ds.Tables("MinMaxFID")))
            If ds.Tables("Vouchers") IsNot Nothing Then MyBase.Tables.Add(New VouchersDataTable(ds.Tables("Vouchers")))
            If ds.Tables("OrdersRemoteVIP") IsNot Nothing Then MyBase.Tables.Add(New OrdersRemoteVIPDataTable(ds.Tables("OrdersRemoteVIP")))
            If ds.Tables("cus_log") IsNot Nothing Then MyBase.Tables.Add(New cus_logDataTable(ds.Tables("cus_log")))
            If ds.Tables("RemoteStrs") IsNot Nothing Then MyBase.Tables.Add(New RemoteStrsDataTable(ds.Tables("RemoteStrs")))
            If ds.Tables("Color") IsNot Nothing Then MyBase.Tables.Add(New ColorDataTable(ds.Tables("Color")))
            If ds.Tables("Color1") IsNot Nothing Then MyBase.Tables.Add(New Color1DataTable(ds.Tables("Color1")))
            If ds.Tables("Size") IsNot Nothing Then MyBase.Tables.Add(New SizeDataTable(ds.Tables("Size")))
            If ds.Tables("ProductsModifyStock") IsNot Nothing Then MyBase.Tables.Add(New ProductsModifyStockDataTable(ds.Tables("ProductsModifyStock")))
            If ds.Tables("tb_SpaceInfoTable") IsNot Nothing Then MyBase.Tables.Add(New tb_SpaceInfoTableDataTable(ds.Tables("tb_SpaceInfoTable")))
            If ds.Tables("tb_SpaceInfoTableTotal") IsNot Nothing Then MyBase.Tables.Add(New tb_SpaceInfoTableTotalDataTable(ds.Tables("tb_SpaceInfoTableTotal")))
            If ds.Tables("BarCode") IsNot Nothing Then MyBase.Tables.Add(New BarCodeDataTable(ds.Tables("BarCode")))
            If ds.Tables("CustomersSum") IsNot Nothing Then MyBase.Tables.Add(New CustomersSumDataTable(ds.Tables("CustomersSum")))
            If ds.Tables("OrderDetailsRemote1") IsNot Nothing Then MyBase.Tables.Add(New OrderDetailsRemote1DataTable(ds.Tables("OrderDetailsRemote1")))
            If ds.Tables("Order_Tax_IvaNoInc") IsNot Nothing Then MyBase.Tables.Add(New Order_Tax_IvaNoIncDataTable(ds.Tables("Order_Tax_IvaNoInc")))
            If ds.Tables("View_bakchk") IsNot Nothing Then MyBase.Tables.Add(New View_bakchkDataTable(ds.Tables("View_bakchk")))
            If ds.Tables("ProductUpdateLog") IsNot Nothing Then MyBase.Tables.Add(New ProductUpdateLogDataTable(ds.Tables("ProductUpdateLog")))
            If ds.Tables("EmployeeCommission") IsNot Nothing Then MyBase.Tables.Add(New EmployeeCommissionDataTable(ds.Tables("EmployeeCommission")))
            If ds.Tables(" EmployeeCommissionTotal") IsNot Nothing Then MyBase.Tables.Add(New _EmployeeCommissionTotalDataTable(ds.Tables(" EmployeeCommissionTotal")))
            If ds.Tables("DSP_CONFIG") IsNot Nothing Then MyBase.Tables.Add(New DSP_CONFIGDataTable(ds.Tables("DSP_CONFIG")))
            If ds.Tables("Suppliers1") IsNot Nothing Then MyBase.Tables.Add(New Suppliers1DataTable(ds.Tables("Suppliers1")))
            If ds.Tables("home") IsNot Nothing Then MyBase.Tables.Add(New homeDataTable(ds.Tables("home")))
            If ds.Tables("Purchaseplan") IsNot Nothing Then MyBase.Tables.Add(New PurchaseplanDataTable(ds.Tables("Purchaseplan")))
            If ds.Tables("PurchaseplanFromOrders1") IsNot Nothing Then MyBase.Tables.Add(New PurchaseplanFromOrders1DataTable(ds.Tables("PurchaseplanFromOrders1")))
            If ds.Tables("CustomerConsumerTrends") IsNot Nothing Then MyBase.Tables.Add(New CustomerConsumerTrendsDataTable(ds.Tables("CustomerConsumerTrends")))
            If ds.Tables("Employees") IsNot Nothing Then MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            If ds.Tables("OrderAnalytics") IsNot Nothing Then MyBase.Tables.Add(New OrderAnalyticsDataTable(ds.Tables("OrderAnalytics")))
            If ds.Tables("OrderAnalyticsResult") IsNot Nothing Then MyBase.Tables.Add(New OrderAnalyticsResultDataTable(ds.Tables("OrderAnalyticsResult")))
            If ds.Tables("EmployeeTitle") IsNot Nothing Then MyBase.Tables.Add(New EmployeeTitleDataTable(ds.Tables("EmployeeTitle")))
            If ds.Tables("OrderAnalyticsStats") IsNot Nothing Then MyBase.Tables.Add(New OrderAnalyticsStatsDataTable(ds.Tables("OrderAnalyticsStats")))
            If ds.Tables("OrderAnalyticsStatsTableAdapter1") IsNot Nothing Then MyBase.Tables.Add(New OrderAnalyticsStatsTableAdapter1DataTable(ds.Tables("OrderAnalyticsStatsTableAdapter1")))
            If ds.Tables("ProductsLite") IsNot Nothing Then MyBase.Tables.Add(New ProductsLiteDataTable(ds.Tables("ProductsLite")))
            If ds.Tables("Sales by Suppliers") IsNot Nothing Then MyBase.Tables.Add(New Sales_by_SuppliersDataTable(ds.Tables("Sales by Suppliers")))
            If ds.Tables("Cart") IsNot Nothing Then MyBase.Tables.Add(New CartDataTable(ds.Tables("Cart")))
            If ds.Tables("TagColor") IsNot Nothing Then MyBase.Tables.Add(New TagColorDataTable(ds.Tables("TagColor")))
            If ds.Tables("Puchase_Top_Products_sum_TableAdapter") IsNot Nothing Then MyBase.Tables.Add(New Puchase_Top_Products_sum_TableAdapterDataTable(ds.Tables("Puchase_Top_Products_sum_TableAdapter")))
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
End Class
End Namespace
