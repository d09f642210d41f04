Option Strict Off
Option Explicit On

Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Order Details")) Is Nothing) Then
                MyBase.Tables.Add(New Order_DetailsDataTable(ds.Tables("Order Details")))
            End If
            If (Not (ds.Tables("Orders")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersDataTable(ds.Tables("Orders")))
            End If
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("Purchase Details")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_DetailsDataTable(ds.Tables("Purchase Details")))
            End If
            If (Not (ds.Tables("Suppliers")) Is Nothing) Then
                MyBase.Tables.Add(New SuppliersDataTable(ds.Tables("Suppliers")))
            End If
            If (Not (ds.Tables("Categories")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriesDataTable(ds.Tables("Categories")))
            End If
            If (Not (ds.Tables("Order Subtotals Day")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_DayDataTable(ds.Tables("Order Subtotals Day")))
            End If
            If (Not (ds.Tables("Order Subtotals Month")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Subtotals_MonthDataTable(ds.Tables("Order Subtotals Month")))
            End If
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("String")) Is Nothing) Then
                MyBase.Tables.Add(New StringDataTable(ds.Tables("String")))
            End If
            If (Not (ds.Tables("CustomerOrdersOfPayStatus")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerOrdersOfPayStatusDataTable(ds.Tables("CustomerOrdersOfPayStatus")))
            End If
            If (Not (ds.Tables("CustomerPay")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerPayDataTable(ds.Tables("CustomerPay")))
            End If
            If (Not (ds.Tables("Order Qry Total")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Qry_TotalDataTable(ds.Tables("Order Qry Total")))
            End If
            If (Not (ds.Tables("DataTableA4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTableA4DataTable(ds.Tables("DataTableA4")))
            End If
            If (Not (ds.Tables("Purchase Qry Total")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Qry_TotalDataTable(ds.Tables("Purchase Qry Total")))
            End If
            If (Not (ds.Tables("file")) Is Nothing) Then
                MyBase.Tables.Add(New fileDataTable(ds.Tables("file")))
            End If
            If (Not (ds.Tables("ExpenseIncome")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeDataTable(ds.Tables("ExpenseIncome")))
            End If
            If (Not (ds.Tables("ExpenseIncomeText")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeTextDataTable(ds.Tables("ExpenseIncomeText")))
            End If
            If (Not (ds.Tables("ExpenseIncomeDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeDetailsDataTable(ds.Tables("ExpenseIncomeDetails")))
            End If
            If (Not (ds.Tables("ExpenseIncomeTotal")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseIncomeTotalDataTable(ds.Tables("ExpenseIncomeTotal")))
            End If
            If (Not (ds.Tables("PayMode2Dates")) Is Nothing) Then
                MyBase.Tables.Add(New PayMode2DatesDataTable(ds.Tables("PayMode2Dates")))
            End If
            If (Not (ds.Tables("PayMode2DatesDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PayMode2DatesDetailsDataTable(ds.Tables("PayMode2DatesDetails")))
            End If
            If (Not (ds.Tables("Order Top Products")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Top_ProductsDataTable(ds.Tables("Order Top Products")))
            End If
            If (Not (ds.Tables("Order Top Products2")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Top_Products2DataTable(ds.Tables("Order Top Products2")))
            End If
            If (Not (ds.Tables("Puchase Top Products2")) Is Nothing) Then
                MyBase.Tables.Add(New Puchase_Top_Products2DataTable(ds.Tables("Puchase Top Products2")))
            End If
            If (Not (ds.Tables("Order Details Ticket")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Details_TicketDataTable(ds.Tables("Order Details Ticket")))
            End If
            If (Not (ds.Tables("ProductsRemote")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsRemoteDataTable(ds.Tables("ProductsRemote")))
            End If
            If (Not (ds.Tables("Sales by Category")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_by_CategoryDataTable(ds.Tables("Sales by Category")))
            End If
            If (Not (ds.Tables("OrdersMonthReport")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersMonthReportDataTable(ds.Tables("OrdersMonthReport")))
            End If
            If (Not (ds.Tables("PucharseMonthReport")) Is Nothing) Then
                MyBase.Tables.Add(New PucharseMonthReportDataTable(ds.Tables("PucharseMonthReport")))
            End If
            If (Not (ds.Tables("SupplierPuchaseOfPayStatus")) Is Nothing) Then
                MyBase.Tables.Add(New SupplierPuchaseOfPayStatusDataTable(ds.Tables("SupplierPuchaseOfPayStatus")))
            End If
            If (Not (ds.Tables("StockName")) Is Nothing) Then
                MyBase.Tables.Add(New StockNameDataTable(ds.Tables("StockName")))
            End If
            If (Not (ds.Tables("Stock")) Is Nothing) Then
                MyBase.Tables.Add(New StockDataTable(ds.Tables("Stock")))
            End If
            If (Not (ds.Tables("StockDetails")) Is Nothing) Then
                MyBase.Tables.Add(New StockDetailsDataTable(ds.Tables("StockDetails")))
            End If
            If (Not (ds.Tables("StockDetailsList")) Is Nothing) Then
                MyBase.Tables.Add(New StockDetailsListDataTable(ds.Tables("StockDetailsList")))
            End If
            If (Not (ds.Tables("Products1")) Is Nothing) Then
                MyBase.Tables.Add(New Products1DataTable(ds.Tables("Products1")))
            End If
            If (Not (ds.Tables("Order Details1")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Details1DataTable(ds.Tables("Order Details1")))
            End If
            If (Not (ds.Tables("OrderByEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New OrderByEmployeeDataTable(ds.Tables("OrderByEmployee")))
            End If
            If (Not (ds.Tables("PurchaseTOTAL")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseTOTALDataTable(ds.Tables("PurchaseTOTAL")))
            End If
            If (Not (ds.Tables("OrderTOTAL")) Is Nothing) Then
                MyBase.Tables.Add(New OrderTOTALDataTable(ds.Tables("OrderTOTAL")))
            End If
            If (Not (ds.Tables("D_PurchaseHistory")) Is Nothing) Then
                MyBase.Tables.Add(New D_PurchaseHistoryDataTable(ds.Tables("D_PurchaseHistory")))
            End If
            If (Not (ds.Tables("D_OrdersHistory")) Is Nothing) Then
                MyBase.Tables.Add(New D_OrdersHistoryDataTable(ds.Tables("D_OrdersHistory")))
            End If
            If (Not (ds.Tables("DataTable2009")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2009DataTable(ds.Tables("DataTable2009")))
            End If
            If (Not (ds.Tables("DataTable2009-2")) Is Nothing) Then
                MyBase.Tables.Add(New _DataTable2009_2DataTable(ds.Tables("DataTable2009-2")))
            End If
            If (Not (ds.Tables("Order_Tax")) Is Nothing) Then
                MyBase.Tables.Add(New Order_TaxDataTable(ds.Tables("Order_Tax")))
            End If
            If (Not (ds.Tables("OrderDetails_Tax")) Is Nothing) Then
                MyBase.Tables.Add(New OrderDetails_TaxDataTable(ds.Tables("OrderDetails_Tax")))
            End If
            If (Not (ds.Tables("PuechasePreBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New PuechasePreBarcodeDataTable(ds.Tables("PuechasePreBarcode")))
            End If
            If (Not (ds.Tables("PreBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New PreBarcodeDataTable(ds.Tables("PreBarcode")))
            End If
            If (Not (ds.Tables("Products_PIC")) Is Nothing) Then
                MyBase.Tables.Add(New Products_PICDataTable(ds.Tables("Products_PIC")))
            End If
            If (Not (ds.Tables("ProPlus")) Is Nothing) Then
                MyBase.Tables.Add(New ProPlusDataTable(ds.Tables("ProPlus")))
            End If
            If (Not (ds.Tables("TransString")) Is Nothing) Then
                MyBase.Tables.Add(New TransStringDataTable(ds.Tables("TransString")))
            End If
            If (Not (ds.Tables("Orders2DatesDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Orders2DatesDetailsDataTable(ds.Tables("Orders2DatesDetails")))
            End If
            If (Not (ds.Tables("DataTableCusFac")) Is Nothing) Then
                MyBase.Tables.Add(New DataTableCusFacDataTable(ds.Tables("DataTableCusFac")))
            End If
            If (Not (ds.Tables("OrderDetailsRemote")) Is Nothing) Then
                MyBase.Tables.Add(New OrderDetailsRemoteDataTable(ds.Tables("OrderDetailsRemote")))
            End If
            If (Not (ds.Tables("Orders1")) Is Nothing) Then
                MyBase.Tables.Add(New Orders1DataTable(ds.Tables("Orders1")))
            End If
            If (Not (ds.Tables("OrdersDayRemote")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersDayRemoteDataTable(ds.Tables("OrdersDayRemote")))
            End If
            If (Not (ds.Tables("OrdersRemote")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersRemoteDataTable(ds.Tables("OrdersRemote")))
            End If
            If (Not (ds.Tables("EmployeeCommissions")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeCommissionsDataTable(ds.Tables("EmployeeCommissions")))
            End If
            If (Not (ds.Tables("Products11")) Is Nothing) Then
                MyBase.Tables.Add(New Products11DataTable(ds.Tables("Products11")))
            End If
            If (Not (ds.Tables("CusTotalFix")) Is Nothing) Then
                MyBase.Tables.Add(New CusTotalFixDataTable(ds.Tables("CusTotalFix")))
            End If
            If (Not (ds.Tables("Sys_log")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_logDataTable(ds.Tables("Sys_log")))
            End If
            If (Not (ds.Tables("Sys_log2")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log2DataTable(ds.Tables("Sys_log2")))
            End If
            If (Not (ds.Tables("Sys_log3")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log3DataTable(ds.Tables("Sys_log3")))
            End If
            If (Not (ds.Tables("Sys_log4")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log4DataTable(ds.Tables("Sys_log4")))
            End If
            If (Not (ds.Tables("OrdersIvaIncErr")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersIvaIncErrDataTable(ds.Tables("OrdersIvaIncErr")))
            End If
            If (Not (ds.Tables("ProductsTaxGroup")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsTaxGroupDataTable(ds.Tables("ProductsTaxGroup")))
            End If
            If (Not (ds.Tables("Customers_Adress")) Is Nothing) Then
                MyBase.Tables.Add(New Customers_AdressDataTable(ds.Tables("Customers_Adress")))
            End If
            If (Not (ds.Tables("Sys_log_All")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log_AllDataTable(ds.Tables("Sys_log_All")))
            End If
            If (Not (ds.Tables("Sys_log_All1")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log_All1DataTable(ds.Tables("Sys_log_All1")))
            End If
            If (Not (ds.Tables("Sys_log_All_B")) Is Nothing) Then
                MyBase.Tables.Add(New Sys_log_All_BDataTable(ds.Tables("Sys_log_All_B")))
            End If
            If (Not (ds.Tables("Orders_duplicadoAlb")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_duplicadoAlbDataTable(ds.Tables("Orders_duplicadoAlb")))
            End If
            If (Not (ds.Tables("Orders_duplicadoFac")) Is Nothing) Then
                MyBase.Tables.Add(New Orders_duplicadoFacDataTable(ds.Tables("Orders_duplicadoFac")))
            End If
            If (Not (ds.Tables("MinMaxFID")) Is Nothing) Then
                MyBase.Tables.Add(New MinMaxFIDDataTable(ds.Tables("MinMaxFID")))
            End If
            If (Not (ds.Tables("Vouchers")) Is Nothing) Then
                MyBase.Tables.Add(New VouchersDataTable(ds.Tables("Vouchers")))
            End If
            If (Not (ds.Tables("OrdersRemoteVIP")) Is Nothing) Then
                MyBase.Tables.Add(New OrdersRemoteVIPDataTable(ds.Tables("OrdersRemoteVIP")))
            End If
            If (Not (ds.Tables("cus_log")) Is Nothing) Then
                MyBase.Tables.Add(New cus_logDataTable(ds.Tables("cus_log")))
            End If
            If (Not (ds.Tables("RemoteStrs")) Is Nothing) Then
                MyBase.Tables.Add(New RemoteStrsDataTable(ds.Tables("RemoteStrs")))
            End If
            If (Not (ds.Tables("Color")) Is Nothing) Then
                MyBase.Tables.Add(New ColorDataTable(ds.Tables("Color")))
            End If
            If (Not (ds.Tables("Color1")) Is Nothing) Then
                MyBase.Tables.Add(New Color1DataTable(ds.Tables("Color1")))
            End If
            If (Not (ds.Tables("Size")) Is Nothing) Then
                MyBase.Tables.Add(New SizeDataTable(ds.Tables("Size")))
            End If
            If (Not (ds.Tables("ProductsModifyStock")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsModifyStockDataTable(ds.Tables("ProductsModifyStock")))
            End If
            If (Not (ds.Tables("tb_SpaceInfoTable")) Is Nothing) Then
                MyBase.Tables.Add(New tb_SpaceInfoTableDataTable(ds.Tables("tb_SpaceInfoTable")))
            End If
            If (Not (ds.Tables("tb_SpaceInfoTableTotal")) Is Nothing) Then
                MyBase.Tables.Add(New tb_SpaceInfoTableTotalDataTable(ds.Tables("tb_SpaceInfoTableTotal")))
            End If
            If (Not (ds.Tables("BarCode")) Is Nothing) Then
                MyBase.Tables.Add(New BarCodeDataTable(ds.Tables("BarCode")))
            End If
            If (Not (ds.Tables("CustomersSum")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersSumDataTable(ds.Tables("CustomersSum")))
            End If
            If (Not (ds.Tables("OrderDetailsRemote1")) Is Nothing) Then
                MyBase.Tables.Add(New OrderDetailsRemote1DataTable(ds.Tables("OrderDetailsRemote1")))
            End If
            If (Not (ds.Tables("Order_Tax_IvaNoInc")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Tax_IvaNoIncDataTable(ds.Tables("Order_Tax_IvaNoInc")))
            End If
            If (Not (ds.Tables("View_bakchk")) Is Nothing) Then
                MyBase.Tables.Add(New View_bakchkDataTable(ds.Tables("View_bakchk")))
            End If
            If (Not (ds.Tables("ProductUpdateLog")) Is Nothing) Then
                MyBase.Tables.Add(New ProductUpdateLogDataTable(ds.Tables("ProductUpdateLog")))
            End If
            If (Not (ds.Tables("EmployeeCommission")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeCommissionDataTable(ds.Tables("EmployeeCommission")))
            End If
            If (Not (ds.Tables(" EmployeeCommissionTotal")) Is Nothing) Then
                MyBase.Tables.Add(New _EmployeeCommissionTotalDataTable(ds.Tables(" EmployeeCommissionTotal")))
            End If
            If (Not (ds.Tables("DSP_CONFIG")) Is Nothing) Then
                MyBase.Tables.Add(New DSP_CONFIGDataTable(ds.Tables("DSP_CONFIG")))
            End If
            If (Not (ds.Tables("Suppliers1")) Is Nothing) Then
                MyBase.Tables.Add(New Suppliers1DataTable(ds.Tables("Suppliers1")))
            End If
            If (Not (ds.Tables("home")) Is Nothing) Then
                MyBase.Tables.Add(New homeDataTable(ds.Tables("home")))
            End If
            If (Not (ds.Tables("Purchaseplan")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseplanDataTable(ds.Tables("Purchaseplan")))
            End If
            If (Not (ds.Tables("PurchaseplanFromOrders1")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseplanFromOrders1DataTable(ds.Tables("PurchaseplanFromOrders1")))
            End If
            If (Not (ds.Tables("CustomerConsumerTrends")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerConsumerTrendsDataTable(ds.Tables("CustomerConsumerTrends")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("OrderAnalytics")) Is Nothing) Then
                MyBase.Tables.Add(New OrderAnalyticsDataTable(ds.Tables("OrderAnalytics")))
            End If
            If (Not (ds.Tables("OrderAnalyticsResult")) Is Nothing) Then
                MyBase.Tables.Add(New OrderAnalyticsResultDataTable(ds.Tables("OrderAnalyticsResult")))
            End If
            If (Not (ds.Tables("EmployeeTitle")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeTitleDataTable(ds.Tables("EmployeeTitle")))
            End If
            If (Not (ds.Tables("OrderAnalyticsStats")) Is Nothing) Then
                MyBase.Tables.Add(New OrderAnalyticsStatsDataTable(ds.Tables("OrderAnalyticsStats")))
            End If
            If (Not (ds.Tables("OrderAnalyticsStatsTableAdapter1")) Is Nothing) Then
                MyBase.Tables.Add(New OrderAnalyticsStatsTableAdapter1DataTable(ds.Tables("OrderAnalyticsStatsTableAdapter1")))
            End If
            If (Not (ds.Tables("ProductsLite")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsLiteDataTable(ds.Tables("ProductsLite")))
            End If
            If (Not (ds.Tables("Sales by Suppliers")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_by_SuppliersDataTable(ds.Tables("Sales by Suppliers")))
            End If
            If (Not (ds.Tables("Cart")) Is Nothing) Then
                MyBase.Tables.Add(New CartDataTable(ds.Tables("Cart")))
            End If
            If (Not (ds.Tables("TagColor")) Is Nothing) Then
                MyBase.Tables.Add(New TagColorDataTable(ds.Tables("TagColor")))
            End If
            If (Not (ds.Tables("Puchase_Top_Products_sum_TableAdapter")) Is Nothing) Then
                MyBase.Tables.Add(New Puchase_Top_Products_sum_TableAdapterDataTable(ds.Tables("Puchase_Top_Products_sum_TableAdapter")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Details() As Order_DetailsDataTable
        Get
            Return Me.tableOrder_Details
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Details() As Purchase_DetailsDataTable
        Get
            Return Me.tablePurchase_Details
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Suppliers() As SuppliersDataTable
        Get
            Return Me.tableSuppliers
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Categories() As CategoriesDataTable
        Get
            Return Me.tableCategories
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Day() As Order_Subtotals_DayDataTable
        Get
            Return Me.tableOrder_Subtotals_Day
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Subtotals_Month() As Order_Subtotals_MonthDataTable
        Get
            Return Me.tableOrder_Subtotals_Month
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _String() As StringDataTable
        Get
            Return Me.tableString
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerOrdersOfPayStatus() As CustomerOrdersOfPayStatusDataTable
        Get
            Return Me.tableCustomerOrdersOfPayStatus
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerPay() As CustomerPayDataTable
        Get
            Return Me.tableCustomerPay
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vouchers() As VouchersDataTable
        Get
            Return Me.tableVouchers
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdersRemoteVIP() As OrdersRemoteVIPDataTable
        Get
            Return Me.tableOrdersRemoteVIP
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cus_log() As cus_logDataTable
        Get
            Return Me.tablecus_log
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RemoteStrs() As RemoteStrsDataTable
        Get
            Return Me.tableRemoteStrs
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Color() As ColorDataTable
        Get
            Return Me.tableColor
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Color1() As Color1DataTable
        Get
            Return Me.tableColor1
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Size() As SizeDataTable
        Get
            Return Me.tableSize
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductsModifyStock() As ProductsModifyStockDataTable
        Get
            Return Me.tableProductsModifyStock
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_SpaceInfoTable() As tb_SpaceInfoTableDataTable
        Get
            Return Me.tabletb_SpaceInfoTable
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_SpaceInfoTableTotal() As tb_SpaceInfoTableTotalDataTable
        Get
            Return Me.tabletb_SpaceInfoTableTotal
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BarCode() As BarCodeDataTable
        Get
            Return Me.tableBarCode
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomersSum() As CustomersSumDataTable
        Get
            Return Me.tableCustomersSum
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderDetailsRemote1() As OrderDetailsRemote1DataTable
        Get
            Return Me.tableOrderDetailsRemote1
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Tax_IvaNoInc() As Order_Tax_IvaNoIncDataTable
        Get
            Return Me.tableOrder_Tax_IvaNoInc
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_bakchk() As View_bakchkDataTable
        Get
            Return Me.tableView_bakchk
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductUpdateLog() As ProductUpdateLogDataTable
        Get
            Return Me.tableProductUpdateLog
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeCommission() As EmployeeCommissionDataTable
        Get
            Return Me.tableEmployeeCommission
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _EmployeeCommissionTotal() As _EmployeeCommissionTotalDataTable
        Get
            Return Me.table_EmployeeCommissionTotal
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSP_CONFIG() As DSP_CONFIGDataTable
        Get
            Return Me.tableDSP_CONFIG
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Suppliers1() As Suppliers1DataTable
        Get
            Return Me.tableSuppliers1
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property home() As homeDataTable
        Get
            Return Me.tablehome
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchaseplan() As PurchaseplanDataTable
        Get
            Return Me.tablePurchaseplan
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchaseplanFromOrders1() As PurchaseplanFromOrders1DataTable
        Get
            Return Me.tablePurchaseplanFromOrders1
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerConsumerTrends() As CustomerConsumerTrendsDataTable
        Get
            Return Me.tableCustomerConsumerTrends
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderAnalytics() As OrderAnalyticsDataTable
        Get
            Return Me.tableOrderAnalytics
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderAnalyticsResult() As OrderAnalyticsResultDataTable
        Get
            Return Me.tableOrderAnalyticsResult
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeTitle() As EmployeeTitleDataTable
        Get
            Return Me.tableEmployeeTitle
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderAnalyticsStats() As OrderAnalyticsStatsDataTable
        Get
            Return Me.tableOrderAnalyticsStats
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderAnalyticsStatsTableAdapter1() As OrderAnalyticsStatsTableAdapter1DataTable
        Get
            Return Me.tableOrderAnalyticsStatsTableAdapter1
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductsLite() As ProductsLiteDataTable
        Get
            Return Me.tableProductsLite
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_by_Suppliers() As Sales_by_SuppliersDataTable
        Get
            Return Me.tableSales_by_Suppliers
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cart() As CartDataTable
        Get
            Return Me.tableCart
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TagColor() As TagColorDataTable
        Get
            Return Me.tableTagColor
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Puchase_Top_Products_sum_TableAdapter() As Puchase_Top_Products_sum_TableAdapterDataTable
        Get
            Return Me.tablePuchase_Top_Products_sum_TableAdapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As jalvitiaDataSet = CType(MyBase.Clone,jalvitiaDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchase_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSuppliers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Subtotals_Day() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Subtotals_Month() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_String() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomerOrdersOfPayStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomerPay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Qry_Total() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataTableA4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchase_Qry_Total() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeExpenseIncome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeExpenseIncomeText() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeExpenseIncomeDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeExpenseIncomeTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePayMode2Dates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePayMode2DatesDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Top_Products() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Top_Products2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePuchase_Top_Products2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Details_Ticket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductsRemote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSales_by_Category() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrdersMonthReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePucharseMonthReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSupplierPuchaseOfPayStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStockName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStockDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStockDetailsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProducts1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Details1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderByEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchaseTOTAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderTOTAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeD_PurchaseHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeD_OrdersHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataTable2009() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_DataTable2009_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Tax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderDetails_Tax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePuechasePreBarcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePreBarcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProducts_PIC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProPlus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTransString() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrders2DatesDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataTableCusFac() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderDetailsRemote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrders1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrdersDayRemote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrdersRemote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmployeeCommissions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProducts11() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCusTotalFix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrdersIvaIncErr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductsTaxGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomers_Adress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log_All() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log_All1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSys_log_All_B() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrders_duplicadoAlb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrders_duplicadoFac() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMinMaxFID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeVouchers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrdersRemoteVIP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecus_log() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRemoteStrs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeColor1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSize() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductsModifyStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetb_SpaceInfoTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetb_SpaceInfoTableTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBarCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomersSum() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderDetailsRemote1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrder_Tax_IvaNoInc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeView_bakchk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductUpdateLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmployeeCommission() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmployeeCommissionTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDSP_CONFIG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSuppliers1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializehome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchaseplan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchaseplanFromOrders1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomerConsumerTrends() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderAnalytics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderAnalyticsResult() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmployeeTitle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderAnalyticsStats() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderAnalyticsStatsTableAdapter1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductsLite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSales_by_Suppliers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTagColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePuchase_Top_Products_sum_TableAdapter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As jalvitiaDataSet = New jalvitiaDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrdersRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Purchase_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As SuppliersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Subtotals_DayRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Subtotals_DayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Subtotals_MonthRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Subtotals_MonthRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StringRowChangeEventHandler(ByVal sender As Object, ByVal e As StringRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Qry_TotalRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Qry_TotalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Purchase_Qry_TotalRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_Qry_TotalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fileRowChangeEventHandler(ByVal sender As Object, ByVal e As fileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PayMode2DatesRowChangeEventHandler(ByVal sender As Object, ByVal e As PayMode2DatesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PayMode2DatesDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As PayMode2DatesDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Top_ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Top_ProductsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Top_Products2RowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Top_Products2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Puchase_Top_Products2RowChangeEventHandler(ByVal sender As Object, ByVal e As Puchase_Top_Products2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Details_TicketRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Details_TicketRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductsRemoteRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRemoteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sales_by_CategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_by_CategoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrdersMonthReportRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersMonthReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PucharseMonthReportRowChangeEventHandler(ByVal sender As Object, ByVal e As PucharseMonthReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SupplierPuchaseOfPayStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As SupplierPuchaseOfPayStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockNameRowChangeEventHandler(ByVal sender As Object, ByVal e As StockNameRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockRowChangeEventHandler(ByVal sender As Object, ByVal e As StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As StockDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockDetailsListRowChangeEventHandler(ByVal sender As Object, ByVal e As StockDetailsListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Products1RowChangeEventHandler(ByVal sender As Object, ByVal e As Products1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Details1RowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Details1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrderByEmployeeRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderByEmployeeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseTOTALRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseTOTALRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrderTOTALRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderTOTALRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _DataTable2009_2RowChangeEventHandler(ByVal sender As Object, ByVal e As _DataTable2009_2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_TaxRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_TaxRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrderDetails_TaxRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderDetails_TaxRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PuechasePreBarcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As PuechasePreBarcodeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PreBarcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As PreBarcodeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Products_PICRowChangeEventHandler(ByVal sender As Object, ByVal e As Products_PICRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProPlusRowChangeEventHandler(ByVal sender As Object, ByVal e As ProPlusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TransStringRowChangeEventHandler(ByVal sender As Object, ByVal e As TransStringRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Orders2DatesDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Orders2DatesDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrderDetailsRemoteRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderDetailsRemoteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Orders1RowChangeEventHandler(ByVal sender As Object, ByVal e As Orders1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrdersDayRemoteRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersDayRemoteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrdersRemoteRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersRemoteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Products11RowChangeEventHandler(ByVal sender As Object, ByVal e As Products11RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_logRowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_logRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_log2RowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_log3RowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_log4RowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log4RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrdersIvaIncErrRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersIvaIncErrRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductsTaxGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsTaxGroupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_log_AllRowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log_AllRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_log_All1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log_All1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sys_log_All_BRowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log_All_BRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Orders_duplicadoAlbRowChangeEventHandler(ByVal sender As Object, ByVal e As Orders_duplicadoAlbRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Orders_duplicadoFacRowChangeEventHandler(ByVal sender As Object, ByVal e As Orders_duplicadoFacRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub VouchersRowChangeEventHandler(ByVal sender As Object, ByVal e As VouchersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrdersRemoteVIPRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersRemoteVIPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub cus_logRowChangeEventHandler(ByVal sender As Object, ByVal e As cus_logRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RemoteStrsRowChangeEventHandler(ByVal sender As Object, ByVal e As RemoteStrsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SizeRowChangeEventHandler(ByVal sender As Object, ByVal e As SizeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductsModifyStockRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsModifyStockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub tb_SpaceInfoTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tb_SpaceInfoTableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub tb_SpaceInfoTableTotalRowChangeEventHandler(ByVal sender As Object, ByVal e As tb_SpaceInfoTableTotalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrderDetailsRemote1RowChangeEventHandler(ByVal sender As Object, ByVal e As OrderDetailsRemote1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Order_Tax_IvaNoIncRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Tax_IvaNoIncRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub View_bakchkRowChangeEventHandler(ByVal sender As Object, ByVal e As View_bakchkRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductUpdateLogRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductUpdateLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _EmployeeCommissionTotalRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmployeeCommissionTotalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Suppliers1RowChangeEventHandler(ByVal sender As Object, ByVal e As Suppliers1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub homeRowChangeEventHandler(ByVal sender As Object, ByVal e As homeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseplanRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseplanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseplanFromOrders1RowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseplanFromOrders1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OrderAnalyticsStatsTableAdapter1RowChangeEventHandler(ByVal sender As Object, ByVal e As OrderAnalyticsStatsTableAdapter1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductsLiteRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsLiteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Sales_by_SuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_by_SuppliersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TagColorRowChangeEventHandler(ByVal sender As Object, ByVal e As TagColorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Puchase_Top_Products_sum_TableAdapterRowChangeEventHandler(ByVal sender As Object, ByVal e As Puchase_Top_Products_sum_TableAdapterRowChangeEvent)
    
End Class
End Namespace
