Namespace tienda_Sql
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("jalvitiaDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCustomers As CustomersDataTable
    
    Private tableOrder_Details As Order_DetailsDataTable
    
    Private tableOrders As OrdersDataTable
    
    Private tableProducts As ProductsDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tablePurchase_Details As Purchase_DetailsDataTable
    
    Private tableSuppliers As SuppliersDataTable
    
    Private tableCategories As CategoriesDataTable
    
    Private tableOrder_Subtotals_Day As Order_Subtotals_DayDataTable
    
    Private tableOrder_Subtotals_Month As Order_Subtotals_MonthDataTable
    
    Private tableConfig As ConfigDataTable
    
    Private tableString As StringDataTable
    
    Private tableCustomerOrdersOfPayStatus As CustomerOrdersOfPayStatusDataTable
    
    Private tableCustomerPay As CustomerPayDataTable
    
    Private tableOrder_Qry_Total As Order_Qry_TotalDataTable
    
    Private tableDataTableA4 As DataTableA4DataTable
    
    Private tablePurchase_Qry_Total As Purchase_Qry_TotalDataTable
    
    Private tablefile As fileDataTable
    
    Private tableExpenseIncome As ExpenseIncomeDataTable
    
    Private tableExpenseIncomeText As ExpenseIncomeTextDataTable
    
    Private tableExpenseIncomeDetails As ExpenseIncomeDetailsDataTable
    
    Private tableExpenseIncomeTotal As ExpenseIncomeTotalDataTable
    
    Private tablePayMode2Dates As PayMode2DatesDataTable
    
    Private tablePayMode2DatesDetails As PayMode2DatesDetailsDataTable
    
    Private tableOrder_Top_Products As Order_Top_ProductsDataTable
    
    Private tableOrder_Top_Products2 As Order_Top_Products2DataTable
    
    Private tablePuchase_Top_Products2 As Puchase_Top_Products2DataTable
    
    Private tableOrder_Details_Ticket As Order_Details_TicketDataTable
    
    Private tableProductsRemote As ProductsRemoteDataTable
    
    Private tableSales_by_Category As Sales_by_CategoryDataTable
    
    Private tableOrdersMonthReport As OrdersMonthReportDataTable
    
    Private tablePucharseMonthReport As PucharseMonthReportDataTable
    
    Private tableSupplierPuchaseOfPayStatus As SupplierPuchaseOfPayStatusDataTable
    
    Private tableStockName As StockNameDataTable
    
    Private tableStock As StockDataTable
    
    Private tableStockDetails As StockDetailsDataTable
    
    Private tableStockDetailsList As StockDetailsListDataTable
    
    Private tableProducts1 As Products1DataTable
    
    Private tableOrder_Details1 As Order_Details1DataTable
    
    Private tableOrderByEmployee As OrderByEmployeeDataTable
    
    Private tablePurchaseTOTAL As PurchaseTOTALDataTable
    
    Private tableOrderTOTAL As OrderTOTALDataTable
    
    Private tableD_PurchaseHistory As D_PurchaseHistoryDataTable
    
    Private tableD_OrdersHistory As D_OrdersHistoryDataTable
    
    Private tableDataTable2009 As DataTable2009DataTable
    
    Private _tableDataTable2009_2 As _DataTable2009_2DataTable
    
    Private tableOrder_Tax As Order_TaxDataTable
    
    Private tableOrderDetails_Tax As OrderDetails_TaxDataTable
    
    Private tablePuechasePreBarcode As PuechasePreBarcodeDataTable
    
    Private tablePreBarcode As PreBarcodeDataTable
    
    Private tableProducts_PIC As Products_PICDataTable
    
    Private tableProPlus As ProPlusDataTable
    
    Private tableTransString As TransStringDataTable
    
    Private tableOrders2DatesDetails As Orders2DatesDetailsDataTable
    
    Private tableDataTableCusFac As DataTableCusFacDataTable
    
    Private tableOrderDetailsRemote As OrderDetailsRemoteDataTable
    
    Private tableOrders1 As Orders1DataTable
    
    Private tableOrdersDayRemote As OrdersDayRemoteDataTable
    
    Private tableOrdersRemote As OrdersRemoteDataTable
    
    Private tableEmployeeCommissions As EmployeeCommissionsDataTable
    
    Private tableProducts11 As Products11DataTable
    
    Private tableCusTotalFix As CusTotalFixDataTable
    
    Private tableSys_log As Sys_logDataTable
    
    Private tableSys_log2 As Sys_log2DataTable
    
    Private tableSys_log3 As Sys_log3DataTable
    
    Private tableSys_log4 As Sys_log4DataTable
    
    Private tableOrdersIvaIncErr As OrdersIvaIncErrDataTable
    
    Private tableProductsTaxGroup As ProductsTaxGroupDataTable
    
    Private tableCustomers_Adress As Customers_AdressDataTable
    
    Private tableSys_log_All As Sys_log_AllDataTable
    
    Private tableSys_log_All1 As Sys_log_All1DataTable
    
    Private tableSys_log_All_B As Sys_log_All_BDataTable
    
    Private tableOrders_duplicadoAlb As Orders_duplicadoAlbDataTable
    
    Private tableOrders_duplicadoFac As Orders_duplicadoFacDataTable
    
    Private tableMinMaxFID As MinMaxFIDDataTable
    
    Private tableVouchers As VouchersDataTable
    
    Private tableOrdersRemoteVIP As OrdersRemoteVIPDataTable
    
    Private tablecus_log As cus_logDataTable
    
    Private tableRemoteStrs As RemoteStrsDataTable
    
    Private tableColor As ColorDataTable
    
    Private tableColor1 As Color1DataTable
    
    Private tableSize As SizeDataTable
    
    Private tableProductsModifyStock As ProductsModifyStockDataTable
    
    Private tabletb_SpaceInfoTable As tb_SpaceInfoTableDataTable
    
    Private tabletb_SpaceInfoTableTotal As tb_SpaceInfoTableTotalDataTable
    
    Private tableBarCode As BarCodeDataTable
    
    Private tableCustomersSum As CustomersSumDataTable
    
    Private tableOrderDetailsRemote1 As OrderDetailsRemote1DataTable
    
    Private tableOrder_Tax_IvaNoInc As Order_Tax_IvaNoIncDataTable
    
    Private tableView_bakchk As View_bakchkDataTable
    
    Private tableProductUpdateLog As ProductUpdateLogDataTable
    
    Private tableEmployeeCommission As EmployeeCommissionDataTable
    
    Private table_EmployeeCommissionTotal As _EmployeeCommissionTotalDataTable
    
    Private tableDSP_CONFIG As DSP_CONFIGDataTable
    
    Private tableSuppliers1 As Suppliers1DataTable
    
    Private tablehome As homeDataTable
    
    Private tablePurchaseplan As PurchaseplanDataTable
    
    Private tablePurchaseplanFromOrders1 As PurchaseplanFromOrders1DataTable
    
    Private tableCustomerConsumerTrends As CustomerConsumerTrendsDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableOrderAnalytics As OrderAnalyticsDataTable
    
    Private tableOrderAnalyticsResult As OrderAnalyticsResultDataTable
    
    Private tableEmployeeTitle As EmployeeTitleDataTable
    
    Private tableOrderAnalyticsStats As OrderAnalyticsStatsDataTable
    
    Private tableOrderAnalyticsStatsTableAdapter1 As OrderAnalyticsStatsTableAdapter1DataTable
    
    Private tableProductsLite As ProductsLiteDataTable
    
    Private tableSales_by_Suppliers As Sales_by_SuppliersDataTable
    
    Private tableCart As CartDataTable
    
    Private tableTagColor As TagColorDataTable
    
    Private tablePuchase_Top_Products_sum_TableAdapter As Puchase_Top_Products_sum_TableAdapterDataTable
    
    Private relationPurchaseplan_PurchaseplanFromOrders1 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products24 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products23 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID8 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products22 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers5 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers4 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers3 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Suppliers2 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers2 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products21 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID7 As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers5 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers6 As Global.System.Data.DataRelation
    
    Private relationFK_Vouchers_Orders3 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders6 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products20 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products19 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID6 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products18 As Global.System.Data.DataRelation
    
    Private relationFK_Vouchers_Orders2 As Global.System.Data.DataRelation
    
    Private relationFK_Vouchers_Orders1 As Global.System.Data.DataRelation
    
    Private relationFK_Vouchers_Orders As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders5 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders4 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers3 As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers4 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers5 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders3 As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers3 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers4 As Global.System.Data.DataRelation
    
    Private relationFK_ExpenseIncome_Config2 As Global.System.Data.DataRelation
    
    Private relationOrdersRemote_OrderDetailsRemote1 As Global.System.Data.DataRelation
    
    Private relationOrdersRemote_OrderDetailsRemote As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders2 As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers2 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers2 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products17 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products16 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID5 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products15 As Global.System.Data.DataRelation
    
    Private relationPurchase_PuechasePreBarcode As Global.System.Data.DataRelation
    
    Private relationProducts_PuechasePreBarcode As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers1 As Global.System.Data.DataRelation
    
    Private relationFK_ExpenseIncome_Config1 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products14 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products13 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products12 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products11 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products10 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products9 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID4 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products8 As Global.System.Data.DataRelation
    
    Private relationProducts_Stock As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products7 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID3 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products6 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Suppliers1 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_Purchase1 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products5 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID2 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products4 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products3 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID1 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products2 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products1 As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers1 As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers1 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders1 As Global.System.Data.DataRelation
    
    Private relationExpenseIncomeTotal_ExpenseIncomeDetails As Global.System.Data.DataRelation
    
    Private relationExpenseIncome_ExpenseIncomeText As Global.System.Data.DataRelation
    
    Private relationExpenseIncomeText_ExpenseIncome As Global.System.Data.DataRelation
    
    Private relationFK_ExpenseIncome_Config As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Orders As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_Purchase As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Suppliers As Global.System.Data.DataRelation
    
    Private relationFK_Orders_Customers7 As Global.System.Data.DataRelation
    
    Private relationFK_CustomerPay_Customers6 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products25 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID9 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products26 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products27 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers6 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers7 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products28 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers8 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Suppliers3 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers9 As Global.System.Data.DataRelation
    
    Private relationFK_Products_Suppliers10 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products29 As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Details_ProductID10 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products30 As Global.System.Data.DataRelation
    
    Private relationFK_Order_Details_Products31 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
End Class

End Namespace
