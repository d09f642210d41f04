Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderDisableChangeEmployee() As Boolean
            Get
                Return CType(Me("OrderDisableChangeEmployee"),Boolean)
            End Get
            Set
                Me("OrderDisableChangeEmployee") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnTicketFootNvLogo() As Boolean
            Get
                Return CType(Me("prnTicketFootNvLogo"),Boolean)
            End Get
            Set
                Me("prnTicketFootNvLogo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("精确 *")>  _
        Public Property SqlType1001() As String
            Get
                Return CType(Me("SqlType1001"),String)
            End Get
            Set
                Me("SqlType1001") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderNoUseBarcodeRopaOrderSerchQuick() As Boolean
            Get
                Return CType(Me("OrderNoUseBarcodeRopaOrderSerchQuick"),Boolean)
            End Get
            Set
                Me("OrderNoUseBarcodeRopaOrderSerchQuick") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property remoteEnforceSyncProducts() As Boolean
            Get
                Return CType(Me("remoteEnforceSyncProducts"),Boolean)
            End Get
            Set
                Me("remoteEnforceSyncProducts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Remind_Customer_birthday() As Boolean
            Get
                Return CType(Me("Remind_Customer_birthday"),Boolean)
            End Get
            Set
                Me("Remind_Customer_birthday") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Remind_Customer_needpay() As Boolean
            Get
                Return CType(Me("Remind_Customer_needpay"),Boolean)
            End Get
            Set
                Me("Remind_Customer_needpay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Remind_Customer_needpay_orderview() As Boolean
            Get
                Return CType(Me("Remind_Customer_needpay_orderview"),Boolean)
            End Get
            Set
                Me("Remind_Customer_needpay_orderview") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property myip() As String
            Get
                Return CType(Me("myip"),String)
            End Get
            Set
                Me("myip") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowDistributeInfo() As Boolean
            Get
                Return CType(Me("OrderListShowDistributeInfo"),Boolean)
            End Get
            Set
                Me("OrderListShowDistributeInfo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ivareport_paymode() As Boolean
            Get
                Return CType(Me("ivareport_paymode"),Boolean)
            End Get
            Set
                Me("ivareport_paymode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DirectImportFreeStyleEdit() As Boolean
            Get
                Return CType(Me("DirectImportFreeStyleEdit"),Boolean)
            End Get
            Set
                Me("DirectImportFreeStyleEdit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersFreeStyleEdit() As Boolean
            Get
                Return CType(Me("OrdersFreeStyleEdit"),Boolean)
            End Get
            Set
                Me("OrdersFreeStyleEdit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DirectImportAutoCopyNameFromUserCode() As Boolean
            Get
                Return CType(Me("DirectImportAutoCopyNameFromUserCode"),Boolean)
            End Get
            Set
                Me("DirectImportAutoCopyNameFromUserCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AskSplitOrdersBySup() As Boolean
            Get
                Return CType(Me("AskSplitOrdersBySup"),Boolean)
            End Get
            Set
                Me("AskSplitOrdersBySup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SplitOrdersBySupFormat2() As Boolean
            Get
                Return CType(Me("SplitOrdersBySupFormat2"),Boolean)
            End Get
            Set
                Me("SplitOrdersBySupFormat2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SplitOrdersBySupDirNameIsOID() As Boolean
            Get
                Return CType(Me("SplitOrdersBySupDirNameIsOID"),Boolean)
            End Get
            Set
                Me("SplitOrdersBySupDirNameIsOID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PurchaseHidePriceBuy() As Boolean
            Get
                Return CType(Me("PurchaseHidePriceBuy"),Boolean)
            End Get
            Set
                Me("PurchaseHidePriceBuy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9100")>  _
        Public Property ipPrinterPort() As Decimal
            Get
                Return CType(Me("ipPrinterPort"),Decimal)
            End Get
            Set
                Me("ipPrinterPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ipPrinterIpAdress() As String
            Get
                Return CType(Me("ipPrinterIpAdress"),String)
            End Get
            Set
                Me("ipPrinterIpAdress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AskSentOrdersByEmail() As Boolean
            Get
                Return CType(Me("AskSentOrdersByEmail"),Boolean)
            End Get
            Set
                Me("AskSentOrdersByEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property emalFrom() As String
            Get
                Return CType(Me("emalFrom"),String)
            End Get
            Set
                Me("emalFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ExpExcelCfg1() As Boolean
            Get
                Return CType(Me("ExpExcelCfg1"),Boolean)
            End Get
            Set
                Me("ExpExcelCfg1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImpChkNewJson() As String
            Get
                Return CType(Me("ImpChkNewJson"),String)
            End Get
            Set
                Me("ImpChkNewJson") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImpModStatusJson() As String
            Get
                Return CType(Me("ImpModStatusJson"),String)
            End Get
            Set
                Me("ImpModStatusJson") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImpTokenJson() As String
            Get
                Return CType(Me("ImpTokenJson"),String)
            End Get
            Set
                Me("ImpTokenJson") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property YunAppExp() As String
            Get
                Return CType(Me("YunAppExp"),String)
            End Get
            Set
                Me("YunAppExp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cussqlnotrans() As Boolean
            Get
                Return CType(Me("cussqlnotrans"),Boolean)
            End Get
            Set
                Me("cussqlnotrans") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Exp2Excel2007() As Boolean
            Get
                Return CType(Me("Exp2Excel2007"),Boolean)
            End Get
            Set
                Me("Exp2Excel2007") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CheckBoxFacturaDaysSerial() As Boolean
            Get
                Return CType(Me("CheckBoxFacturaDaysSerial"),Boolean)
            End Get
            Set
                Me("CheckBoxFacturaDaysSerial") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property duihuoSaveOnlyCheckLines() As Boolean
            Get
                Return CType(Me("duihuoSaveOnlyCheckLines"),Boolean)
            End Get
            Set
                Me("duihuoSaveOnlyCheckLines") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property oidtemp() As Integer
            Get
                Return CType(Me("oidtemp"),Integer)
            End Get
            Set
                Me("oidtemp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order19() As Boolean
            Get
                Return CType(Me("Order19"),Boolean)
            End Get
            Set
                Me("Order19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property uplevelServerDDNS() As Boolean
            Get
                Return CType(Me("uplevelServerDDNS"),Boolean)
            End Get
            Set
                Me("uplevelServerDDNS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property uplevelServer() As String
            Get
                Return CType(Me("uplevelServer"),String)
            End Get
            Set
                Me("uplevelServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property u8Server() As String
            Get
                Return CType(Me("u8Server"),String)
            End Get
            Set
                Me("u8Server") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property U8ddns() As Boolean
            Get
                Return CType(Me("U8ddns"),Boolean)
            End Get
            Set
                Me("U8ddns") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RemoteSyncPVP() As Boolean
            Get
                Return CType(Me("RemoteSyncPVP"),Boolean)
            End Get
            Set
                Me("RemoteSyncPVP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property OrdersToolBarFontsize() As Decimal
            Get
                Return CType(Me("OrdersToolBarFontsize"),Decimal)
            End Get
            Set
                Me("OrdersToolBarFontsize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseEmployyeComisionWithBase() As Boolean
            Get
                Return CType(Me("UseEmployyeComisionWithBase"),Boolean)
            End Get
            Set
                Me("UseEmployyeComisionWithBase") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderAdminNoChangeDate() As Boolean
            Get
                Return CType(Me("OrderAdminNoChangeDate"),Boolean)
            End Get
            Set
                Me("OrderAdminNoChangeDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderImpNoAddNewClient() As Boolean
            Get
                Return CType(Me("OrderImpNoAddNewClient"),Boolean)
            End Get
            Set
                Me("OrderImpNoAddNewClient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderAdminForceChangeDate() As Boolean
            Get
                Return CType(Me("OrderAdminForceChangeDate"),Boolean)
            End Get
            Set
                Me("OrderAdminForceChangeDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImportFilesDropDownListType() As String
            Get
                Return CType(Me("ImportFilesDropDownListType"),String)
            End Get
            Set
                Me("ImportFilesDropDownListType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FxDir() As String
            Get
                Return CType(Me("FxDir"),String)
            End Get
            Set
                Me("FxDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BosonDir() As String
            Get
                Return CType(Me("BosonDir"),String)
            End Get
            Set
                Me("BosonDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exSalesRecord() As Boolean
            Get
                Return CType(Me("exSalesRecord"),Boolean)
            End Get
            Set
                Me("exSalesRecord") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ManualActivateFacturaID3() As Boolean
            Get
                Return CType(Me("ManualActivateFacturaID3"),Boolean)
            End Get
            Set
                Me("ManualActivateFacturaID3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property tscX() As Decimal
            Get
                Return CType(Me("tscX"),Decimal)
            End Get
            Set
                Me("tscX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property tscY() As Decimal
            Get
                Return CType(Me("tscY"),Decimal)
            End Get
            Set
                Me("tscY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property tscPrinterName() As String
            Get
                Return CType(Me("tscPrinterName"),String)
            End Get
            Set
                Me("tscPrinterName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property tscW() As Decimal
            Get
                Return CType(Me("tscW"),Decimal)
            End Get
            Set
                Me("tscW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("24")>  _
        Public Property tscH() As Decimal
            Get
                Return CType(Me("tscH"),Decimal)
            End Get
            Set
                Me("tscH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property tscGap() As Decimal
            Get
                Return CType(Me("tscGap"),Decimal)
            End Get
            Set
                Me("tscGap") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property tscSpeed() As Decimal
            Get
                Return CType(Me("tscSpeed"),Decimal)
            End Get
            Set
                Me("tscSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property tscDENSITY() As Decimal
            Get
                Return CType(Me("tscDENSITY"),Decimal)
            End Get
            Set
                Me("tscDENSITY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property tscDERECTION() As Decimal
            Get
                Return CType(Me("tscDERECTION"),Decimal)
            End Get
            Set
                Me("tscDERECTION") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property tscREFERENCE1() As Decimal
            Get
                Return CType(Me("tscREFERENCE1"),Decimal)
            End Get
            Set
                Me("tscREFERENCE1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property tscREFERENCE2() As Decimal
            Get
                Return CType(Me("tscREFERENCE2"),Decimal)
            End Get
            Set
                Me("tscREFERENCE2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Español 商品 ñ Ñ á é í ó ú Á É Í Ó Ú")>  _
        Public Property tscTestName() As String
            Get
                Return CType(Me("tscTestName"),String)
            End Get
            Set
                Me("tscTestName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8416081901234")>  _
        Public Property tscTestBarcode() As String
            Get
                Return CType(Me("tscTestBarcode"),String)
            End Get
            Set
                Me("tscTestBarcode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("45")>  _
        Public Property tscBH() As Decimal
            Get
                Return CType(Me("tscBH"),Decimal)
            End Get
            Set
                Me("tscBH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property tscBX() As Decimal
            Get
                Return CType(Me("tscBX"),Decimal)
            End Get
            Set
                Me("tscBX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property tscBY() As Decimal
            Get
                Return CType(Me("tscBY"),Decimal)
            End Get
            Set
                Me("tscBY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property tscCX() As Decimal
            Get
                Return CType(Me("tscCX"),Decimal)
            End Get
            Set
                Me("tscCX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property tscCY() As Decimal
            Get
                Return CType(Me("tscCY"),Decimal)
            End Get
            Set
                Me("tscCY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property tscCH() As Decimal
            Get
                Return CType(Me("tscCH"),Decimal)
            End Get
            Set
                Me("tscCH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("160")>  _
        Public Property tscPX() As Decimal
            Get
                Return CType(Me("tscPX"),Decimal)
            End Get
            Set
                Me("tscPX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("110")>  _
        Public Property tscPY() As Decimal
            Get
                Return CType(Me("tscPY"),Decimal)
            End Get
            Set
                Me("tscPY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property tscPH() As Decimal
            Get
                Return CType(Me("tscPH"),Decimal)
            End Get
            Set
                Me("tscPH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12.99")>  _
        Public Property tscTestPrice() As String
            Get
                Return CType(Me("tscTestPrice"),String)
            End Get
            Set
                Me("tscTestPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("901234")>  _
        Public Property tscTestUsercode() As String
            Get
                Return CType(Me("tscTestUsercode"),String)
            End Get
            Set
                Me("tscTestUsercode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property tscTestQty() As Decimal
            Get
                Return CType(Me("tscTestQty"),Decimal)
            End Get
            Set
                Me("tscTestQty") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property prnBarcodeScheme() As Integer
            Get
                Return CType(Me("prnBarcodeScheme"),Integer)
            End Get
            Set
                Me("prnBarcodeScheme") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property tscPricePrefixChar() As String
            Get
                Return CType(Me("tscPricePrefixChar"),String)
            End Get
            Set
                Me("tscPricePrefixChar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("€")>  _
        Public Property tscPriceSuffixChar() As String
            Get
                Return CType(Me("tscPriceSuffixChar"),String)
            End Get
            Set
                Me("tscPriceSuffixChar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property A4withClientContactName() As Boolean
            Get
                Return CType(Me("A4withClientContactName"),Boolean)
            End Get
            Set
                Me("A4withClientContactName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("24")>  _
        Public Property tscH0() As Decimal
            Get
                Return CType(Me("tscH0"),Decimal)
            End Get
            Set
                Me("tscH0") = value
            End Set
        End Property
    End Class
End Namespace
