Option Strict On
Option Explicit On

Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ListNoDelButton() As Boolean
            Get
                Return CType(Me("ListNoDelButton"),Boolean)
            End Get
            Set
                Me("ListNoDelButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PanDianJi_ExportePVP0() As Boolean
            Get
                Return CType(Me("PanDianJi_ExportePVP0"),Boolean)
            End Get
            Set
                Me("PanDianJi_ExportePVP0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property PandianjiPNAME_Leaght() As Decimal
            Get
                Return CType(Me("PandianjiPNAME_Leaght"),Decimal)
            End Get
            Set
                Me("PandianjiPNAME_Leaght") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Ropa_Size_Step() As Decimal
            Get
                Return CType(Me("Ropa_Size_Step"),Decimal)
            End Get
            Set
                Me("Ropa_Size_Step") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8848")>  _
        Public Property Cus_Dto_1() As String
            Get
                Return CType(Me("Cus_Dto_1"),String)
            End Get
            Set
                Me("Cus_Dto_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderProductUseP4Dto() As Boolean
            Get
                Return CType(Me("OrderProductUseP4Dto"),Boolean)
            End Get
            Set
                Me("OrderProductUseP4Dto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("*")>  _
        Public Property ProductCanNotDto() As String
            Get
                Return CType(Me("ProductCanNotDto"),String)
            End Get
            Set
                Me("ProductCanNotDto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersFacturaCobocalleja() As Boolean
            Get
                Return CType(Me("OrdersFacturaCobocalleja"),Boolean)
            End Get
            Set
                Me("OrdersFacturaCobocalleja") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL1_name() As String
            Get
                Return CType(Me("Mutil_SQL1_name"),String)
            End Get
            Set
                Me("Mutil_SQL1_name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL2_name() As String
            Get
                Return CType(Me("Mutil_SQL2_name"),String)
            End Get
            Set
                Me("Mutil_SQL2_name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL3_name() As String
            Get
                Return CType(Me("Mutil_SQL3_name"),String)
            End Get
            Set
                Me("Mutil_SQL3_name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL4_name() As String
            Get
                Return CType(Me("Mutil_SQL4_name"),String)
            End Get
            Set
                Me("Mutil_SQL4_name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL5_name() As String
            Get
                Return CType(Me("Mutil_SQL5_name"),String)
            End Get
            Set
                Me("Mutil_SQL5_name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RemoteSlientMode() As Boolean
            Get
                Return CType(Me("RemoteSlientMode"),Boolean)
            End Get
            Set
                Me("RemoteSlientMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSQL() As Boolean
            Get
                Return CType(Me("RemoteSQL"),Boolean)
            End Get
            Set
                Me("RemoteSQL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteExporte() As Boolean
            Get
                Return CType(Me("RemoteExporte"),Boolean)
            End Get
            Set
                Me("RemoteExporte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1433")>  _
        Public Property RemotePort() As Decimal
            Get
                Return CType(Me("RemotePort"),Decimal)
            End Get
            Set
                Me("RemotePort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SMSserver() As String
            Get
                Return CType(Me("SMSserver"),String)
            End Get
            Set
                Me("SMSserver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SMSserverDDNS() As Boolean
            Get
                Return CType(Me("SMSserverDDNS"),Boolean)
            End Get
            Set
                Me("SMSserverDDNS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property MainDiamelBits() As Decimal
            Get
                Return CType(Me("MainDiamelBits"),Decimal)
            End Get
            Set
                Me("MainDiamelBits") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property MainSaleDiamelBits() As Decimal
            Get
                Return CType(Me("MainSaleDiamelBits"),Decimal)
            End Get
            Set
                Me("MainSaleDiamelBits") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StockShowSuppliers() As Boolean
            Get
                Return CType(Me("StockShowSuppliers"),Boolean)
            End Get
            Set
                Me("StockShowSuppliers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PUNTOServer() As String
            Get
                Return CType(Me("PUNTOServer"),String)
            End Get
            Set
                Me("PUNTOServer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PUNTOServerDDNS() As Boolean
            Get
                Return CType(Me("PUNTOServerDDNS"),Boolean)
            End Get
            Set
                Me("PUNTOServerDDNS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_VIP() As Boolean
            Get
                Return CType(Me("CustomerList_VIP"),Boolean)
            End Get
            Set
                Me("CustomerList_VIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_NIF() As Boolean
            Get
                Return CType(Me("CustomerList_NIF"),Boolean)
            End Get
            Set
                Me("CustomerList_NIF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemotePunto() As Boolean
            Get
                Return CType(Me("RemotePunto"),Boolean)
            End Get
            Set
                Me("RemotePunto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PUNTOSqlLocal() As Boolean
            Get
                Return CType(Me("PUNTOSqlLocal"),Boolean)
            End Get
            Set
                Me("PUNTOSqlLocal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PrnHead2WhenFac() As Boolean
            Get
                Return CType(Me("PrnHead2WhenFac"),Boolean)
            End Get
            Set
                Me("PrnHead2WhenFac") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductNoInportImageUseBracode() As Boolean
            Get
                Return CType(Me("ProductNoInportImageUseBracode"),Boolean)
            End Get
            Set
                Me("ProductNoInportImageUseBracode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductNoInportImageUseSupplyID() As Boolean
            Get
                Return CType(Me("ProductNoInportImageUseSupplyID"),Boolean)
            End Get
            Set
                Me("ProductNoInportImageUseSupplyID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductAutoClearExipDtoDate() As Boolean
            Get
                Return CType(Me("ProductAutoClearExipDtoDate"),Boolean)
            End Get
            Set
                Me("ProductAutoClearExipDtoDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductAddNoFill() As Boolean
            Get
                Return CType(Me("ProductAddNoFill"),Boolean)
            End Get
            Set
                Me("ProductAddNoFill") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15:30")>  _
        Public Property ReportAM() As String
            Get
                Return CType(Me("ReportAM"),String)
            End Get
            Set
                Me("ReportAM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10/01/2009 15:30:00")>  _
        Public Property ReportTime() As Date
            Get
                Return CType(Me("ReportTime"),Date)
            End Get
            Set
                Me("ReportTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("001")>  _
        Public Property RemoteShopNumber() As String
            Get
                Return CType(Me("RemoteShopNumber"),String)
            End Get
            Set
                Me("RemoteShopNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersEmployyeDayReport() As Boolean
            Get
                Return CType(Me("OrdersEmployyeDayReport"),Boolean)
            End Get
            Set
                Me("OrdersEmployyeDayReport") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseCustomerTax() As Boolean
            Get
                Return CType(Me("UseCustomerTax"),Boolean)
            End Get
            Set
                Me("UseCustomerTax") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderF8NoShowEveryThing() As Boolean
            Get
                Return CType(Me("OrderF8NoShowEveryThing"),Boolean)
            End Get
            Set
                Me("OrderF8NoShowEveryThing") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersTicketDetailsNoIncTax() As Boolean
            Get
                Return CType(Me("OrdersTicketDetailsNoIncTax"),Boolean)
            End Get
            Set
                Me("OrdersTicketDetailsNoIncTax") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 使用双密码验证() As Boolean
            Get
                Return CType(Me("使用双密码验证"),Boolean)
            End Get
            Set
                Me("使用双密码验证") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseDoublePassword() As Boolean
            Get
                Return CType(Me("UseDoublePassword"),Boolean)
            End Get
            Set
                Me("UseDoublePassword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InformeDay() As Boolean
            Get
                Return CType(Me("InformeDay"),Boolean)
            End Get
            Set
                Me("InformeDay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property newVisionREG() As Boolean
            Get
                Return CType(Me("newVisionREG"),Boolean)
            End Get
            Set
                Me("newVisionREG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP_Dto_WZ() As String
            Get
                Return CType(Me("VIP_Dto_WZ"),String)
            End Get
            Set
                Me("VIP_Dto_WZ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PDA2() As Boolean
            Get
                Return CType(Me("PDA2"),Boolean)
            End Get
            Set
                Me("PDA2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersDtoDto() As Boolean
            Get
                Return CType(Me("OrdersDtoDto"),Boolean)
            End Get
            Set
                Me("OrdersDtoDto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Imp3Units() As Boolean
            Get
                Return CType(Me("Imp3Units"),Boolean)
            End Get
            Set
                Me("Imp3Units") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property postest() As String
            Get
                Return CType(Me("postest"),String)
            End Get
            Set
                Me("postest") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQL_Import() As Boolean
            Get
                Return CType(Me("SQL_Import"),Boolean)
            End Get
            Set
                Me("SQL_Import") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowEmplyye() As Boolean
            Get
                Return CType(Me("OrderListShowEmplyye"),Boolean)
            End Get
            Set
                Me("OrderListShowEmplyye") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderOrderByLast2Codes() As Boolean
            Get
                Return CType(Me("OrderOrderByLast2Codes"),Boolean)
            End Get
            Set
                Me("OrderOrderByLast2Codes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersSyncPriceChange() As Boolean
            Get
                Return CType(Me("OrdersSyncPriceChange"),Boolean)
            End Get
            Set
                Me("OrdersSyncPriceChange") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_City() As Boolean
            Get
                Return CType(Me("CustomerList_City"),Boolean)
            End Get
            Set
                Me("CustomerList_City") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.21")>  _
        Public Property DefaultTax() As Double
            Get
                Return CType(Me("DefaultTax"),Double)
            End Get
            Set
                Me("DefaultTax") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintedNoChgOrdersDetails() As Boolean
            Get
                Return CType(Me("PrintedNoChgOrdersDetails"),Boolean)
            End Get
            Set
                Me("PrintedNoChgOrdersDetails") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property IVA_SYS3() As Decimal
            Get
                Return CType(Me("IVA_SYS3"),Decimal)
            End Get
            Set
                Me("IVA_SYS3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property IVA_SYS2() As Decimal
            Get
                Return CType(Me("IVA_SYS2"),Decimal)
            End Get
            Set
                Me("IVA_SYS2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("21")>  _
        Public Property IVA_SYS1() As Decimal
            Get
                Return CType(Me("IVA_SYS1"),Decimal)
            End Get
            Set
                Me("IVA_SYS1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5.2")>  _
        Public Property IVA_SYS1_1() As Decimal
            Get
                Return CType(Me("IVA_SYS1_1"),Decimal)
            End Get
            Set
                Me("IVA_SYS1_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.4")>  _
        Public Property IVA_SYS2_1() As Decimal
            Get
                Return CType(Me("IVA_SYS2_1"),Decimal)
            End Get
            Set
                Me("IVA_SYS2_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")>  _
        Public Property IVA_SYS3_1() As Decimal
            Get
                Return CType(Me("IVA_SYS3_1"),Decimal)
            End Get
            Set
                Me("IVA_SYS3_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeRopaSupplier() As Boolean
            Get
                Return CType(Me("BarcodeRopaSupplier"),Boolean)
            End Get
            Set
                Me("BarcodeRopaSupplier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeRopaSupplier2() As Boolean
            Get
                Return CType(Me("BarcodeRopaSupplier2"),Boolean)
            End Get
            Set
                Me("BarcodeRopaSupplier2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeEAN13() As Boolean
            Get
                Return CType(Me("BarcodeEAN13"),Boolean)
            End Get
            Set
                Me("BarcodeEAN13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property NumericUpDownSup() As Decimal
            Get
                Return CType(Me("NumericUpDownSup"),Decimal)
            End Get
            Set
                Me("NumericUpDownSup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property NumericUpDownUSE() As Decimal
            Get
                Return CType(Me("NumericUpDownUSE"),Decimal)
            End Get
            Set
                Me("NumericUpDownUSE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BarcodeRopaSupplier2_fujia() As String
            Get
                Return CType(Me("BarcodeRopaSupplier2_fujia"),String)
            End Get
            Set
                Me("BarcodeRopaSupplier2_fujia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RopaSizeTrans() As Boolean
            Get
                Return CType(Me("RopaSizeTrans"),Boolean)
            End Get
            Set
                Me("RopaSizeTrans") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RopaBusca() As Boolean
            Get
                Return CType(Me("RopaBusca"),Boolean)
            End Get
            Set
                Me("RopaBusca") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ConsumerOnPurchaseToolStripMenuItem() As Boolean
            Get
                Return CType(Me("ConsumerOnPurchaseToolStripMenuItem"),Boolean)
            End Get
            Set
                Me("ConsumerOnPurchaseToolStripMenuItem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property Numeric_SyncRemote() As Decimal
            Get
                Return CType(Me("Numeric_SyncRemote"),Decimal)
            End Get
            Set
                Me("Numeric_SyncRemote") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSQLStock() As Boolean
            Get
                Return CType(Me("RemoteSQLStock"),Boolean)
            End Get
            Set
                Me("RemoteSQLStock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpValeCid1() As Boolean
            Get
                Return CType(Me("ImpValeCid1"),Boolean)
            End Get
            Set
                Me("ImpValeCid1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarCodeCode128() As Boolean
            Get
                Return CType(Me("BarCodeCode128"),Boolean)
            End Get
            Set
                Me("BarCodeCode128") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property remoteStockFiter() As Boolean
            Get
                Return CType(Me("remoteStockFiter"),Boolean)
            End Get
            Set
                Me("remoteStockFiter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CloseWindowAfterOrder() As Boolean
            Get
                Return CType(Me("CloseWindowAfterOrder"),Boolean)
            End Get
            Set
                Me("CloseWindowAfterOrder") = value
            End Set
        End Property
    End Class
End Namespace
