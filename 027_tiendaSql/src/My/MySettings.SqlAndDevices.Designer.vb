Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StartWaitSqlArriveb() As Boolean
            Get
                Return CType(Me("StartWaitSqlArriveb"),Boolean)
            End Get
            Set
                Me("StartWaitSqlArriveb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugDispSQL() As Boolean
            Get
                Return CType(Me("DebugDispSQL"),Boolean)
            End Get
            Set
                Me("DebugDispSQL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderNOPerStockF() As Boolean
            Get
                Return CType(Me("OrderNOPerStockF"),Boolean)
            End Get
            Set
                Me("OrderNOPerStockF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Orders_test1() As Boolean
            Get
                Return CType(Me("Orders_test1"),Boolean)
            End Get
            Set
                Me("Orders_test1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrderSaveTime() As Boolean
            Get
                Return CType(Me("OrderSaveTime"),Boolean)
            End Get
            Set
                Me("OrderSaveTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property ProductStatus() As Integer
            Get
                Return CType(Me("ProductStatus"),Integer)
            End Get
            Set
                Me("ProductStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RunOnly() As Boolean
            Get
                Return CType(Me("RunOnly"),Boolean)
            End Get
            Set
                Me("RunOnly") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.4")>  _
        Public Property Price1() As Decimal
            Get
                Return CType(Me("Price1"),Decimal)
            End Get
            Set
                Me("Price1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.32")>  _
        Public Property Price2() As Decimal
            Get
                Return CType(Me("Price2"),Decimal)
            End Get
            Set
                Me("Price2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property PriceBuy() As Decimal
            Get
                Return CType(Me("PriceBuy"),Decimal)
            End Get
            Set
                Me("PriceBuy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orders_Pic_show() As Boolean
            Get
                Return CType(Me("orders_Pic_show"),Boolean)
            End Get
            Set
                Me("orders_Pic_show") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Orders_SQL_Save_Orders() As Boolean
            Get
                Return CType(Me("Orders_SQL_Save_Orders"),Boolean)
            End Get
            Set
                Me("Orders_SQL_Save_Orders") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Orders_SQLSave_Orders() As Boolean
            Get
                Return CType(Me("Orders_SQLSave_Orders"),Boolean)
            End Get
            Set
                Me("Orders_SQLSave_Orders") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Orders_SQLSave_Order_Details() As Boolean
            Get
                Return CType(Me("Orders_SQLSave_Order_Details"),Boolean)
            End Get
            Set
                Me("Orders_SQLSave_Order_Details") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property DSPLine() As Decimal
            Get
                Return CType(Me("DSPLine"),Decimal)
            End Get
            Set
                Me("DSPLine") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SQL_Log1() As Boolean
            Get
                Return CType(Me("SQL_Log1"),Boolean)
            End Get
            Set
                Me("SQL_Log1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SQL_Log2() As Boolean
            Get
                Return CType(Me("SQL_Log2"),Boolean)
            End Get
            Set
                Me("SQL_Log2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Order_max() As Boolean
            Get
                Return CType(Me("Order_max"),Boolean)
            End Get
            Set
                Me("Order_max") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\data\jalvitia.mdf;Integ"& _ 
            "rated Security=True;User Instance=True;Context Connection=False")>  _
        Public Property Mutil_SQL_1() As String
            Get
                Return CType(Me("Mutil_SQL_1"),String)
            End Get
            Set
                Me("Mutil_SQL_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL1() As String
            Get
                Return CType(Me("Mutil_SQL1"),String)
            End Get
            Set
                Me("Mutil_SQL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_DDNS1() As String
            Get
                Return CType(Me("Mutil_DDNS1"),String)
            End Get
            Set
                Me("Mutil_DDNS1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL2() As String
            Get
                Return CType(Me("Mutil_SQL2"),String)
            End Get
            Set
                Me("Mutil_SQL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQLDDNS2() As Boolean
            Get
                Return CType(Me("SQLDDNS2"),Boolean)
            End Get
            Set
                Me("SQLDDNS2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQLDDNS3() As Boolean
            Get
                Return CType(Me("SQLDDNS3"),Boolean)
            End Get
            Set
                Me("SQLDDNS3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBoxCon_2() As String
            Get
                Return CType(Me("TextBoxCon_2"),String)
            End Get
            Set
                Me("TextBoxCon_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQLDDNS4() As Boolean
            Get
                Return CType(Me("SQLDDNS4"),Boolean)
            End Get
            Set
                Me("SQLDDNS4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQLDDNS5() As Boolean
            Get
                Return CType(Me("SQLDDNS5"),Boolean)
            End Get
            Set
                Me("SQLDDNS5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL3() As String
            Get
                Return CType(Me("Mutil_SQL3"),String)
            End Get
            Set
                Me("Mutil_SQL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL4() As String
            Get
                Return CType(Me("Mutil_SQL4"),String)
            End Get
            Set
                Me("Mutil_SQL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mutil_SQL5() As String
            Get
                Return CType(Me("Mutil_SQL5"),String)
            End Get
            Set
                Me("Mutil_SQL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Mutil_select() As Integer
            Get
                Return CType(Me("Mutil_select"),Integer)
            End Get
            Set
                Me("Mutil_select") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQLDDNS1() As Boolean
            Get
                Return CType(Me("SQLDDNS1"),Boolean)
            End Get
            Set
                Me("SQLDDNS1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnLPT() As Boolean
            Get
                Return CType(Me("prnLPT"),Boolean)
            End Get
            Set
                Me("prnLPT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("17")>  _
        Public Property prn_LPTFont() As Decimal
            Get
                Return CType(Me("prn_LPTFont"),Decimal)
            End Get
            Set
                Me("prn_LPTFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property product_food() As Boolean
            Get
                Return CType(Me("product_food"),Boolean)
            End Get
            Set
                Me("product_food") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersCusCheck() As Boolean
            Get
                Return CType(Me("OrdersCusCheck"),Boolean)
            End Get
            Set
                Me("OrdersCusCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CusText() As String
            Get
                Return CType(Me("CusText"),String)
            End Get
            Set
                Me("CusText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CashDCtrlByAdmin() As Boolean
            Get
                Return CType(Me("CashDCtrlByAdmin"),Boolean)
            End Get
            Set
                Me("CashDCtrlByAdmin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoAddUserCode() As Boolean
            Get
                Return CType(Me("AutoAddUserCode"),Boolean)
            End Get
            Set
                Me("AutoAddUserCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property POSNET_PORT() As String
            Get
                Return CType(Me("POSNET_PORT"),String)
            End Get
            Set
                Me("POSNET_PORT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DefaultPriceValue() As Decimal
            Get
                Return CType(Me("DefaultPriceValue"),Decimal)
            End Get
            Set
                Me("DefaultPriceValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Orders_Cus_AlbaranPath() As String
            Get
                Return CType(Me("Orders_Cus_AlbaranPath"),String)
            End Get
            Set
                Me("Orders_Cus_AlbaranPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Orders_Cus_FacturaPath() As String
            Get
                Return CType(Me("Orders_Cus_FacturaPath"),String)
            End Get
            Set
                Me("Orders_Cus_FacturaPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnOrderTAX() As Boolean
            Get
                Return CType(Me("prnOrderTAX"),Boolean)
            End Get
            Set
                Me("prnOrderTAX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnTicketSplit() As Boolean
            Get
                Return CType(Me("PrnTicketSplit"),Boolean)
            End Get
            Set
                Me("PrnTicketSplit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnTicketSplit2() As Boolean
            Get
                Return CType(Me("PrnTicketSplit2"),Boolean)
            End Get
            Set
                Me("PrnTicketSplit2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LPT1")>  _
        Public Property DirectPrint_Port() As String
            Get
                Return CType(Me("DirectPrint_Port"),String)
            End Get
            Set
                Me("DirectPrint_Port") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeRemark() As Boolean
            Get
                Return CType(Me("BarcodeRemark"),Boolean)
            End Get
            Set
                Me("BarcodeRemark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CajeroNoOption() As Boolean
            Get
                Return CType(Me("CajeroNoOption"),Boolean)
            End Get
            Set
                Me("CajeroNoOption") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PuchaseInputPreBarcode() As Boolean
            Get
                Return CType(Me("PuchaseInputPreBarcode"),Boolean)
            End Get
            Set
                Me("PuchaseInputPreBarcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersOutPutPrebarcodeRemark() As Boolean
            Get
                Return CType(Me("OrdersOutPutPrebarcodeRemark"),Boolean)
            End Get
            Set
                Me("OrdersOutPutPrebarcodeRemark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PreBarcodePreStr() As String
            Get
                Return CType(Me("PreBarcodePreStr"),String)
            End Get
            Set
                Me("PreBarcodePreStr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NewVV() As String
            Get
                Return CType(Me("NewVV"),String)
            End Get
            Set
                Me("NewVV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoShowOID() As Boolean
            Get
                Return CType(Me("NoShowOID"),Boolean)
            End Get
            Set
                Me("NoShowOID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property PreBarcodeAutoSelectTimeOut() As Decimal
            Get
                Return CType(Me("PreBarcodeAutoSelectTimeOut"),Decimal)
            End Get
            Set
                Me("PreBarcodeAutoSelectTimeOut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PreBarcodeMuitCodesAutoSelect() As Boolean
            Get
                Return CType(Me("PreBarcodeMuitCodesAutoSelect"),Boolean)
            End Get
            Set
                Me("PreBarcodeMuitCodesAutoSelect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowA1() As Boolean
            Get
                Return CType(Me("ShowA1"),Boolean)
            End Get
            Set
                Me("ShowA1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowA2() As Boolean
            Get
                Return CType(Me("ShowA2"),Boolean)
            End Get
            Set
                Me("ShowA2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowA3() As Boolean
            Get
                Return CType(Me("ShowA3"),Boolean)
            End Get
            Set
                Me("ShowA3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowA4() As Boolean
            Get
                Return CType(Me("ShowA4"),Boolean)
            End Get
            Set
                Me("ShowA4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpDirectPrice2() As Boolean
            Get
                Return CType(Me("ImpDirectPrice2"),Boolean)
            End Get
            Set
                Me("ImpDirectPrice2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersPriceReadonly() As Boolean
            Get
                Return CType(Me("OrdersPriceReadonly"),Boolean)
            End Get
            Set
                Me("OrdersPriceReadonly") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property PucheseConunt() As Integer
            Get
                Return CType(Me("PucheseConunt"),Integer)
            End Get
            Set
                Me("PucheseConunt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PanDianJi_1() As Boolean
            Get
                Return CType(Me("PanDianJi_1"),Boolean)
            End Get
            Set
                Me("PanDianJi_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8300系列")>  _
        Public Property PanDianJiModel() As String
            Get
                Return CType(Me("PanDianJiModel"),String)
            End Get
            Set
                Me("PanDianJiModel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2,1,1,1,1,1,1,0,1,0,2,2")>  _
        Public Property PDJ_AutoRecivedDataString() As String
            Get
                Return CType(Me("PDJ_AutoRecivedDataString"),String)
            End Get
            Set
                Me("PDJ_AutoRecivedDataString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1,1,2,1")>  _
        Public Property PDJ_AutoSendDataString() As String
            Get
                Return CType(Me("PDJ_AutoSendDataString"),String)
            End Get
            Set
                Me("PDJ_AutoSendDataString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PDJ_SlientMode() As Boolean
            Get
                Return CType(Me("PDJ_SlientMode"),Boolean)
            End Get
            Set
                Me("PDJ_SlientMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1")>  _
        Public Property PDJ_ComName() As String
            Get
                Return CType(Me("PDJ_ComName"),String)
            End Get
            Set
                Me("PDJ_ComName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PDA_Mode2() As Boolean
            Get
                Return CType(Me("PDA_Mode2"),Boolean)
            End Get
            Set
                Me("PDA_Mode2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Use3SerialFacturaID() As Boolean
            Get
                Return CType(Me("Use3SerialFacturaID"),Boolean)
            End Get
            Set
                Me("Use3SerialFacturaID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("VP.")>  _
        Public Property F2_Txt() As String
            Get
                Return CType(Me("F2_Txt"),String)
            End Get
            Set
                Me("F2_Txt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("VO.")>  _
        Public Property F3_Txt() As String
            Get
                Return CType(Me("F3_Txt"),String)
            End Get
            Set
                Me("F3_Txt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ComInicio() As Boolean
            Get
                Return CType(Me("ComInicio"),Boolean)
            End Get
            Set
                Me("ComInicio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersPunto() As Boolean
            Get
                Return CType(Me("OrdersPunto"),Boolean)
            End Get
            Set
                Me("OrdersPunto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property OrderPuntoRate() As Decimal
            Get
                Return CType(Me("OrderPuntoRate"),Decimal)
            End Get
            Set
                Me("OrderPuntoRate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowEmployye() As Boolean
            Get
                Return CType(Me("OrderListShowEmployye"),Boolean)
            End Get
            Set
                Me("OrderListShowEmployye") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CajeroNoShowStock() As Boolean
            Get
                Return CType(Me("CajeroNoShowStock"),Boolean)
            End Get
            Set
                Me("CajeroNoShowStock") = value
            End Set
        End Property
    End Class
End Namespace
