Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomers = CType(MyBase.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableOrder_Details = CType(MyBase.Tables("Order Details"),Order_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Details) Is Nothing) Then
                Me.tableOrder_Details.InitVars
            End If
        End If
        Me.tableOrders = CType(MyBase.Tables("Orders"),OrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders) Is Nothing) Then
                Me.tableOrders.InitVars
            End If
        End If
        Me.tableProducts = CType(MyBase.Tables("Products"),ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts) Is Nothing) Then
                Me.tableProducts.InitVars
            End If
        End If
        Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase) Is Nothing) Then
                Me.tablePurchase.InitVars
            End If
        End If
        Me.tablePurchase_Details = CType(MyBase.Tables("Purchase Details"),Purchase_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Details) Is Nothing) Then
                Me.tablePurchase_Details.InitVars
            End If
        End If
        Me.tableSuppliers = CType(MyBase.Tables("Suppliers"),SuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuppliers) Is Nothing) Then
                Me.tableSuppliers.InitVars
            End If
        End If
        Me.tableCategories = CType(MyBase.Tables("Categories"),CategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategories) Is Nothing) Then
                Me.tableCategories.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Day = CType(MyBase.Tables("Order Subtotals Day"),Order_Subtotals_DayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Day) Is Nothing) Then
                Me.tableOrder_Subtotals_Day.InitVars
            End If
        End If
        Me.tableOrder_Subtotals_Month = CType(MyBase.Tables("Order Subtotals Month"),Order_Subtotals_MonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Subtotals_Month) Is Nothing) Then
                Me.tableOrder_Subtotals_Month.InitVars
            End If
        End If
        Me.tableConfig = CType(MyBase.Tables("Config"),ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig) Is Nothing) Then
                Me.tableConfig.InitVars
            End If
        End If
        Me.tableString = CType(MyBase.Tables("String"),StringDataTable)
        If (initTable = true) Then
            If (Not (Me.tableString) Is Nothing) Then
                Me.tableString.InitVars
            End If
        End If
        Me.tableCustomerOrdersOfPayStatus = CType(MyBase.Tables("CustomerOrdersOfPayStatus"),CustomerOrdersOfPayStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerOrdersOfPayStatus) Is Nothing) Then
                Me.tableCustomerOrdersOfPayStatus.InitVars
            End If
        End If
        Me.tableCustomerPay = CType(MyBase.Tables("CustomerPay"),CustomerPayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerPay) Is Nothing) Then
                Me.tableCustomerPay.InitVars
            End If
        End If
        Me.tableOrder_Qry_Total = CType(MyBase.Tables("Order Qry Total"),Order_Qry_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Qry_Total) Is Nothing) Then
                Me.tableOrder_Qry_Total.InitVars
            End If
        End If
        Me.tableDataTableA4 = CType(MyBase.Tables("DataTableA4"),DataTableA4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTableA4) Is Nothing) Then
                Me.tableDataTableA4.InitVars
            End If
        End If
        Me.tablePurchase_Qry_Total = CType(MyBase.Tables("Purchase Qry Total"),Purchase_Qry_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Qry_Total) Is Nothing) Then
                Me.tablePurchase_Qry_Total.InitVars
            End If
        End If
        Me.tablefile = CType(MyBase.Tables("file"),fileDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefile) Is Nothing) Then
                Me.tablefile.InitVars
            End If
        End If
        Me.tableExpenseIncome = CType(MyBase.Tables("ExpenseIncome"),ExpenseIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncome) Is Nothing) Then
                Me.tableExpenseIncome.InitVars
            End If
        End If
        Me.tableExpenseIncomeText = CType(MyBase.Tables("ExpenseIncomeText"),ExpenseIncomeTextDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeText) Is Nothing) Then
                Me.tableExpenseIncomeText.InitVars
            End If
        End If
        Me.tableExpenseIncomeDetails = CType(MyBase.Tables("ExpenseIncomeDetails"),ExpenseIncomeDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeDetails) Is Nothing) Then
                Me.tableExpenseIncomeDetails.InitVars
            End If
        End If
        Me.tableExpenseIncomeTotal = CType(MyBase.Tables("ExpenseIncomeTotal"),ExpenseIncomeTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseIncomeTotal) Is Nothing) Then
                Me.tableExpenseIncomeTotal.InitVars
            End If
        End If
        Me.tablePayMode2Dates = CType(MyBase.Tables("PayMode2Dates"),PayMode2DatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayMode2Dates) Is Nothing) Then
                Me.tablePayMode2Dates.InitVars
            End If
        End If
        Me.tablePayMode2DatesDetails = CType(MyBase.Tables("PayMode2DatesDetails"),PayMode2DatesDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayMode2DatesDetails) Is Nothing) Then
                Me.tablePayMode2DatesDetails.InitVars
            End If
        End If
        Me.tableOrder_Top_Products = CType(MyBase.Tables("Order Top Products"),Order_Top_ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Top_Products) Is Nothing) Then
                Me.tableOrder_Top_Products.InitVars
            End If
        End If
        Me.tableOrder_Top_Products2 = CType(MyBase.Tables("Order Top Products2"),Order_Top_Products2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Top_Products2) Is Nothing) Then
                Me.tableOrder_Top_Products2.InitVars
            End If
        End If
        Me.tablePuchase_Top_Products2 = CType(MyBase.Tables("Puchase Top Products2"),Puchase_Top_Products2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuchase_Top_Products2) Is Nothing) Then
                Me.tablePuchase_Top_Products2.InitVars
            End If
        End If
        Me.tableOrder_Details_Ticket = CType(MyBase.Tables("Order Details Ticket"),Order_Details_TicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Details_Ticket) Is Nothing) Then
                Me.tableOrder_Details_Ticket.InitVars
            End If
        End If
        Me.tableProductsRemote = CType(MyBase.Tables("ProductsRemote"),ProductsRemoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductsRemote) Is Nothing) Then
                Me.tableProductsRemote.InitVars
            End If
        End If
        Me.tableSales_by_Category = CType(MyBase.Tables("Sales by Category"),Sales_by_CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_by_Category) Is Nothing) Then
                Me.tableSales_by_Category.InitVars
            End If
        End If
        Me.tableOrdersMonthReport = CType(MyBase.Tables("OrdersMonthReport"),OrdersMonthReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdersMonthReport) Is Nothing) Then
                Me.tableOrdersMonthReport.InitVars
            End If
        End If
        Me.tablePucharseMonthReport = CType(MyBase.Tables("PucharseMonthReport"),PucharseMonthReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePucharseMonthReport) Is Nothing) Then
                Me.tablePucharseMonthReport.InitVars
            End If
        End If
        Me.tableSupplierPuchaseOfPayStatus = CType(MyBase.Tables("SupplierPuchaseOfPayStatus"),SupplierPuchaseOfPayStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplierPuchaseOfPayStatus) Is Nothing) Then
                Me.tableSupplierPuchaseOfPayStatus.InitVars
            End If
        End If
        Me.tableStockName = CType(MyBase.Tables("StockName"),StockNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockName) Is Nothing) Then
                Me.tableStockName.InitVars
            End If
        End If
        Me.tableStock = CType(MyBase.Tables("Stock"),StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock) Is Nothing) Then
                Me.tableStock.InitVars
            End If
        End If
        Me.tableStockDetails = CType(MyBase.Tables("StockDetails"),StockDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockDetails) Is Nothing) Then
                Me.tableStockDetails.InitVars
            End If
        End If
        Me.tableStockDetailsList = CType(MyBase.Tables("StockDetailsList"),StockDetailsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockDetailsList) Is Nothing) Then
                Me.tableStockDetailsList.InitVars
            End If
        End If
        Me.tableProducts1 = CType(MyBase.Tables("Products1"),Products1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts1) Is Nothing) Then
                Me.tableProducts1.InitVars
            End If
        End If
        Me.tableOrder_Details1 = CType(MyBase.Tables("Order Details1"),Order_Details1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Details1) Is Nothing) Then
                Me.tableOrder_Details1.InitVars
            End If
        End If
        Me.tableOrderByEmployee = CType(MyBase.Tables("OrderByEmployee"),OrderByEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderByEmployee) Is Nothing) Then
                Me.tableOrderByEmployee.InitVars
            End If
        End If
        Me.tablePurchaseTOTAL = CType(MyBase.Tables("PurchaseTOTAL"),PurchaseTOTALDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseTOTAL) Is Nothing) Then
                Me.tablePurchaseTOTAL.InitVars
            End If
        End If
        Me.tableOrderTOTAL = CType(MyBase.Tables("OrderTOTAL"),OrderTOTALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderTOTAL) Is Nothing) Then
                Me.tableOrderTOTAL.InitVars
            End If
        End If
        Me.tableD_PurchaseHistory = CType(MyBase.Tables("D_PurchaseHistory"),D_PurchaseHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableD_PurchaseHistory) Is Nothing) Then
                Me.tableD_PurchaseHistory.InitVars
            End If
        End If
        Me.tableD_OrdersHistory = CType(MyBase.Tables("D_OrdersHistory"),D_OrdersHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableD_OrdersHistory) Is Nothing) Then
                Me.tableD_OrdersHistory.InitVars
            End If
        End If
        Me.tableDataTable2009 = CType(MyBase.Tables("DataTable2009"),DataTable2009DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2009) Is Nothing) Then
                Me.tableDataTable2009.InitVars
            End If
        End If
        Me._tableDataTable2009_2 = CType(MyBase.Tables("DataTable2009-2"),_DataTable2009_2DataTable)
        If (initTable = true) Then
            If (Not (Me._tableDataTable2009_2) Is Nothing) Then
                Me._tableDataTable2009_2.InitVars
            End If
        End If
        Me.tableOrder_Tax = CType(MyBase.Tables("Order_Tax"),Order_TaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Tax) Is Nothing) Then
                Me.tableOrder_Tax.InitVars
            End If
        End If
        Me.tableOrderDetails_Tax = CType(MyBase.Tables("OrderDetails_Tax"),OrderDetails_TaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderDetails_Tax) Is Nothing) Then
                Me.tableOrderDetails_Tax.InitVars
            End If
        End If
        Me.tablePuechasePreBarcode = CType(MyBase.Tables("PuechasePreBarcode"),PuechasePreBarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuechasePreBarcode) Is Nothing) Then
                Me.tablePuechasePreBarcode.InitVars
            End If
        End If
        Me.tablePreBarcode = CType(MyBase.Tables("PreBarcode"),PreBarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreBarcode) Is Nothing) Then
                Me.tablePreBarcode.InitVars
            End If
        End If
        Me.tableProducts_PIC = CType(MyBase.Tables("Products_PIC"),Products_PICDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts_PIC) Is Nothing) Then
                Me.tableProducts_PIC.InitVars
            End If
        End If
        Me.tableProPlus = CType(MyBase.Tables("ProPlus"),ProPlusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProPlus) Is Nothing) Then
                Me.tableProPlus.InitVars
            End If
        End If
        Me.tableTransString = CType(MyBase.Tables("TransString"),TransStringDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransString) Is Nothing) Then
                Me.tableTransString.InitVars
            End If
        End If
        Me.tableOrders2DatesDetails = CType(MyBase.Tables("Orders2DatesDetails"),Orders2DatesDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders2DatesDetails) Is Nothing) Then
                Me.tableOrders2DatesDetails.InitVars
            End If
        End If
        Me.tableDataTableCusFac = CType(MyBase.Tables("DataTableCusFac"),DataTableCusFacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTableCusFac) Is Nothing) Then
                Me.tableDataTableCusFac.InitVars
            End If
        End If
        Me.tableOrderDetailsRemote = CType(MyBase.Tables("OrderDetailsRemote"),OrderDetailsRemoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderDetailsRemote) Is Nothing) Then
                Me.tableOrderDetailsRemote.InitVars
            End If
        End If
        Me.tableOrders1 = CType(MyBase.Tables("Orders1"),Orders1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders1) Is Nothing) Then
                Me.tableOrders1.InitVars
            End If
        End If
        Me.tableOrdersDayRemote = CType(MyBase.Tables("OrdersDayRemote"),OrdersDayRemoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdersDayRemote) Is Nothing) Then
                Me.tableOrdersDayRemote.InitVars
            End If
        End If
        Me.tableOrdersRemote = CType(MyBase.Tables("OrdersRemote"),OrdersRemoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdersRemote) Is Nothing) Then
                Me.tableOrdersRemote.InitVars
            End If
        End If
        Me.tableEmployeeCommissions = CType(MyBase.Tables("EmployeeCommissions"),EmployeeCommissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeCommissions) Is Nothing) Then
                Me.tableEmployeeCommissions.InitVars
            End If
        End If
        Me.tableProducts11 = CType(MyBase.Tables("Products11"),Products11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts11) Is Nothing) Then
                Me.tableProducts11.InitVars
            End If
        End If
        Me.tableCusTotalFix = CType(MyBase.Tables("CusTotalFix"),CusTotalFixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCusTotalFix) Is Nothing) Then
                Me.tableCusTotalFix.InitVars
            End If
        End If
        Me.tableSys_log = CType(MyBase.Tables("Sys_log"),Sys_logDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log) Is Nothing) Then
                Me.tableSys_log.InitVars
            End If
        End If
        Me.tableSys_log2 = CType(MyBase.Tables("Sys_log2"),Sys_log2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log2) Is Nothing) Then
                Me.tableSys_log2.InitVars
            End If
        End If
        Me.tableSys_log3 = CType(MyBase.Tables("Sys_log3"),Sys_log3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log3) Is Nothing) Then
                Me.tableSys_log3.InitVars
            End If
        End If
        Me.tableSys_log4 = CType(MyBase.Tables("Sys_log4"),Sys_log4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log4) Is Nothing) Then
                Me.tableSys_log4.InitVars
            End If
        End If
        Me.tableOrdersIvaIncErr = CType(MyBase.Tables("OrdersIvaIncErr"),OrdersIvaIncErrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdersIvaIncErr) Is Nothing) Then
                Me.tableOrdersIvaIncErr.InitVars
            End If
        End If
        Me.tableProductsTaxGroup = CType(MyBase.Tables("ProductsTaxGroup"),ProductsTaxGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductsTaxGroup) Is Nothing) Then
                Me.tableProductsTaxGroup.InitVars
            End If
        End If
        Me.tableCustomers_Adress = CType(MyBase.Tables("Customers_Adress"),Customers_AdressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers_Adress) Is Nothing) Then
                Me.tableCustomers_Adress.InitVars
            End If
        End If
        Me.tableSys_log_All = CType(MyBase.Tables("Sys_log_All"),Sys_log_AllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log_All) Is Nothing) Then
                Me.tableSys_log_All.InitVars
            End If
        End If
        Me.tableSys_log_All1 = CType(MyBase.Tables("Sys_log_All1"),Sys_log_All1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log_All1) Is Nothing) Then
                Me.tableSys_log_All1.InitVars
            End If
        End If
        Me.tableSys_log_All_B = CType(MyBase.Tables("Sys_log_All_B"),Sys_log_All_BDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSys_log_All_B) Is Nothing) Then
                Me.tableSys_log_All_B.InitVars
            End If
        End If
        Me.tableOrders_duplicadoAlb = CType(MyBase.Tables("Orders_duplicadoAlb"),Orders_duplicadoAlbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_duplicadoAlb) Is Nothing) Then
                Me.tableOrders_duplicadoAlb.InitVars
            End If
        End If
        Me.tableOrders_duplicadoFac = CType(MyBase.Tables("Orders_duplicadoFac"),Orders_duplicadoFacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrders_duplicadoFac) Is Nothing) Then
                Me.tableOrders_duplicadoFac.InitVars
            End If
        End If
        Me.tableMinMaxFID = CType(MyBase.Tables("MinMaxFID"),MinMaxFIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinMaxFID) Is Nothing) Then
                Me.tableMinMaxFID.InitVars
            End If
        End If
        Me.tableVouchers = CType(MyBase.Tables("Vouchers"),VouchersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVouchers) Is Nothing) Then
                Me.tableVouchers.InitVars
            End If
        End If
        Me.tableOrdersRemoteVIP = CType(MyBase.Tables("OrdersRemoteVIP"),OrdersRemoteVIPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdersRemoteVIP) Is Nothing) Then
                Me.tableOrdersRemoteVIP.InitVars
            End If
        End If
        Me.tablecus_log = CType(MyBase.Tables("cus_log"),cus_logDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecus_log) Is Nothing) Then
                Me.tablecus_log.InitVars
            End If
        End If
        Me.tableRemoteStrs = CType(MyBase.Tables("RemoteStrs"),RemoteStrsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemoteStrs) Is Nothing) Then
                Me.tableRemoteStrs.InitVars
            End If
        End If
        Me.tableColor = CType(MyBase.Tables("Color"),ColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColor) Is Nothing) Then
                Me.tableColor.InitVars
            End If
        End If
        Me.tableColor1 = CType(MyBase.Tables("Color1"),Color1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableColor1) Is Nothing) Then
                Me.tableColor1.InitVars
            End If
        End If
        Me.tableSize = CType(MyBase.Tables("Size"),SizeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSize) Is Nothing) Then
                Me.tableSize.InitVars
            End If
        End If
        Me.tableProductsModifyStock = CType(MyBase.Tables("ProductsModifyStock"),ProductsModifyStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductsModifyStock) Is Nothing) Then
                Me.tableProductsModifyStock.InitVars
            End If
        End If
        Me.tabletb_SpaceInfoTable = CType(MyBase.Tables("tb_SpaceInfoTable"),tb_SpaceInfoTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_SpaceInfoTable) Is Nothing) Then
                Me.tabletb_SpaceInfoTable.InitVars
            End If
        End If
        Me.tabletb_SpaceInfoTableTotal = CType(MyBase.Tables("tb_SpaceInfoTableTotal"),tb_SpaceInfoTableTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_SpaceInfoTableTotal) Is Nothing) Then
                Me.tabletb_SpaceInfoTableTotal.InitVars
            End If
        End If
        Me.tableBarCode = CType(MyBase.Tables("BarCode"),BarCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarCode) Is Nothing) Then
                Me.tableBarCode.InitVars
            End If
        End If
        Me.tableCustomersSum = CType(MyBase.Tables("CustomersSum"),CustomersSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomersSum) Is Nothing) Then
                Me.tableCustomersSum.InitVars
            End If
        End If
        Me.tableOrderDetailsRemote1 = CType(MyBase.Tables("OrderDetailsRemote1"),OrderDetailsRemote1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderDetailsRemote1) Is Nothing) Then
                Me.tableOrderDetailsRemote1.InitVars
            End If
        End If
        Me.tableOrder_Tax_IvaNoInc = CType(MyBase.Tables("Order_Tax_IvaNoInc"),Order_Tax_IvaNoIncDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Tax_IvaNoInc) Is Nothing) Then
                Me.tableOrder_Tax_IvaNoInc.InitVars
            End If
        End If
        Me.tableView_bakchk = CType(MyBase.Tables("View_bakchk"),View_bakchkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_bakchk) Is Nothing) Then
                Me.tableView_bakchk.InitVars
            End If
        End If
        Me.tableProductUpdateLog = CType(MyBase.Tables("ProductUpdateLog"),ProductUpdateLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductUpdateLog) Is Nothing) Then
                Me.tableProductUpdateLog.InitVars
            End If
        End If
        Me.tableEmployeeCommission = CType(MyBase.Tables("EmployeeCommission"),EmployeeCommissionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeCommission) Is Nothing) Then
                Me.tableEmployeeCommission.InitVars
            End If
        End If
        Me.table_EmployeeCommissionTotal = CType(MyBase.Tables(" EmployeeCommissionTotal"),_EmployeeCommissionTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.table_EmployeeCommissionTotal) Is Nothing) Then
                Me.table_EmployeeCommissionTotal.InitVars
            End If
        End If
        Me.tableDSP_CONFIG = CType(MyBase.Tables("DSP_CONFIG"),DSP_CONFIGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSP_CONFIG) Is Nothing) Then
                Me.tableDSP_CONFIG.InitVars
            End If
        End If
        Me.tableSuppliers1 = CType(MyBase.Tables("Suppliers1"),Suppliers1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuppliers1) Is Nothing) Then
                Me.tableSuppliers1.InitVars
            End If
        End If
        Me.tablehome = CType(MyBase.Tables("home"),homeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehome) Is Nothing) Then
                Me.tablehome.InitVars
            End If
        End If
        Me.tablePurchaseplan = CType(MyBase.Tables("Purchaseplan"),PurchaseplanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseplan) Is Nothing) Then
                Me.tablePurchaseplan.InitVars
            End If
        End If
        Me.tablePurchaseplanFromOrders1 = CType(MyBase.Tables("PurchaseplanFromOrders1"),PurchaseplanFromOrders1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseplanFromOrders1) Is Nothing) Then
                Me.tablePurchaseplanFromOrders1.InitVars
            End If
        End If
        Me.tableCustomerConsumerTrends = CType(MyBase.Tables("CustomerConsumerTrends"),CustomerConsumerTrendsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerConsumerTrends) Is Nothing) Then
                Me.tableCustomerConsumerTrends.InitVars
            End If
        End If
        Me.tableEmployees = CType(MyBase.Tables("Employees"),EmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployees) Is Nothing) Then
                Me.tableEmployees.InitVars
            End If
        End If
        Me.tableOrderAnalytics = CType(MyBase.Tables("OrderAnalytics"),OrderAnalyticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderAnalytics) Is Nothing) Then
                Me.tableOrderAnalytics.InitVars
            End If
        End If
        Me.tableOrderAnalyticsResult = CType(MyBase.Tables("OrderAnalyticsResult"),OrderAnalyticsResultDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderAnalyticsResult) Is Nothing) Then
                Me.tableOrderAnalyticsResult.InitVars
            End If
        End If
        Me.tableEmployeeTitle = CType(MyBase.Tables("EmployeeTitle"),EmployeeTitleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeTitle) Is Nothing) Then
                Me.tableEmployeeTitle.InitVars
            End If
        End If
        Me.tableOrderAnalyticsStats = CType(MyBase.Tables("OrderAnalyticsStats"),OrderAnalyticsStatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderAnalyticsStats) Is Nothing) Then
                Me.tableOrderAnalyticsStats.InitVars
            End If
        End If
        Me.tableOrderAnalyticsStatsTableAdapter1 = CType(MyBase.Tables("OrderAnalyticsStatsTableAdapter1"),OrderAnalyticsStatsTableAdapter1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderAnalyticsStatsTableAdapter1) Is Nothing) Then
                Me.tableOrderAnalyticsStatsTableAdapter1.InitVars
            End If
        End If
        Me.tableProductsLite = CType(MyBase.Tables("ProductsLite"),ProductsLiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductsLite) Is Nothing) Then
                Me.tableProductsLite.InitVars
            End If
        End If
        Me.tableSales_by_Suppliers = CType(MyBase.Tables("Sales by Suppliers"),Sales_by_SuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_by_Suppliers) Is Nothing) Then
                Me.tableSales_by_Suppliers.InitVars
            End If
        End If
        Me.tableCart = CType(MyBase.Tables("Cart"),CartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCart) Is Nothing) Then
                Me.tableCart.InitVars
            End If
        End If
        Me.tableTagColor = CType(MyBase.Tables("TagColor"),TagColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTagColor) Is Nothing) Then
                Me.tableTagColor.InitVars
            End If
        End If
        Me.tablePuchase_Top_Products_sum_TableAdapter = CType(MyBase.Tables("Puchase_Top_Products_sum_TableAdapter"),Puchase_Top_Products_sum_TableAdapterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuchase_Top_Products_sum_TableAdapter) Is Nothing) Then
                Me.tablePuchase_Top_Products_sum_TableAdapter.InitVars
            End If
        End If
        Me.relationPurchaseplan_PurchaseplanFromOrders1 = Me.Relations("Purchaseplan_PurchaseplanFromOrders1")
        Me.relationFK_Order_Details_Products24 = Me.Relations("FK_Order Details_Products24")
        Me.relationFK_Order_Details_Products23 = Me.Relations("FK_Order Details_Products23")
        Me.relationFK_Purchase_Details_ProductID8 = Me.Relations("FK_Purchase Details_ProductID8")
        Me.relationFK_Order_Details_Products22 = Me.Relations("FK_Order Details_Products22")
        Me.relationFK_Products_Suppliers5 = Me.Relations("FK_Products_Suppliers5")
        Me.relationFK_Products_Suppliers4 = Me.Relations("FK_Products_Suppliers4")
        Me.relationFK_Products_Suppliers3 = Me.Relations("FK_Products_Suppliers3")
        Me.relationFK_Purchase_Suppliers2 = Me.Relations("FK_Purchase_Suppliers2")
        Me.relationFK_Products_Suppliers2 = Me.Relations("FK_Products_Suppliers2")
        Me.relationFK_Order_Details_Products21 = Me.Relations("FK_Order Details_Products21")
        Me.relationFK_Purchase_Details_ProductID7 = Me.Relations("FK_Purchase Details_ProductID7")
        Me.relationFK_CustomerPay_Customers5 = Me.Relations("FK_CustomerPay_Customers5")
        Me.relationFK_Orders_Customers6 = Me.Relations("FK_Orders_Customers6")
        Me.relationFK_Vouchers_Orders3 = Me.Relations("FK_Vouchers_Orders3")
        Me.relationFK_Order_Details_Orders6 = Me.Relations("FK_Order_Details_Orders6")
        Me.relationFK_Order_Details_Products20 = Me.Relations("FK_Order Details_Products20")
        Me.relationFK_Order_Details_Products19 = Me.Relations("FK_Order Details_Products19")
        Me.relationFK_Purchase_Details_ProductID6 = Me.Relations("FK_Purchase Details_ProductID6")
        Me.relationFK_Order_Details_Products18 = Me.Relations("FK_Order Details_Products18")
        Me.relationFK_Vouchers_Orders2 = Me.Relations("FK_Vouchers_Orders2")
        Me.relationFK_Vouchers_Orders1 = Me.Relations("FK_Vouchers_Orders1")
        Me.relationFK_Vouchers_Orders = Me.Relations("FK_Vouchers_Orders")
        Me.relationFK_Order_Details_Orders5 = Me.Relations("FK_Order_Details_Orders5")
        Me.relationFK_Order_Details_Orders4 = Me.Relations("FK_Order_Details_Orders4")
        Me.relationFK_Orders_Customers3 = Me.Relations("FK_Orders_Customers3")
        Me.relationFK_CustomerPay_Customers4 = Me.Relations("FK_CustomerPay_Customers4")
        Me.relationFK_Orders_Customers5 = Me.Relations("FK_Orders_Customers5")
        Me.relationFK_Order_Details_Orders3 = Me.Relations("FK_Order_Details_Orders3")
        Me.relationFK_CustomerPay_Customers3 = Me.Relations("FK_CustomerPay_Customers3")
        Me.relationFK_Orders_Customers4 = Me.Relations("FK_Orders_Customers4")
        Me.relationFK_ExpenseIncome_Config2 = Me.Relations("FK_ExpenseIncome_Config2")
        Me.relationOrdersRemote_OrderDetailsRemote1 = Me.Relations("OrdersRemote_OrderDetailsRemote1")
        Me.relationOrdersRemote_OrderDetailsRemote = Me.Relations("OrdersRemote_OrderDetailsRemote")
        Me.relationFK_Order_Details_Orders2 = Me.Relations("FK_Order_Details_Orders2")
        Me.relationFK_CustomerPay_Customers2 = Me.Relations("FK_CustomerPay_Customers2")
        Me.relationFK_Orders_Customers2 = Me.Relations("FK_Orders_Customers2")
        Me.relationFK_Order_Details_Products17 = Me.Relations("FK_Order Details_Products17")
        Me.relationFK_Order_Details_Products16 = Me.Relations("FK_Order Details_Products16")
        Me.relationFK_Purchase_Details_ProductID5 = Me.Relations("FK_Purchase Details_ProductID5")
        Me.relationFK_Order_Details_Products15 = Me.Relations("FK_Order Details_Products15")
        Me.relationPurchase_PuechasePreBarcode = Me.Relations("Purchase_PuechasePreBarcode")
        Me.relationProducts_PuechasePreBarcode = Me.Relations("Products_PuechasePreBarcode")
        Me.relationFK_Products_Suppliers1 = Me.Relations("FK_Products_Suppliers1")
        Me.relationFK_ExpenseIncome_Config1 = Me.Relations("FK_ExpenseIncome_Config1")
        Me.relationFK_Order_Details_Products14 = Me.Relations("FK_Order Details_Products14")
        Me.relationFK_Order_Details_Products13 = Me.Relations("FK_Order Details_Products13")
        Me.relationFK_Order_Details_Products12 = Me.Relations("FK_Order Details_Products12")
        Me.relationFK_Order_Details_Products11 = Me.Relations("FK_Order Details_Products11")
        Me.relationFK_Order_Details_Products10 = Me.Relations("FK_Order Details_Products10")
        Me.relationFK_Order_Details_Products9 = Me.Relations("FK_Order Details_Products9")
        Me.relationFK_Purchase_Details_ProductID4 = Me.Relations("FK_Purchase Details_ProductID4")
        Me.relationFK_Order_Details_Products8 = Me.Relations("FK_Order Details_Products8")
        Me.relationProducts_Stock = Me.Relations("Products_Stock")
        Me.relationFK_Order_Details_Products7 = Me.Relations("FK_Order Details_Products7")
        Me.relationFK_Purchase_Details_ProductID3 = Me.Relations("FK_Purchase Details_ProductID3")
        Me.relationFK_Order_Details_Products6 = Me.Relations("FK_Order Details_Products6")
        Me.relationFK_Purchase_Suppliers1 = Me.Relations("FK_Purchase_Suppliers1")
        Me.relationFK_Purchase_Details_Purchase1 = Me.Relations("FK_Purchase Details_Purchase1")
        Me.relationFK_Order_Details_Products5 = Me.Relations("FK_Order Details_Products5")
        Me.relationFK_Purchase_Details_ProductID2 = Me.Relations("FK_Purchase Details_ProductID2")
        Me.relationFK_Order_Details_Products4 = Me.Relations("FK_Order Details_Products4")
        Me.relationFK_Order_Details_Products3 = Me.Relations("FK_Order Details_Products3")
        Me.relationFK_Purchase_Details_ProductID1 = Me.Relations("FK_Purchase Details_ProductID1")
        Me.relationFK_Order_Details_Products2 = Me.Relations("FK_Order Details_Products2")
        Me.relationFK_Order_Details_Products1 = Me.Relations("FK_Order Details_Products1")
        Me.relationFK_CustomerPay_Customers1 = Me.Relations("FK_CustomerPay_Customers1")
        Me.relationFK_Orders_Customers1 = Me.Relations("FK_Orders_Customers1")
        Me.relationFK_Order_Details_Orders1 = Me.Relations("FK_Order_Details_Orders1")
        Me.relationExpenseIncomeTotal_ExpenseIncomeDetails = Me.Relations("ExpenseIncomeTotal_ExpenseIncomeDetails")
        Me.relationExpenseIncome_ExpenseIncomeText = Me.Relations("ExpenseIncome_ExpenseIncomeText")
        Me.relationExpenseIncomeText_ExpenseIncome = Me.Relations("ExpenseIncomeText_ExpenseIncome")
        Me.relationFK_ExpenseIncome_Config = Me.Relations("FK_ExpenseIncome_Config")
        Me.relationFK_Order_Details_Products = Me.Relations("FK_Order Details_Products")
        Me.relationFK_Purchase_Details_ProductID = Me.Relations("FK_Purchase Details_ProductID")
        Me.relationFK_CustomerPay_Customers = Me.Relations("FK_CustomerPay_Customers")
        Me.relationFK_Products_Suppliers = Me.Relations("FK_Products_Suppliers")
        Me.relationFK_Order_Details_Orders = Me.Relations("FK_Order_Details_Orders")
        Me.relationFK_Orders_Customers = Me.Relations("FK_Orders_Customers")
        Me.relationFK_Purchase_Details_Purchase = Me.Relations("FK_Purchase Details_Purchase")
        Me.relationFK_Purchase_Suppliers = Me.Relations("FK_Purchase_Suppliers")
        Me.relationFK_Orders_Customers7 = Me.Relations("FK_Orders_Customers7")
        Me.relationFK_CustomerPay_Customers6 = Me.Relations("FK_CustomerPay_Customers6")
        Me.relationFK_Order_Details_Products25 = Me.Relations("FK_Order Details_Products25")
        Me.relationFK_Purchase_Details_ProductID9 = Me.Relations("FK_Purchase Details_ProductID9")
        Me.relationFK_Order_Details_Products26 = Me.Relations("FK_Order Details_Products26")
        Me.relationFK_Order_Details_Products27 = Me.Relations("FK_Order Details_Products27")
        Me.relationFK_Products_Suppliers6 = Me.Relations("FK_Products_Suppliers6")
        Me.relationFK_Products_Suppliers7 = Me.Relations("FK_Products_Suppliers7")
        Me.relationFK_Order_Details_Products28 = Me.Relations("FK_Order Details_Products28")
        Me.relationFK_Products_Suppliers8 = Me.Relations("FK_Products_Suppliers8")
        Me.relationFK_Purchase_Suppliers3 = Me.Relations("FK_Purchase_Suppliers3")
        Me.relationFK_Products_Suppliers9 = Me.Relations("FK_Products_Suppliers9")
        Me.relationFK_Products_Suppliers10 = Me.Relations("FK_Products_Suppliers10")
        Me.relationFK_Order_Details_Products29 = Me.Relations("FK_Order Details_Products29")
        Me.relationFK_Purchase_Details_ProductID10 = Me.Relations("FK_Purchase Details_ProductID10")
        Me.relationFK_Order_Details_Products30 = Me.Relations("FK_Order Details_Products30")
        Me.relationFK_Order_Details_Products31 = Me.Relations("FK_Order Details_Products31")
    End Sub
    
End Class
End Namespace
