Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSQLNoCalcLocal() As Boolean
            Get
                Return CType(Me("RemoteSQLNoCalcLocal"),Boolean)
            End Get
            Set
                Me("RemoteSQLNoCalcLocal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSQLnoOrderByDate() As Boolean
            Get
                Return CType(Me("RemoteSQLnoOrderByDate"),Boolean)
            End Get
            Set
                Me("RemoteSQLnoOrderByDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemotePicShowCatalog1() As Boolean
            Get
                Return CType(Me("RemotePicShowCatalog1"),Boolean)
            End Get
            Set
                Me("RemotePicShowCatalog1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\Data\jalvitia.mdf;Integr"& _ 
            "ated Security=True;User Instance=True;Context Connection=False")>  _
        Public Property ConnectionString_bak() As String
            Get
                Return CType(Me("ConnectionString_bak"),String)
            End Get
            Set
                Me("ConnectionString_bak") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bakup")>  _
        Public Property BakupPath() As String
            Get
                Return CType(Me("BakupPath"),String)
            End Get
            Set
                Me("BakupPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property XianSBFB() As Boolean
            Get
                Return CType(Me("XianSBFB"),Boolean)
            End Get
            Set
                Me("XianSBFB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersVarioNameFijo() As Boolean
            Get
                Return CType(Me("OrdersVarioNameFijo"),Boolean)
            End Get
            Set
                Me("OrdersVarioNameFijo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MainNoDateTime() As Boolean
            Get
                Return CType(Me("MainNoDateTime"),Boolean)
            End Get
            Set
                Me("MainNoDateTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Remind_Orders_ChgProduct() As Boolean
            Get
                Return CType(Me("Remind_Orders_ChgProduct"),Boolean)
            End Get
            Set
                Me("Remind_Orders_ChgProduct") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Remind_Bakup_dbsize_more_then_500mb() As Boolean
            Get
                Return CType(Me("Remind_Bakup_dbsize_more_then_500mb"),Boolean)
            End Get
            Set
                Me("Remind_Bakup_dbsize_more_then_500mb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersFindIncPname() As Boolean
            Get
                Return CType(Me("OrdersFindIncPname"),Boolean)
            End Get
            Set
                Me("OrdersFindIncPname") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TicketPrintHead() As Boolean
            Get
                Return CType(Me("TicketPrintHead"),Boolean)
            End Get
            Set
                Me("TicketPrintHead") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Order2010PIC_ColPriceShow() As Boolean
            Get
                Return CType(Me("Order2010PIC_ColPriceShow"),Boolean)
            End Get
            Set
                Me("Order2010PIC_ColPriceShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property PrnHead() As Integer
            Get
                Return CType(Me("PrnHead"),Integer)
            End Get
            Set
                Me("PrnHead") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TicketPrintHead1() As Boolean
            Get
                Return CType(Me("TicketPrintHead1"),Boolean)
            End Get
            Set
                Me("TicketPrintHead1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintTicketTaxDetails() As Boolean
            Get
                Return CType(Me("PrintTicketTaxDetails"),Boolean)
            End Get
            Set
                Me("PrintTicketTaxDetails") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BarCodeSimpleLabel() As String
            Get
                Return CType(Me("BarCodeSimpleLabel"),String)
            End Get
            Set
                Me("BarCodeSimpleLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property ChnTicketSubTotalCusSpace() As Decimal
            Get
                Return CType(Me("ChnTicketSubTotalCusSpace"),Decimal)
            End Get
            Set
                Me("ChnTicketSubTotalCusSpace") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderReturnToXX2() As Boolean
            Get
                Return CType(Me("OrderReturnToXX2"),Boolean)
            End Get
            Set
                Me("OrderReturnToXX2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IsClientPC() As Boolean
            Get
                Return CType(Me("IsClientPC"),Boolean)
            End Get
            Set
                Me("IsClientPC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PuntoEnCode() As Boolean
            Get
                Return CType(Me("PuntoEnCode"),Boolean)
            End Get
            Set
                Me("PuntoEnCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RemindSyncDatetime() As Boolean
            Get
                Return CType(Me("RemindSyncDatetime"),Boolean)
            End Get
            Set
                Me("RemindSyncDatetime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property OrderValeUseDateLimit() As Decimal
            Get
                Return CType(Me("OrderValeUseDateLimit"),Decimal)
            End Get
            Set
                Me("OrderValeUseDateLimit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderValeNoIncStarProducts() As Boolean
            Get
                Return CType(Me("OrderValeNoIncStarProducts"),Boolean)
            End Get
            Set
                Me("OrderValeNoIncStarProducts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CusPriceTrack() As Boolean
            Get
                Return CType(Me("CusPriceTrack"),Boolean)
            End Get
            Set
                Me("CusPriceTrack") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderExactCalcProfit() As Boolean
            Get
                Return CType(Me("OrderExactCalcProfit"),Boolean)
            End Get
            Set
                Me("OrderExactCalcProfit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PurchaseUpdateSupplier() As Boolean
            Get
                Return CType(Me("PurchaseUpdateSupplier"),Boolean)
            End Get
            Set
                Me("PurchaseUpdateSupplier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_Region() As Boolean
            Get
                Return CType(Me("CustomerList_Region"),Boolean)
            End Get
            Set
                Me("CustomerList_Region") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_Adress() As Boolean
            Get
                Return CType(Me("CustomerList_Adress"),Boolean)
            End Get
            Set
                Me("CustomerList_Adress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerList_PostCode() As Boolean
            Get
                Return CType(Me("CustomerList_PostCode"),Boolean)
            End Get
            Set
                Me("CustomerList_PostCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderOrderByLastCode() As Boolean
            Get
                Return CType(Me("OrderOrderByLastCode"),Boolean)
            End Get
            Set
                Me("OrderOrderByLastCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PayModeCusPrePay() As Boolean
            Get
                Return CType(Me("PayModeCusPrePay"),Boolean)
            End Get
            Set
                Me("PayModeCusPrePay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseEmployyeComision() As Boolean
            Get
                Return CType(Me("UseEmployyeComision"),Boolean)
            End Get
            Set
                Me("UseEmployyeComision") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowPucharseTotalInOrders() As Boolean
            Get
                Return CType(Me("ShowPucharseTotalInOrders"),Boolean)
            End Get
            Set
                Me("ShowPucharseTotalInOrders") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductSAddDt() As Boolean
            Get
                Return CType(Me("ProductSAddDt"),Boolean)
            End Get
            Set
                Me("ProductSAddDt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductSRemarkToPname2() As Boolean
            Get
                Return CType(Me("ProductSRemarkToPname2"),Boolean)
            End Get
            Set
                Me("ProductSRemarkToPname2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property isLock() As Boolean
            Get
                Return CType(Me("isLock"),Boolean)
            End Get
            Set
                Me("isLock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order2010PIC_OrderByFamilyIdDesc() As Boolean
            Get
                Return CType(Me("Order2010PIC_OrderByFamilyIdDesc"),Boolean)
            End Get
            Set
                Me("Order2010PIC_OrderByFamilyIdDesc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExpOrderBuBarcode() As Boolean
            Get
                Return CType(Me("ExpOrderBuBarcode"),Boolean)
            End Get
            Set
                Me("ExpOrderBuBarcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Order2010PIC_showOfertaNew() As Boolean
            Get
                Return CType(Me("Order2010PIC_showOfertaNew"),Boolean)
            End Get
            Set
                Me("Order2010PIC_showOfertaNew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderInvoiceNumberResetFromZero() As Boolean
            Get
                Return CType(Me("OrderInvoiceNumberResetFromZero"),Boolean)
            End Get
            Set
                Me("OrderInvoiceNumberResetFromZero") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderInvoiceNumberResetFromZeroYear() As Boolean
            Get
                Return CType(Me("OrderInvoiceNumberResetFromZeroYear"),Boolean)
            End Get
            Set
                Me("OrderInvoiceNumberResetFromZeroYear") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderNumberResetFromZero() As Boolean
            Get
                Return CType(Me("OrderNumberResetFromZero"),Boolean)
            End Get
            Set
                Me("OrderNumberResetFromZero") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0000000000902220000010")>  _
        Public Property Albformat() As String
            Get
                Return CType(Me("Albformat"),String)
            End Get
            Set
                Me("Albformat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PuntoRemoteUse() As Boolean
            Get
                Return CType(Me("PuntoRemoteUse"),Boolean)
            End Get
            Set
                Me("PuntoRemoteUse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PuntoDayUseProductLimit() As Decimal
            Get
                Return CType(Me("PuntoDayUseProductLimit"),Decimal)
            End Get
            Set
                Me("PuntoDayUseProductLimit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PuntoDayUseLimit() As Decimal
            Get
                Return CType(Me("PuntoDayUseLimit"),Decimal)
            End Get
            Set
                Me("PuntoDayUseLimit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00000000009022200000")>  _
        Public Property Facformat() As String
            Get
                Return CType(Me("Facformat"),String)
            End Get
            Set
                Me("Facformat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IVA_SYS4() As Decimal
            Get
                Return CType(Me("IVA_SYS4"),Decimal)
            End Get
            Set
                Me("IVA_SYS4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IVA_SYS4_1() As Decimal
            Get
                Return CType(Me("IVA_SYS4_1"),Decimal)
            End Get
            Set
                Me("IVA_SYS4_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderCountNegativeIsBroken() As Boolean
            Get
                Return CType(Me("OrderCountNegativeIsBroken"),Boolean)
            End Get
            Set
                Me("OrderCountNegativeIsBroken") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]")>  _
        Public Property TxtFilterRule() As String
            Get
                Return CType(Me("TxtFilterRule"),String)
            End Get
            Set
                Me("TxtFilterRule") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Todo1004() As Boolean
            Get
                Return CType(Me("Todo1004"),Boolean)
            End Get
            Set
                Me("Todo1004") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property V2014() As Boolean
            Get
                Return CType(Me("V2014"),Boolean)
            End Get
            Set
                Me("V2014") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("版本 2014.V13")>  _
        Public Property VersionDS() As String
            Get
                Return CType(Me("VersionDS"),String)
            End Get
            Set
                Me("VersionDS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property puPriceFactory() As Boolean
            Get
                Return CType(Me("puPriceFactory"),Boolean)
            End Get
            Set
                Me("puPriceFactory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderImpClientDatesNoTransToRemark() As Boolean
            Get
                Return CType(Me("OrderImpClientDatesNoTransToRemark"),Boolean)
            End Get
            Set
                Me("OrderImpClientDatesNoTransToRemark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DianHuoFTP() As String
            Get
                Return CType(Me("DianHuoFTP"),String)
            End Get
            Set
                Me("DianHuoFTP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SyncTimes() As Decimal
            Get
                Return CType(Me("SyncTimes"),Decimal)
            End Get
            Set
                Me("SyncTimes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property F3_default_albaran() As Boolean
            Get
                Return CType(Me("F3_default_albaran"),Boolean)
            End Get
            Set
                Me("F3_default_albaran") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property F3_VISA_default_albaran() As Boolean
            Get
                Return CType(Me("F3_VISA_default_albaran"),Boolean)
            End Get
            Set
                Me("F3_VISA_default_albaran") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property sqlpw() As String
            Get
                Return CType(Me("sqlpw"),String)
            End Get
            Set
                Me("sqlpw") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OldREG() As String
            Get
                Return CType(Me("OldREG"),String)
            End Get
            Set
                Me("OldREG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ValeUseOtherTicket() As Boolean
            Get
                Return CType(Me("ValeUseOtherTicket"),Boolean)
            End Get
            Set
                Me("ValeUseOtherTicket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnExpVISA() As Boolean
            Get
                Return CType(Me("OnExpVISA"),Boolean)
            End Get
            Set
                Me("OnExpVISA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property productPhotoSyncNameMd5() As Boolean
            Get
                Return CType(Me("productPhotoSyncNameMd5"),Boolean)
            End Get
            Set
                Me("productPhotoSyncNameMd5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FillByProductName2Barcode() As Boolean
            Get
                Return CType(Me("FillByProductName2Barcode"),Boolean)
            End Get
            Set
                Me("FillByProductName2Barcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property alwaysShowRightSide() As Boolean
            Get
                Return CType(Me("alwaysShowRightSide"),Boolean)
            End Get
            Set
                Me("alwaysShowRightSide") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyReadQuantity() As Boolean
            Get
                Return CType(Me("OnlyReadQuantity"),Boolean)
            End Get
            Set
                Me("OnlyReadQuantity") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyReadUnitPrice() As Boolean
            Get
                Return CType(Me("OnlyReadUnitPrice"),Boolean)
            End Get
            Set
                Me("OnlyReadUnitPrice") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyReadDiscount() As Boolean
            Get
                Return CType(Me("OnlyReadDiscount"),Boolean)
            End Get
            Set
                Me("OnlyReadDiscount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderInventoryisnotEnoughCopytoNewOrder() As Boolean
            Get
                Return CType(Me("OrderInventoryisnotEnoughCopytoNewOrder"),Boolean)
            End Get
            Set
                Me("OrderInventoryisnotEnoughCopytoNewOrder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PurchaseplanFromOrders() As Boolean
            Get
                Return CType(Me("PurchaseplanFromOrders"),Boolean)
            End Get
            Set
                Me("PurchaseplanFromOrders") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9600")>  _
        Public Property DSP_botelv() As String
            Get
                Return CType(Me("DSP_botelv"),String)
            End Get
            Set
                Me("DSP_botelv") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("IVA.")>  _
        Public Property Sys_Default_TaxName() As String
            Get
                Return CType(Me("Sys_Default_TaxName"),String)
            End Get
            Set
                Me("Sys_Default_TaxName") = value
            End Set
        End Property
    End Class
End Namespace
