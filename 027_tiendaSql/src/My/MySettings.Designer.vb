Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DtoOneTicket() As Boolean
            Get
                Return CType(Me("DtoOneTicket"),Boolean)
            End Get
            Set
                Me("DtoOneTicket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoFillCash() As Boolean
            Get
                Return CType(Me("AutoFillCash"),Boolean)
            End Get
            Set
                Me("AutoFillCash") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CtotalVisible() As Boolean
            Get
                Return CType(Me("CtotalVisible"),Boolean)
            End Get
            Set
                Me("CtotalVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NumericUpDownEndTicket() As Integer
            Get
                Return CType(Me("NumericUpDownEndTicket"),Integer)
            End Get
            Set
                Me("NumericUpDownEndTicket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsrBarcode() As Boolean
            Get
                Return CType(Me("UsrBarcode"),Boolean)
            End Get
            Set
                Me("UsrBarcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property todo100() As Boolean
            Get
                Return CType(Me("todo100"),Boolean)
            End Get
            Set
                Me("todo100") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CheckBoxMutilPay() As Boolean
            Get
                Return CType(Me("CheckBoxMutilPay"),Boolean)
            End Get
            Set
                Me("CheckBoxMutilPay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property DefaultTaxType() As Integer
            Get
                Return CType(Me("DefaultTaxType"),Integer)
            End Get
            Set
                Me("DefaultTaxType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FacturaNoStock() As Boolean
            Get
                Return CType(Me("FacturaNoStock"),Boolean)
            End Get
            Set
                Me("FacturaNoStock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DoubleUnits() As Boolean
            Get
                Return CType(Me("DoubleUnits"),Boolean)
            End Get
            Set
                Me("DoubleUnits") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Use3Units() As Boolean
            Get
                Return CType(Me("Use3Units"),Boolean)
            End Get
            Set
                Me("Use3Units") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StockAlert() As Boolean
            Get
                Return CType(Me("StockAlert"),Boolean)
            End Get
            Set
                Me("StockAlert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DispPricePucharse() As Boolean
            Get
                Return CType(Me("DispPricePucharse"),Boolean)
            End Get
            Set
                Me("DispPricePucharse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property remote_noloadproductlist() As Boolean
            Get
                Return CType(Me("remote_noloadproductlist"),Boolean)
            End Get
            Set
                Me("remote_noloadproductlist") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Remote_User() As Boolean
            Get
                Return CType(Me("Remote_User"),Boolean)
            End Get
            Set
                Me("Remote_User") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckBoxPreview() As Boolean
            Get
                Return CType(Me("CheckBoxPreview"),Boolean)
            End Get
            Set
                Me("CheckBoxPreview") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RType() As String
            Get
                Return CType(Me("RType"),String)
            End Get
            Set
                Me("RType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterBarCodeName() As String
            Get
                Return CType(Me("PrinterBarCodeName"),String)
            End Get
            Set
                Me("PrinterBarCodeName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowSqlSelect() As Boolean
            Get
                Return CType(Me("ShowSqlSelect"),Boolean)
            End Get
            Set
                Me("ShowSqlSelect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property AlbaranP() As Decimal
            Get
                Return CType(Me("AlbaranP"),Decimal)
            End Get
            Set
                Me("AlbaranP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property FacturaP() As Decimal
            Get
                Return CType(Me("FacturaP"),Decimal)
            End Get
            Set
                Me("FacturaP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowPListWhen2SameBarcode() As Boolean
            Get
                Return CType(Me("ShowPListWhen2SameBarcode"),Boolean)
            End Get
            Set
                Me("ShowPListWhen2SameBarcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EAN13() As Boolean
            Get
                Return CType(Me("EAN13"),Boolean)
            End Get
            Set
                Me("EAN13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AfterAddProductTransToSale() As Boolean
            Get
                Return CType(Me("AfterAddProductTransToSale"),Boolean)
            End Get
            Set
                Me("AfterAddProductTransToSale") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnPrductPuchasePrice() As Boolean
            Get
                Return CType(Me("prnPrductPuchasePrice"),Boolean)
            End Get
            Set
                Me("prnPrductPuchasePrice") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnStockNoCalcMzero() As Boolean
            Get
                Return CType(Me("prnStockNoCalcMzero"),Boolean)
            End Get
            Set
                Me("prnStockNoCalcMzero") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EAN13First() As String
            Get
                Return CType(Me("EAN13First"),String)
            End Get
            Set
                Me("EAN13First") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property A4AlbaranFormat() As String
            Get
                Return CType(Me("A4AlbaranFormat"),String)
            End Get
            Set
                Me("A4AlbaranFormat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderUseBarCode() As Boolean
            Get
                Return CType(Me("OrderUseBarCode"),Boolean)
            End Get
            Set
                Me("OrderUseBarCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property A4AlbarabPrintHead() As Boolean
            Get
                Return CType(Me("A4AlbarabPrintHead"),Boolean)
            End Get
            Set
                Me("A4AlbarabPrintHead") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderA4New() As Boolean
            Get
                Return CType(Me("OrderA4New"),Boolean)
            End Get
            Set
                Me("OrderA4New") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrderFormatNewA4() As Boolean
            Get
                Return CType(Me("OrderFormatNewA4"),Boolean)
            End Get
            Set
                Me("OrderFormatNewA4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductListSmartFill() As Boolean
            Get
                Return CType(Me("ProductListSmartFill"),Boolean)
            End Get
            Set
                Me("ProductListSmartFill") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerSmartFill() As Boolean
            Get
                Return CType(Me("CustomerSmartFill"),Boolean)
            End Get
            Set
                Me("CustomerSmartFill") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CustomerList_ID() As Boolean
            Get
                Return CType(Me("CustomerList_ID"),Boolean)
            End Get
            Set
                Me("CustomerList_ID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CustomerList_Contac() As Boolean
            Get
                Return CType(Me("CustomerList_Contac"),Boolean)
            End Get
            Set
                Me("CustomerList_Contac") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CustomerList_PaymentState() As Boolean
            Get
                Return CType(Me("CustomerList_PaymentState"),Boolean)
            End Get
            Set
                Me("CustomerList_PaymentState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_BuyTotal() As Boolean
            Get
                Return CType(Me("CustomerList_BuyTotal"),Boolean)
            End Get
            Set
                Me("CustomerList_BuyTotal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_Paid() As Boolean
            Get
                Return CType(Me("CustomerList_Paid"),Boolean)
            End Get
            Set
                Me("CustomerList_Paid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CustomerList_LastBuyDate() As Boolean
            Get
                Return CType(Me("CustomerList_LastBuyDate"),Boolean)
            End Get
            Set
                Me("CustomerList_LastBuyDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Vista() As Boolean
            Get
                Return CType(Me("Vista"),Boolean)
            End Get
            Set
                Me("Vista") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnTicketUnicode() As Boolean
            Get
                Return CType(Me("PrnTicketUnicode"),Boolean)
            End Get
            Set
                Me("PrnTicketUnicode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductListShowUni2Instock() As Boolean
            Get
                Return CType(Me("ProductListShowUni2Instock"),Boolean)
            End Get
            Set
                Me("ProductListShowUni2Instock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StockPreviwType() As String
            Get
                Return CType(Me("StockPreviwType"),String)
            End Get
            Set
                Me("StockPreviwType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BaiZhiAlert() As Decimal
            Get
                Return CType(Me("BaiZhiAlert"),Decimal)
            End Get
            Set
                Me("BaiZhiAlert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShiPinBaoZhiQi() As Boolean
            Get
                Return CType(Me("ShiPinBaoZhiQi"),Boolean)
            End Get
            Set
                Me("ShiPinBaoZhiQi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Net_Remote_User() As String
            Get
                Return CType(Me("Net_Remote_User"),String)
            End Get
            Set
                Me("Net_Remote_User") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Net_Remote_Client() As Boolean
            Get
                Return CType(Me("Net_Remote_Client"),Boolean)
            End Get
            Set
                Me("Net_Remote_Client") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Net_Remote_Connecting1() As String
            Get
                Return CType(Me("Net_Remote_Connecting1"),String)
            End Get
            Set
                Me("Net_Remote_Connecting1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Net_Remote_Connecting2() As String
            Get
                Return CType(Me("Net_Remote_Connecting2"),String)
            End Get
            Set
                Me("Net_Remote_Connecting2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Net_Remote_Connecting3() As String
            Get
                Return CType(Me("Net_Remote_Connecting3"),String)
            End Get
            Set
                Me("Net_Remote_Connecting3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Net_Remote_Connecting4() As String
            Get
                Return CType(Me("Net_Remote_Connecting4"),String)
            End Get
            Set
                Me("Net_Remote_Connecting4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Net_Remote_Connecting5() As String
            Get
                Return CType(Me("Net_Remote_Connecting5"),String)
            End Get
            Set
                Me("Net_Remote_Connecting5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Debug() As Boolean
            Get
                Return CType(Me("Debug"),Boolean)
            End Get
            Set
                Me("Debug") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("请选择")>  _
        Public Property Rennono1() As String
            Get
                Return CType(Me("Rennono1"),String)
            End Get
            Set
                Me("Rennono1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductExportPrice2() As Boolean
            Get
                Return CType(Me("ProductExportPrice2"),Boolean)
            End Get
            Set
                Me("ProductExportPrice2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodePrice2() As Boolean
            Get
                Return CType(Me("BarcodePrice2"),Boolean)
            End Get
            Set
                Me("BarcodePrice2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.75")>  _
        Public Property BarcodePagTop() As Decimal
            Get
                Return CType(Me("BarcodePagTop"),Decimal)
            End Get
            Set
                Me("BarcodePagTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property BarcodePagButtom() As Decimal
            Get
                Return CType(Me("BarcodePagButtom"),Decimal)
            End Get
            Set
                Me("BarcodePagButtom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.75")>  _
        Public Property BarcodePagLeft() As Decimal
            Get
                Return CType(Me("BarcodePagLeft"),Decimal)
            End Get
            Set
                Me("BarcodePagLeft") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.5")>  _
        Public Property BarcodePagRight() As Decimal
            Get
                Return CType(Me("BarcodePagRight"),Decimal)
            End Get
            Set
                Me("BarcodePagRight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarCodePagCustomer() As Boolean
            Get
                Return CType(Me("BarCodePagCustomer"),Boolean)
            End Get
            Set
                Me("BarCodePagCustomer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodePrintPrview() As Boolean
            Get
                Return CType(Me("BarcodePrintPrview"),Boolean)
            End Get
            Set
                Me("BarcodePrintPrview") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DSPType() As String
            Get
                Return CType(Me("DSPType"),String)
            End Get
            Set
                Me("DSPType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Por defecto el nombre 1")>  _
        Public Property ProductNameY1() As String
            Get
                Return CType(Me("ProductNameY1"),String)
            End Get
            Set
                Me("ProductNameY1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Por defecto el nombre 2")>  _
        Public Property ProductNameY2() As String
            Get
                Return CType(Me("ProductNameY2"),String)
            End Get
            Set
                Me("ProductNameY2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Por defecto el nombre 3")>  _
        Public Property ProductNameY3() As String
            Get
                Return CType(Me("ProductNameY3"),String)
            End Get
            Set
                Me("ProductNameY3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQLDDNS() As Boolean
            Get
                Return CType(Me("SQLDDNS"),Boolean)
            End Get
            Set
                Me("SQLDDNS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PshowPic() As Boolean
            Get
                Return CType(Me("PshowPic"),Boolean)
            End Get
            Set
                Me("PshowPic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TicketNew() As Boolean
            Get
                Return CType(Me("TicketNew"),Boolean)
            End Get
            Set
                Me("TicketNew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TicketCantDemil() As Boolean
            Get
                Return CType(Me("TicketCantDemil"),Boolean)
            End Get
            Set
                Me("TicketCantDemil") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FacturaIvaDetails() As Boolean
            Get
                Return CType(Me("FacturaIvaDetails"),Boolean)
            End Get
            Set
                Me("FacturaIvaDetails") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersVarioProductNoUpdate() As Boolean
            Get
                Return CType(Me("OrdersVarioProductNoUpdate"),Boolean)
            End Get
            Set
                Me("OrdersVarioProductNoUpdate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Todo100New() As Boolean
            Get
                Return CType(Me("Todo100New"),Boolean)
            End Get
            Set
                Me("Todo100New") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property V_Stock() As Boolean
            Get
                Return CType(Me("V_Stock"),Boolean)
            End Get
            Set
                Me("V_Stock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrderDispChange() As Boolean
            Get
                Return CType(Me("OrderDispChange"),Boolean)
            End Get
            Set
                Me("OrderDispChange") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrderUnRegPDel() As Boolean
            Get
                Return CType(Me("OrderUnRegPDel"),Boolean)
            End Get
            Set
                Me("OrderUnRegPDel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductSAdd() As Boolean
            Get
                Return CType(Me("ProductSAdd"),Boolean)
            End Get
            Set
                Me("ProductSAdd") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPrnById() As Boolean
            Get
                Return CType(Me("OrderPrnById"),Boolean)
            End Get
            Set
                Me("OrderPrnById") = value
            End Set
        End Property
    End Class
End Namespace
