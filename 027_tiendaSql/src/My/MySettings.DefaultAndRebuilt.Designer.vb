Option Strict On
Option Explicit On

Namespace My

    'The settings that the program reads and that no other slice of MySettings defines, with the type
    'their use shows and a plain default; and the Default instance that My.Settings returns.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'Mono's settings provider writes a value that was not changed since it was read as empty, so a
        'Save would blank every other setting: each value is set again before it is saved.
        Protected Overrides Sub OnSettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs)
            For Each v As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                v.PropertyValue = v.PropertyValue
            Next
            MyBase.OnSettingsSaving(sender, e)
        End Sub

        'Mono does not lock a save of synchronized settings: two threads saving at once collide on user.config.
        Private Shared ReadOnly saveLock As New Object

        Public Overrides Sub Save()
            SyncLock saveLock
                MyBase.Save()
            End SyncLock
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Language() As String
            Get
                Return CType(Me("Language"),String)
            End Get
            Set
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrintTicketLang1() As String
            Get
                Return CType(Me("PrintTicketLang1"),String)
            End Get
            Set
                Me("PrintTicketLang1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Euros")>  _
        Public Property Sys_Default_Currency() As String
            Get
                Return CType(Me("Sys_Default_Currency"),String)
            End Get
            Set
                Me("Sys_Default_Currency") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ProgressBarStep() As Decimal
            Get
                Return CType(Me("ProgressBarStep"),Decimal)
            End Get
            Set
                Me("ProgressBarStep") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cus01Dir() As String
            Get
                Return CType(Me("cus01Dir"),String)
            End Get
            Set
                Me("cus01Dir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AmazonDir() As String
            Get
                Return CType(Me("AmazonDir"),String)
            End Get
            Set
                Me("AmazonDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Exp2Excel2007Plus() As Boolean
            Get
                Return CType(Me("Exp2Excel2007Plus"),Boolean)
            End Get
            Set
                Me("Exp2Excel2007Plus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PRINT_PREVIEW() As Boolean
            Get
                Return CType(Me("PRINT_PREVIEW"),Boolean)
            End Get
            Set
                Me("PRINT_PREVIEW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProductsPicPath() As String
            Get
                Return CType(Me("ProductsPicPath"),String)
            End Get
            Set
                Me("ProductsPicPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me("CompanyName"),String)
            End Get
            Set
                Me("CompanyName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PPPPrice() As Decimal
            Get
                Return CType(Me("PPPPrice"),Decimal)
            End Get
            Set
                Me("PPPPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FiterBarcode() As Boolean
            Get
                Return CType(Me("FiterBarcode"),Boolean)
            End Get
            Set
                Me("FiterBarcode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductNoInportImage() As Boolean
            Get
                Return CType(Me("ProductNoInportImage"),Boolean)
            End Get
            Set
                Me("ProductNoInportImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TaxNo() As String
            Get
                Return CType(Me("TaxNo"),String)
            End Get
            Set
                Me("TaxNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPIC2010_Bulto2() As Boolean
            Get
                Return CType(Me("OrderPIC2010_Bulto2"),Boolean)
            End Get
            Set
                Me("OrderPIC2010_Bulto2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Quantity() As Boolean
            Get
                Return CType(Me("Quantity"),Boolean)
            End Get
            Set
                Me("Quantity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderCheckStockInDefaultAlmacen() As Boolean
            Get
                Return CType(Me("OrderCheckStockInDefaultAlmacen"),Boolean)
            End Get
            Set
                Me("OrderCheckStockInDefaultAlmacen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Discount() As Boolean
            Get
                Return CType(Me("Discount"),Boolean)
            End Get
            Set
                Me("Discount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderCheckStock() As Boolean
            Get
                Return CType(Me("OrderCheckStock"),Boolean)
            End Get
            Set
                Me("OrderCheckStock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StockEdit() As Boolean
            Get
                Return CType(Me("StockEdit"),Boolean)
            End Get
            Set
                Me("StockEdit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Todo1002() As Boolean
            Get
                Return CType(Me("Todo1002"),Boolean)
            End Get
            Set
                Me("Todo1002") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Adress() As String
            Get
                Return CType(Me("Adress"),String)
            End Get
            Set
                Me("Adress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property City() As String
            Get
                Return CType(Me("City"),String)
            End Get
            Set
                Me("City") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ListBoxSerialPortNames() As String
            Get
                Return CType(Me("ListBoxSerialPortNames"),String)
            End Get
            Set
                Me("ListBoxSerialPortNames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPuntoSaveToPre() As Boolean
            Get
                Return CType(Me("OrderPuntoSaveToPre"),Boolean)
            End Get
            Set
                Me("OrderPuntoSaveToPre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderUseSerialValeNO() As Boolean
            Get
                Return CType(Me("OrderUseSerialValeNO"),Boolean)
            End Get
            Set
                Me("OrderUseSerialValeNO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PostalCode() As String
            Get
                Return CType(Me("PostalCode"),String)
            End Get
            Set
                Me("PostalCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sys_Default_Currency2() As String
            Get
                Return CType(Me("Sys_Default_Currency2"),String)
            End Get
            Set
                Me("Sys_Default_Currency2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ChnTicketDefaultFont() As String
            Get
                Return CType(Me("ChnTicketDefaultFont"),String)
            End Get
            Set
                Me("ChnTicketDefaultFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DSP2minitorConfigStyleVertical() As Boolean
            Get
                Return CType(Me("DSP2minitorConfigStyleVertical"),Boolean)
            End Get
            Set
                Me("DSP2minitorConfigStyleVertical") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order2010PIC_showPrice2() As Boolean
            Get
                Return CType(Me("Order2010PIC_showPrice2"),Boolean)
            End Get
            Set
                Me("Order2010PIC_showPrice2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowBatchProc() As Boolean
            Get
                Return CType(Me("OrderListShowBatchProc"),Boolean)
            End Get
            Set
                Me("OrderListShowBatchProc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnA4() As Boolean
            Get
                Return CType(Me("PrnA4"),Boolean)
            End Get
            Set
                Me("PrnA4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UnitPrice() As Boolean
            Get
                Return CType(Me("UnitPrice"),Boolean)
            End Get
            Set
                Me("UnitPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CIF_text() As String
            Get
                Return CType(Me("CIF_text"),String)
            End Get
            Set
                Me("CIF_text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CusLogEnable() As Boolean
            Get
                Return CType(Me("CusLogEnable"),Boolean)
            End Get
            Set
                Me("CusLogEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property foot_txt2() As String
            Get
                Return CType(Me("foot_txt2"),String)
            End Get
            Set
                Me("foot_txt2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property foot_txt3() As String
            Get
                Return CType(Me("foot_txt3"),String)
            End Get
            Set
                Me("foot_txt3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property REG() As String
            Get
                Return CType(Me("REG"),String)
            End Get
            Set
                Me("REG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Region() As String
            Get
                Return CType(Me("Region"),String)
            End Get
            Set
                Me("Region") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ValeNoPrnSignaturestamp() As Boolean
            Get
                Return CType(Me("ValeNoPrnSignaturestamp"),Boolean)
            End Get
            Set
                Me("ValeNoPrnSignaturestamp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CheckBoxTaxDetailsAlb() As Boolean
            Get
                Return CType(Me("CheckBoxTaxDetailsAlb"),Boolean)
            End Get
            Set
                Me("CheckBoxTaxDetailsAlb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ChnTicketCusSpace() As Decimal
            Get
                Return CType(Me("ChnTicketCusSpace"),Decimal)
            End Get
            Set
                Me("ChnTicketCusSpace") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CompanyName2() As String
            Get
                Return CType(Me("CompanyName2"),String)
            End Get
            Set
                Me("CompanyName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpAllNO() As Boolean
            Get
                Return CType(Me("ImpAllNO"),Boolean)
            End Get
            Set
                Me("ImpAllNO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.001")>  _
        Public Property OrderPuntoSaveToPreRate() As Decimal
            Get
                Return CType(Me("OrderPuntoSaveToPreRate"),Decimal)
            End Get
            Set
                Me("OrderPuntoSaveToPreRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Phone() As String
            Get
                Return CType(Me("Phone"),String)
            End Get
            Set
                Me("Phone") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteNOSyncPic() As Boolean
            Get
                Return CType(Me("RemoteNOSyncPic"),Boolean)
            End Get
            Set
                Me("RemoteNOSyncPic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AmazonOrderGBP2EUR() As Boolean
            Get
                Return CType(Me("AmazonOrderGBP2EUR"),Boolean)
            End Get
            Set
                Me("AmazonOrderGBP2EUR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property CookFontSize() As Decimal
            Get
                Return CType(Me("CookFontSize"),Decimal)
            End Get
            Set
                Me("CookFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnTicketCountTotal() As Boolean
            Get
                Return CType(Me("PrnTicketCountTotal"),Boolean)
            End Get
            Set
                Me("PrnTicketCountTotal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnTicketFac() As Boolean
            Get
                Return CType(Me("PrnTicketFac"),Boolean)
            End Get
            Set
                Me("PrnTicketFac") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnTicketFootDto() As Boolean
            Get
                Return CType(Me("prnTicketFootDto"),Boolean)
            End Get
            Set
                Me("prnTicketFootDto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PucharseDirectUpdateStock() As Boolean
            Get
                Return CType(Me("PucharseDirectUpdateStock"),Boolean)
            End Get
            Set
                Me("PucharseDirectUpdateStock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SQL_Rounding() As Boolean
            Get
                Return CType(Me("SQL_Rounding"),Boolean)
            End Get
            Set
                Me("SQL_Rounding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutoSaveOrderingInv() As Decimal
            Get
                Return CType(Me("AutoSaveOrderingInv"),Decimal)
            End Get
            Set
                Me("AutoSaveOrderingInv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeExpressCode128() As Boolean
            Get
                Return CType(Me("BarcodeExpressCode128"),Boolean)
            End Get
            Set
                Me("BarcodeExpressCode128") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cus_Dordezo() As Boolean
            Get
                Return CType(Me("cus_Dordezo"),Boolean)
            End Get
            Set
                Me("cus_Dordezo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CusLogModiDelOldLog() As Boolean
            Get
                Return CType(Me("CusLogModiDelOldLog"),Boolean)
            End Get
            Set
                Me("CusLogModiDelOldLog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Fax() As String
            Get
                Return CType(Me("Fax"),String)
            End Get
            Set
                Me("Fax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowFacID() As Boolean
            Get
                Return CType(Me("OrderListShowFacID"),Boolean)
            End Get
            Set
                Me("OrderListShowFacID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersEmpDtoForce() As Boolean
            Get
                Return CType(Me("OrdersEmpDtoForce"),Boolean)
            End Get
            Set
                Me("OrdersEmpDtoForce") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersUsePrice2() As Boolean
            Get
                Return CType(Me("OrdersUsePrice2"),Boolean)
            End Get
            Set
                Me("OrdersUsePrice2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterPiSerial() As String
            Get
                Return CType(Me("PrinterPiSerial"),String)
            End Get
            Set
                Me("PrinterPiSerial") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property PrnOneLineWords() As String
            Get
                Return CType(Me("PrnOneLineWords"),String)
            End Get
            Set
                Me("PrnOneLineWords") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProNameSave() As Boolean
            Get
                Return CType(Me("ProNameSave"),Boolean)
            End Get
            Set
                Me("ProNameSave") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSyncSupplier() As Boolean
            Get
                Return CType(Me("RemoteSyncSupplier"),Boolean)
            End Get
            Set
                Me("RemoteSyncSupplier") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Todo1003() As Boolean
            Get
                Return CType(Me("Todo1003"),Boolean)
            End Get
            Set
                Me("Todo1003") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UpDateBarcode() As Boolean
            Get
                Return CType(Me("UpDateBarcode"),Boolean)
            End Get
            Set
                Me("UpDateBarcode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property A4_format2011() As Boolean
            Get
                Return CType(Me("A4_format2011"),Boolean)
            End Get
            Set
                Me("A4_format2011") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dhSyncPollInterval() As Decimal
            Get
                Return CType(Me("dhSyncPollInterval"),Decimal)
            End Get
            Set
                Me("dhSyncPollInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property dhTempPathC() As Boolean
            Get
                Return CType(Me("dhTempPathC"),Boolean)
            End Get
            Set
                Me("dhTempPathC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property dhZIP() As Boolean
            Get
                Return CType(Me("dhZIP"),Boolean)
            End Get
            Set
                Me("dhZIP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property DiamelBits() As Decimal
            Get
                Return CType(Me("DiamelBits"),Decimal)
            End Get
            Set
                Me("DiamelBits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DianHuoEmpID() As String
            Get
                Return CType(Me("DianHuoEmpID"),String)
            End Get
            Set
                Me("DianHuoEmpID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DianHuoExpCSVPath() As String
            Get
                Return CType(Me("DianHuoExpCSVPath"),String)
            End Get
            Set
                Me("DianHuoExpCSVPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DianHuoFtpOrder() As Boolean
            Get
                Return CType(Me("DianHuoFtpOrder"),Boolean)
            End Get
            Set
                Me("DianHuoFtpOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DianHuoPublicShow() As Boolean
            Get
                Return CType(Me("DianHuoPublicShow"),Boolean)
            End Get
            Set
                Me("DianHuoPublicShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DianHuotextWebEmailAddress() As String
            Get
                Return CType(Me("DianHuotextWebEmailAddress"),String)
            End Get
            Set
                Me("DianHuotextWebEmailAddress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property DSP2minitorConfigSplit() As Integer
            Get
                Return CType(Me("DSP2minitorConfigSplit"),Integer)
            End Get
            Set
                Me("DSP2minitorConfigSplit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EditOrdersNoModifySaler() As Boolean
            Get
                Return CType(Me("EditOrdersNoModifySaler"),Boolean)
            End Get
            Set
                Me("EditOrdersNoModifySaler") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property exchange_rate() As String
            Get
                Return CType(Me("exchange_rate"),String)
            End Get
            Set
                Me("exchange_rate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LockTaxStyle() As Boolean
            Get
                Return CType(Me("LockTaxStyle"),Boolean)
            End Get
            Set
                Me("LockTaxStyle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewImportFuction() As Boolean
            Get
                Return CType(Me("NewImportFuction"),Boolean)
            End Get
            Set
                Me("NewImportFuction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order_Customer() As Boolean
            Get
                Return CType(Me("Order_Customer"),Boolean)
            End Get
            Set
                Me("Order_Customer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderA4_NoSort() As Boolean
            Get
                Return CType(Me("OrderA4_NoSort"),Boolean)
            End Get
            Set
                Me("OrderA4_NoSort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPuntoSaveToPreNoIncOthers() As Boolean
            Get
                Return CType(Me("OrderPuntoSaveToPreNoIncOthers"),Boolean)
            End Get
            Set
                Me("OrderPuntoSaveToPreNoIncOthers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderReportFillAll() As Boolean
            Get
                Return CType(Me("OrderReportFillAll"),Boolean)
            End Get
            Set
                Me("OrderReportFillAll") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orderSuper() As Boolean
            Get
                Return CType(Me("orderSuper"),Boolean)
            End Get
            Set
                Me("orderSuper") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PPP() As Boolean
            Get
                Return CType(Me("PPP"),Boolean)
            End Get
            Set
                Me("PPP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterForNetwork() As String
            Get
                Return CType(Me("PrinterForNetwork"),String)
            End Get
            Set
                Me("PrinterForNetwork") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductUpdateLowPrice() As Boolean
            Get
                Return CType(Me("ProductUpdateLowPrice"),Boolean)
            End Get
            Set
                Me("ProductUpdateLowPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductUpdateOnlyPriceNoSame() As Boolean
            Get
                Return CType(Me("ProductUpdateOnlyPriceNoSame"),Boolean)
            End Get
            Set
                Me("ProductUpdateOnlyPriceNoSame") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductUpdateTimeOutDirect() As Boolean
            Get
                Return CType(Me("ProductUpdateTimeOutDirect"),Boolean)
            End Get
            Set
                Me("ProductUpdateTimeOutDirect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ProductUpdateTimeOutDirectTime() As Decimal
            Get
                Return CType(Me("ProductUpdateTimeOutDirectTime"),Decimal)
            End Get
            Set
                Me("ProductUpdateTimeOutDirectTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PucharseDirectAutoExt() As Boolean
            Get
                Return CType(Me("PucharseDirectAutoExt"),Boolean)
            End Get
            Set
                Me("PucharseDirectAutoExt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSyncCategories() As Boolean
            Get
                Return CType(Me("RemoteSyncCategories"),Boolean)
            End Get
            Set
                Me("RemoteSyncCategories") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TicketChn() As Boolean
            Get
                Return CType(Me("TicketChn"),Boolean)
            End Get
            Set
                Me("TicketChn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoBak() As Boolean
            Get
                Return CType(Me("AutoBak"),Boolean)
            End Get
            Set
                Me("AutoBak") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoCleanAlbaran() As Boolean
            Get
                Return CType(Me("AutoCleanAlbaran"),Boolean)
            End Get
            Set
                Me("AutoCleanAlbaran") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DianHuoExpCSV() As Boolean
            Get
                Return CType(Me("DianHuoExpCSV"),Boolean)
            End Get
            Set
                Me("DianHuoExpCSV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DianHuoOnlyDownloadOneSup() As Boolean
            Get
                Return CType(Me("DianHuoOnlyDownloadOneSup"),Boolean)
            End Get
            Set
                Me("DianHuoOnlyDownloadOneSup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DianHuoPublicShowFamily() As Boolean
            Get
                Return CType(Me("DianHuoPublicShowFamily"),Boolean)
            End Get
            Set
                Me("DianHuoPublicShowFamily") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DianHuoPublicShowStatus() As Boolean
            Get
                Return CType(Me("DianHuoPublicShowStatus"),Boolean)
            End Get
            Set
                Me("DianHuoPublicShowStatus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DianHuopw() As String
            Get
                Return CType(Me("DianHuopw"),String)
            End Get
            Set
                Me("DianHuopw") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 12pt")>  _
        Public Property DSP2minitorConfigFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("DSP2minitorConfigFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("DSP2minitorConfigFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property DSP2minitorConfigFontBackcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("DSP2minitorConfigFontBackcolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("DSP2minitorConfigFontBackcolor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DSP2minitorConfigFontColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("DSP2minitorConfigFontColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("DSP2minitorConfigFontColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DSP2minitorConfigPicDir() As String
            Get
                Return CType(Me("DSP2minitorConfigPicDir"),String)
            End Get
            Set
                Me("DSP2minitorConfigPicDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 12pt")>  _
        Public Property DSP2minitorConfigTotalFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("DSP2minitorConfigTotalFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("DSP2minitorConfigTotalFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property DSP2minitorConfigTotalFontBackcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("DSP2minitorConfigTotalFontBackcolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("DSP2minitorConfigTotalFontBackcolor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property DSP2minitorConfigTotalFontColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("DSP2minitorConfigTotalFontColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("DSP2minitorConfigTotalFontColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Top")>  _
        Public Property MainToolStrip1Dock() As Global.System.Windows.Forms.DockStyle
            Get
                Return CType(Me("MainToolStrip1Dock"),Global.System.Windows.Forms.DockStyle)
            End Get
            Set
                Me("MainToolStrip1Dock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MultiUser() As Boolean
            Get
                Return CType(Me("MultiUser"),Boolean)
            End Get
            Set
                Me("MultiUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NOFACTURANAME() As Decimal
            Get
                Return CType(Me("NOFACTURANAME"),Decimal)
            End Get
            Set
                Me("NOFACTURANAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order_Out_Pedido() As Boolean
            Get
                Return CType(Me("Order_Out_Pedido"),Boolean)
            End Get
            Set
                Me("Order_Out_Pedido") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property OrderAllDtoPersent() As Decimal
            Get
                Return CType(Me("OrderAllDtoPersent"),Decimal)
            End Get
            Set
                Me("OrderAllDtoPersent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderShowDtoPrice() As Boolean
            Get
                Return CType(Me("OrderShowDtoPrice"),Boolean)
            End Get
            Set
                Me("OrderShowDtoPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersShowPrice2() As Boolean
            Get
                Return CType(Me("OrdersShowPrice2"),Boolean)
            End Get
            Set
                Me("OrdersShowPrice2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderUseAllDto() As Boolean
            Get
                Return CType(Me("OrderUseAllDto"),Boolean)
            End Get
            Set
                Me("OrderUseAllDto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterName() As String
            Get
                Return CType(Me("PrinterName"),String)
            End Get
            Set
                Me("PrinterName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintTaxDetails() As Boolean
            Get
                Return CType(Me("PrintTaxDetails"),Boolean)
            End Get
            Set
                Me("PrintTaxDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnHead2() As Boolean
            Get
                Return CType(Me("PrnHead2"),Boolean)
            End Get
            Set
                Me("PrnHead2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnTicketUserCode() As Boolean
            Get
                Return CType(Me("prnTicketUserCode"),Boolean)
            End Get
            Set
                Me("prnTicketUserCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PurchaseDirectPriceFormBuy() As Boolean
            Get
                Return CType(Me("PurchaseDirectPriceFormBuy"),Boolean)
            End Get
            Set
                Me("PurchaseDirectPriceFormBuy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSyncNoPic() As Boolean
            Get
                Return CType(Me("RemoteSyncNoPic"),Boolean)
            End Get
            Set
                Me("RemoteSyncNoPic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowPListWhen2SameBarcodeInDDNS() As Boolean
            Get
                Return CType(Me("ShowPListWhen2SameBarcodeInDDNS"),Boolean)
            End Get
            Set
                Me("ShowPListWhen2SameBarcodeInDDNS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property SyncOrders() As Decimal
            Get
                Return CType(Me("SyncOrders"),Decimal)
            End Get
            Set
                Me("SyncOrders") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BarCodeFileName() As String
            Get
                Return CType(Me("BarCodeFileName"),String)
            End Get
            Set
                Me("BarCodeFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1;Initial Catalog=jalvitia;User ID=sa;Password=")>  _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"),String)
            End Get
            Set
                Me("ConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DateFormat() As Integer
            Get
                Return CType(Me("DateFormat"),Integer)
            End Get
            Set
                Me("DateFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableEditDefaultCustomer() As Boolean
            Get
                Return CType(Me("EnableEditDefaultCustomer"),Boolean)
            End Get
            Set
                Me("EnableEditDefaultCustomer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exMonitor() As Boolean
            Get
                Return CType(Me("exMonitor"),Boolean)
            End Get
            Set
                Me("exMonitor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property exParkingMatticulaNumber() As Decimal
            Get
                Return CType(Me("exParkingMatticulaNumber"),Decimal)
            End Get
            Set
                Me("exParkingMatticulaNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exParkingSystem() As Boolean
            Get
                Return CType(Me("exParkingSystem"),Boolean)
            End Get
            Set
                Me("exParkingSystem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MyEmail() As String
            Get
                Return CType(Me("MyEmail"),String)
            End Get
            Set
                Me("MyEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MyName() As String
            Get
                Return CType(Me("MyName"),String)
            End Get
            Set
                Me("MyName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MyPEC() As String
            Get
                Return CType(Me("MyPEC"),String)
            End Get
            Set
                Me("MyPEC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyReadDiscountExceptManager() As Boolean
            Get
                Return CType(Me("OnlyReadDiscountExceptManager"),Boolean)
            End Get
            Set
                Me("OnlyReadDiscountExceptManager") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyReadQuantityExceptManager() As Boolean
            Get
                Return CType(Me("OnlyReadQuantityExceptManager"),Boolean)
            End Get
            Set
                Me("OnlyReadQuantityExceptManager") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlyReadUnitPriceExceptManager() As Boolean
            Get
                Return CType(Me("OnlyReadUnitPriceExceptManager"),Boolean)
            End Get
            Set
                Me("OnlyReadUnitPriceExceptManager") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orders_print_perdito_show() As Boolean
            Get
                Return CType(Me("orders_print_perdito_show"),Boolean)
            End Get
            Set
                Me("orders_print_perdito_show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersImp2Codes() As Boolean
            Get
                Return CType(Me("OrdersImp2Codes"),Boolean)
            End Get
            Set
                Me("OrdersImp2Codes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderStopDoubleUnits() As Boolean
            Get
                Return CType(Me("OrderStopDoubleUnits"),Boolean)
            End Get
            Set
                Me("OrderStopDoubleUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersValeNoDevulveEfectivo() As Boolean
            Get
                Return CType(Me("OrdersValeNoDevulveEfectivo"),Boolean)
            End Get
            Set
                Me("OrdersValeNoDevulveEfectivo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterED() As String
            Get
                Return CType(Me("PrinterED"),String)
            End Get
            Set
                Me("PrinterED") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintStocknameCode128() As Boolean
            Get
                Return CType(Me("PrintStocknameCode128"),Boolean)
            End Get
            Set
                Me("PrintStocknameCode128") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnNifAlways() As Boolean
            Get
                Return CType(Me("PrnNifAlways"),Boolean)
            End Get
            Set
                Me("PrnNifAlways") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrnTicketIvaInclu() As String
            Get
                Return CType(Me("PrnTicketIvaInclu"),String)
            End Get
            Set
                Me("PrnTicketIvaInclu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("jalvitia")>  _
        Public Property SQLDB_name() As String
            Get
                Return CType(Me("SQLDB_name"),String)
            End Get
            Set
                Me("SQLDB_name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseLocalPrinter() As Boolean
            Get
                Return CType(Me("UseLocalPrinter"),Boolean)
            End Get
            Set
                Me("UseLocalPrinter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoOpenSaleWindow() As Boolean
            Get
                Return CType(Me("AutoOpenSaleWindow"),Boolean)
            End Get
            Set
                Me("AutoOpenSaleWindow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoStartPrintServer() As Boolean
            Get
                Return CType(Me("AutoStartPrintServer"),Boolean)
            End Get
            Set
                Me("AutoStartPrintServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarCode2012() As Boolean
            Get
                Return CType(Me("BarCode2012"),Boolean)
            End Get
            Set
                Me("BarCode2012") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeExpressTypePro() As Boolean
            Get
                Return CType(Me("BarcodeExpressTypePro"),Boolean)
            End Get
            Set
                Me("BarcodeExpressTypePro") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CashDrawer() As String
            Get
                Return CType(Me("CashDrawer"),String)
            End Get
            Set
                Me("CashDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CusPay_TodayNoCalc() As Boolean
            Get
                Return CType(Me("CusPay_TodayNoCalc"),Boolean)
            End Get
            Set
                Me("CusPay_TodayNoCalc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DDNS_Username() As String
            Get
                Return CType(Me("DDNS_Username"),String)
            End Get
            Set
                Me("DDNS_Username") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DefClientNoDto() As Boolean
            Get
                Return CType(Me("DefClientNoDto"),Boolean)
            End Get
            Set
                Me("DefClientNoDto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DoubleUnitsPur() As Boolean
            Get
                Return CType(Me("DoubleUnitsPur"),Boolean)
            End Get
            Set
                Me("DoubleUnitsPur") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property DSP2minitorConfigPicTick() As Decimal
            Get
                Return CType(Me("DSP2minitorConfigPicTick"),Decimal)
            End Get
            Set
                Me("DSP2minitorConfigPicTick") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableDtoII() As Boolean
            Get
                Return CType(Me("EnableDtoII"),Boolean)
            End Get
            Set
                Me("EnableDtoII") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableEditOrderLogoff() As Boolean
            Get
                Return CType(Me("EnableEditOrderLogoff"),Boolean)
            End Get
            Set
                Me("EnableEditOrderLogoff") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property INVOICE_PERCENT() As Decimal
            Get
                Return CType(Me("INVOICE_PERCENT"),Decimal)
            End Get
            Set
                Me("INVOICE_PERCENT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LectorSerialPort() As String
            Get
                Return CType(Me("LectorSerialPort"),String)
            End Get
            Set
                Me("LectorSerialPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order_SaveLocation() As Boolean
            Get
                Return CType(Me("Order_SaveLocation"),Boolean)
            End Get
            Set
                Me("Order_SaveLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowAlbID() As Boolean
            Get
                Return CType(Me("OrderListShowAlbID"),Boolean)
            End Get
            Set
                Me("OrderListShowAlbID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowOrderID() As Boolean
            Get
                Return CType(Me("OrderListShowOrderID"),Boolean)
            End Get
            Set
                Me("OrderListShowOrderID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListShowRemark() As Boolean
            Get
                Return CType(Me("OrderListShowRemark"),Boolean)
            End Get
            Set
                Me("OrderListShowRemark") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPeditoCONiva() As Boolean
            Get
                Return CType(Me("OrderPeditoCONiva"),Boolean)
            End Get
            Set
                Me("OrderPeditoCONiva") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersDtoDto2() As Boolean
            Get
                Return CType(Me("OrdersDtoDto2"),Boolean)
            End Get
            Set
                Me("OrdersDtoDto2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersRefBarcodeReadOnly() As Boolean
            Get
                Return CType(Me("OrdersRefBarcodeReadOnly"),Boolean)
            End Get
            Set
                Me("OrdersRefBarcodeReadOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderStopUse3Units() As Boolean
            Get
                Return CType(Me("OrderStopUse3Units"),Boolean)
            End Get
            Set
                Me("OrderStopUse3Units") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ProductExportFormat() As Integer
            Get
                Return CType(Me("ProductExportFormat"),Integer)
            End Get
            Set
                Me("ProductExportFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReportA4_withLogo() As Boolean
            Get
                Return CType(Me("ReportA4_withLogo"),Boolean)
            End Get
            Set
                Me("ReportA4_withLogo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SalesNegativeQty() As Boolean
            Get
                Return CType(Me("SalesNegativeQty"),Boolean)
            End Get
            Set
                Me("SalesNegativeQty") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ScanFirter() As Boolean
            Get
                Return CType(Me("ScanFirter"),Boolean)
            End Get
            Set
                Me("ScanFirter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SyncProducts() As Decimal
            Get
                Return CType(Me("SyncProducts"),Decimal)
            End Get
            Set
                Me("SyncProducts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Use3UnitsPu() As Boolean
            Get
                Return CType(Me("Use3UnitsPu"),Boolean)
            End Get
            Set
                Me("Use3UnitsPu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseEDx() As Boolean
            Get
                Return CType(Me("UseEDx"),Boolean)
            End Get
            Set
                Me("UseEDx") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AmazonOrderIdUnique() As Boolean
            Get
                Return CType(Me("AmazonOrderIdUnique"),Boolean)
            End Get
            Set
                Me("AmazonOrderIdUnique") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AskPrn() As Boolean
            Get
                Return CType(Me("AskPrn"),Boolean)
            End Get
            Set
                Me("AskPrn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ASMPvp() As Decimal
            Get
                Return CType(Me("ASMPvp"),Decimal)
            End Get
            Set
                Me("ASMPvp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AutoCleanAlbaranDIA() As Decimal
            Get
                Return CType(Me("AutoCleanAlbaranDIA"),Decimal)
            End Get
            Set
                Me("AutoCleanAlbaranDIA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLogin() As Boolean
            Get
                Return CType(Me("AutoLogin"),Boolean)
            End Get
            Set
                Me("AutoLogin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Barcode0NoPrint() As Boolean
            Get
                Return CType(Me("Barcode0NoPrint"),Boolean)
            End Get
            Set
                Me("Barcode0NoPrint") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BDiscount() As Boolean
            Get
                Return CType(Me("BDiscount"),Boolean)
            End Get
            Set
                Me("BDiscount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BProductID() As Boolean
            Get
                Return CType(Me("BProductID"),Boolean)
            End Get
            Set
                Me("BProductID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BProductName() As Boolean
            Get
                Return CType(Me("BProductName"),Boolean)
            End Get
            Set
                Me("BProductName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BQuantity() As Boolean
            Get
                Return CType(Me("BQuantity"),Boolean)
            End Get
            Set
                Me("BQuantity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BTax() As Boolean
            Get
                Return CType(Me("BTax"),Boolean)
            End Get
            Set
                Me("BTax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BUnitPrice() As Boolean
            Get
                Return CType(Me("BUnitPrice"),Boolean)
            End Get
            Set
                Me("BUnitPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property CartPrintFontSize() As Decimal
            Get
                Return CType(Me("CartPrintFontSize"),Decimal)
            End Get
            Set
                Me("CartPrintFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Country() As String
            Get
                Return CType(Me("Country"),String)
            End Get
            Set
                Me("Country") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cus_Dadi() As Boolean
            Get
                Return CType(Me("cus_Dadi"),Boolean)
            End Get
            Set
                Me("cus_Dadi") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CusAlwaysDelEnable() As Boolean
            Get
                Return CType(Me("CusAlwaysDelEnable"),Boolean)
            End Get
            Set
                Me("CusAlwaysDelEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DBphDir() As String
            Get
                Return CType(Me("DBphDir"),String)
            End Get
            Set
                Me("DBphDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DDNS_Active() As Boolean
            Get
                Return CType(Me("DDNS_Active"),Boolean)
            End Get
            Set
                Me("DDNS_Active") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DoubleUnitsFixRule() As Boolean
            Get
                Return CType(Me("DoubleUnitsFixRule"),Boolean)
            End Get
            Set
                Me("DoubleUnitsFixRule") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property DSP2monitor() As Global.System.Drawing.Point
            Get
                Return CType(Me("DSP2monitor"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DSP2monitor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EditPW() As String
            Get
                Return CType(Me("EditPW"),String)
            End Get
            Set
                Me("EditPW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableDefaultCustomerPayDelay() As Boolean
            Get
                Return CType(Me("EnableDefaultCustomerPayDelay"),Boolean)
            End Get
            Set
                Me("EnableDefaultCustomerPayDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exMultiBarcodes() As Boolean
            Get
                Return CType(Me("exMultiBarcodes"),Boolean)
            End Get
            Set
                Me("exMultiBarcodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exOrderBatchSent() As Boolean
            Get
                Return CType(Me("exOrderBatchSent"),Boolean)
            End Get
            Set
                Me("exOrderBatchSent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exWebAutCode() As Boolean
            Get
                Return CType(Me("exWebAutCode"),Boolean)
            End Get
            Set
                Me("exWebAutCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideDiscount() As Boolean
            Get
                Return CType(Me("HideDiscount"),Boolean)
            End Get
            Set
                Me("HideDiscount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IamLanderix() As Boolean
            Get
                Return CType(Me("IamLanderix"),Boolean)
            End Get
            Set
                Me("IamLanderix") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpVale_No01() As Boolean
            Get
                Return CType(Me("ImpVale_No01"),Boolean)
            End Get
            Set
                Me("ImpVale_No01") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property log_showprosecc() As Boolean
            Get
                Return CType(Me("log_showprosecc"),Boolean)
            End Get
            Set
                Me("log_showprosecc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Lote() As Boolean
            Get
                Return CType(Me("Lote"),Boolean)
            End Get
            Set
                Me("Lote") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property MainSaleTitcktTotalDiamelBits() As Decimal
            Get
                Return CType(Me("MainSaleTitcktTotalDiamelBits"),Decimal)
            End Get
            Set
                Me("MainSaleTitcktTotalDiamelBits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MainSaveLocation() As Boolean
            Get
                Return CType(Me("MainSaveLocation"),Boolean)
            End Get
            Set
                Me("MainSaveLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MinimaToSysbar() As Boolean
            Get
                Return CType(Me("MinimaToSysbar"),Boolean)
            End Get
            Set
                Me("MinimaToSysbar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MyIdCodice() As String
            Get
                Return CType(Me("MyIdCodice"),String)
            End Get
            Set
                Me("MyIdCodice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MyTaxCalcForce2Dits() As Boolean
            Get
                Return CType(Me("MyTaxCalcForce2Dits"),Boolean)
            End Get
            Set
                Me("MyTaxCalcForce2Dits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NAME() As String
            Get
                Return CType(Me("NAME"),String)
            End Get
            Set
                Me("NAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NeverShowDebug() As Boolean
            Get
                Return CType(Me("NeverShowDebug"),Boolean)
            End Get
            Set
                Me("NeverShowDebug") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Order2010PIC_noColPic() As Boolean
            Get
                Return CType(Me("Order2010PIC_noColPic"),Boolean)
            End Get
            Set
                Me("Order2010PIC_noColPic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderA4Ali() As Boolean
            Get
                Return CType(Me("OrderA4Ali"),Boolean)
            End Get
            Set
                Me("OrderA4Ali") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderBigFont() As Boolean
            Get
                Return CType(Me("OrderBigFont"),Boolean)
            End Get
            Set
                Me("OrderBigFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderForceSelectClient() As Boolean
            Get
                Return CType(Me("OrderForceSelectClient"),Boolean)
            End Get
            Set
                Me("OrderForceSelectClient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderListSaveLocation() As Boolean
            Get
                Return CType(Me("OrderListSaveLocation"),Boolean)
            End Get
            Set
                Me("OrderListSaveLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderReturnToPrepago() As Boolean
            Get
                Return CType(Me("OrderReturnToPrepago"),Boolean)
            End Get
            Set
                Me("OrderReturnToPrepago") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderReturnToXX() As Boolean
            Get
                Return CType(Me("OrderReturnToXX"),Boolean)
            End Get
            Set
                Me("OrderReturnToXX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orders_Remark_show() As Boolean
            Get
                Return CType(Me("orders_Remark_show"),Boolean)
            End Get
            Set
                Me("orders_Remark_show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersAutoPrintEDticket() As Boolean
            Get
                Return CType(Me("OrdersAutoPrintEDticket"),Boolean)
            End Get
            Set
                Me("OrdersAutoPrintEDticket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersDtoLevelA0() As Boolean
            Get
                Return CType(Me("OrdersDtoLevelA0"),Boolean)
            End Get
            Set
                Me("OrdersDtoLevelA0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PayCusDefPayMode3() As Boolean
            Get
                Return CType(Me("PayCusDefPayMode3"),Boolean)
            End Get
            Set
                Me("PayCusDefPayMode3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property POS_OutTime() As Decimal
            Get
                Return CType(Me("POS_OutTime"),Decimal)
            End Get
            Set
                Me("POS_OutTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterCookName() As String
            Get
                Return CType(Me("PrinterCookName"),String)
            End Get
            Set
                Me("PrinterCookName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property printOrdersVale() As Boolean
            Get
                Return CType(Me("printOrdersVale"),Boolean)
            End Get
            Set
                Me("printOrdersVale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintTicket() As Boolean
            Get
                Return CType(Me("PrintTicket"),Boolean)
            End Get
            Set
                Me("PrintTicket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnCashOpenDelay() As Boolean
            Get
                Return CType(Me("prnCashOpenDelay"),Boolean)
            End Get
            Set
                Me("prnCashOpenDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnHead1() As Boolean
            Get
                Return CType(Me("PrnHead1"),Boolean)
            End Get
            Set
                Me("PrnHead1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrnTicketIvaDEF() As String
            Get
                Return CType(Me("PrnTicketIvaDEF"),String)
            End Get
            Set
                Me("PrnTicketIvaDEF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnTicketNoFormat() As Boolean
            Get
                Return CType(Me("prnTicketNoFormat"),Boolean)
            End Get
            Set
                Me("prnTicketNoFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductID() As Boolean
            Get
                Return CType(Me("ProductID"),Boolean)
            End Get
            Set
                Me("ProductID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductName() As Boolean
            Get
                Return CType(Me("ProductName"),Boolean)
            End Get
            Set
                Me("ProductName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PucharseDianhuoOnlyQtqCorrctCheck() As Boolean
            Get
                Return CType(Me("PucharseDianhuoOnlyQtqCorrctCheck"),Boolean)
            End Get
            Set
                Me("PucharseDianhuoOnlyQtqCorrctCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RemoteConnectTimeOut() As Decimal
            Get
                Return CType(Me("RemoteConnectTimeOut"),Decimal)
            End Get
            Set
                Me("RemoteConnectTimeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoteSyncDto() As Boolean
            Get
                Return CType(Me("RemoteSyncDto"),Boolean)
            End Get
            Set
                Me("RemoteSyncDto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReportA4_withSuggestedRetailPrice() As Boolean
            Get
                Return CType(Me("ReportA4_withSuggestedRetailPrice"),Boolean)
            End Get
            Set
                Me("ReportA4_withSuggestedRetailPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SavePtoP3() As Boolean
            Get
                Return CType(Me("SavePtoP3"),Boolean)
            End Get
            Set
                Me("SavePtoP3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SearchProductName2() As Boolean
            Get
                Return CType(Me("SearchProductName2"),Boolean)
            End Get
            Set
                Me("SearchProductName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLineNumberOrder() As Boolean
            Get
                Return CType(Me("ShowLineNumberOrder"),Boolean)
            End Get
            Set
                Me("ShowLineNumberOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StockInDefault_UseInteface1() As Boolean
            Get
                Return CType(Me("StockInDefault_UseInteface1"),Boolean)
            End Get
            Set
                Me("StockInDefault_UseInteface1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property StocknameCode128FontSize() As Decimal
            Get
                Return CType(Me("StocknameCode128FontSize"),Decimal)
            End Get
            Set
                Me("StocknameCode128FontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property StockNamePrintFontSize() As Decimal
            Get
                Return CType(Me("StockNamePrintFontSize"),Decimal)
            End Get
            Set
                Me("StockNamePrintFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SyncToLocal() As Boolean
            Get
                Return CType(Me("SyncToLocal"),Boolean)
            End Get
            Set
                Me("SyncToLocal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property syncUserProxy() As Boolean
            Get
                Return CType(Me("syncUserProxy"),Boolean)
            End Get
            Set
                Me("syncUserProxy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Tax() As Boolean
            Get
                Return CType(Me("Tax"),Boolean)
            End Get
            Set
                Me("Tax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TaxNumberAtt() As String
            Get
                Return CType(Me("TaxNumberAtt"),String)
            End Get
            Set
                Me("TaxNumberAtt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TaxTypeToAllType() As Boolean
            Get
                Return CType(Me("TaxTypeToAllType"),Boolean)
            End Get
            Set
                Me("TaxTypeToAllType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bakupServer() As String
            Get
                Return CType(Me("bakupServer"),String)
            End Get
            Set
                Me("bakupServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarCodeName() As Boolean
            Get
                Return CType(Me("BarCodeName"),Boolean)
            End Get
            Set
                Me("BarCodeName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarcodeStock() As Boolean
            Get
                Return CType(Me("BarcodeStock"),Boolean)
            End Get
            Set
                Me("BarcodeStock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BarCodeUseP1andP2() As Boolean
            Get
                Return CType(Me("BarCodeUseP1andP2"),Boolean)
            End Get
            Set
                Me("BarCodeUseP1andP2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BG() As Boolean
            Get
                Return CType(Me("BG"),Boolean)
            End Get
            Set
                Me("BG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DDNS_Password() As String
            Get
                Return CType(Me("DDNS_Password"),String)
            End Get
            Set
                Me("DDNS_Password") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DefaultAlmacen() As Integer
            Get
                Return CType(Me("DefaultAlmacen"),Integer)
            End Get
            Set
                Me("DefaultAlmacen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DianHuoOnlyDownloadOneSupName() As String
            Get
                Return CType(Me("DianHuoOnlyDownloadOneSupName"),String)
            End Get
            Set
                Me("DianHuoOnlyDownloadOneSupName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableDtoIIWithStarProducts() As Boolean
            Get
                Return CType(Me("EnableDtoIIWithStarProducts"),Boolean)
            End Get
            Set
                Me("EnableDtoIIWithStarProducts") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property FormParkingIn() As Global.System.Drawing.Point
            Get
                Return CType(Me("FormParkingIn"),Global.System.Drawing.Point)
            End Get
            Set
                Me("FormParkingIn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property iniName() As String
            Get
                Return CType(Me("iniName"),String)
            End Get
            Set
                Me("iniName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/2000 00:00:00")>  _
        Public Property LastIni() As Date
            Get
                Return CType(Me("LastIni"),Date)
            End Get
            Set
                Me("LastIni") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MainBG() As String
            Get
                Return CType(Me("MainBG"),String)
            End Get
            Set
                Me("MainBG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MarginBottom() As Single
            Get
                Return CType(Me("MarginBottom"),Single)
            End Get
            Set
                Me("MarginBottom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MarginLeft() As Single
            Get
                Return CType(Me("MarginLeft"),Single)
            End Get
            Set
                Me("MarginLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MarginRight() As Single
            Get
                Return CType(Me("MarginRight"),Single)
            End Get
            Set
                Me("MarginRight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MarginTop() As Single
            Get
                Return CType(Me("MarginTop"),Single)
            End Get
            Set
                Me("MarginTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orders_Pic_show_noprice() As Boolean
            Get
                Return CType(Me("orders_Pic_show_noprice"),Boolean)
            End Get
            Set
                Me("orders_Pic_show_noprice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersDownloadPriceChange() As Boolean
            Get
                Return CType(Me("OrdersDownloadPriceChange"),Boolean)
            End Get
            Set
                Me("OrdersDownloadPriceChange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PageHeight() As Single
            Get
                Return CType(Me("PageHeight"),Single)
            End Get
            Set
                Me("PageHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PageWidth() As Single
            Get
                Return CType(Me("PageWidth"),Single)
            End Get
            Set
                Me("PageWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RemotePServer() As String
            Get
                Return CType(Me("RemotePServer"),String)
            End Get
            Set
                Me("RemotePServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLineNumberPucharse() As Boolean
            Get
                Return CType(Me("ShowLineNumberPucharse"),Boolean)
            End Get
            Set
                Me("ShowLineNumberPucharse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TimerRefreshDiaohuodan() As Boolean
            Get
                Return CType(Me("TimerRefreshDiaohuodan"),Boolean)
            End Get
            Set
                Me("TimerRefreshDiaohuodan") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property tscColumn() As Decimal
            Get
                Return CType(Me("tscColumn"),Decimal)
            End Get
            Set
                Me("tscColumn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CashCom() As String
            Get
                Return CType(Me("CashCom"),String)
            End Get
            Set
                Me("CashCom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CloseCustomerPay() As Boolean
            Get
                Return CType(Me("CloseCustomerPay"),Boolean)
            End Get
            Set
                Me("CloseCustomerPay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IamSuke() As Boolean
            Get
                Return CType(Me("IamSuke"),Boolean)
            End Get
            Set
                Me("IamSuke") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MainHeight() As Integer
            Get
                Return CType(Me("MainHeight"),Integer)
            End Get
            Set
                Me("MainHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property MainLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("MainLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MainLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MainWidth() As Integer
            Get
                Return CType(Me("MainWidth"),Integer)
            End Get
            Set
                Me("MainWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Order_Height() As Integer
            Get
                Return CType(Me("Order_Height"),Integer)
            End Get
            Set
                Me("Order_Height") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Order_Width() As Integer
            Get
                Return CType(Me("Order_Width"),Integer)
            End Get
            Set
                Me("Order_Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderA4PrnFoot() As Boolean
            Get
                Return CType(Me("OrderA4PrnFoot"),Boolean)
            End Get
            Set
                Me("OrderA4PrnFoot") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property OrderLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("OrderLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("OrderLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPuntoDecimal() As Boolean
            Get
                Return CType(Me("OrderPuntoDecimal"),Boolean)
            End Get
            Set
                Me("OrderPuntoDecimal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orders_PicCol_show() As Boolean
            Get
                Return CType(Me("orders_PicCol_show"),Boolean)
            End Get
            Set
                Me("orders_PicCol_show") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductListShowUni2() As Boolean
            Get
                Return CType(Me("ProductListShowUni2"),Boolean)
            End Get
            Set
                Me("ProductListShowUni2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductListShowUni3() As Boolean
            Get
                Return CType(Me("ProductListShowUni3"),Boolean)
            End Get
            Set
                Me("ProductListShowUni3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemindUseParking() As Boolean
            Get
                Return CType(Me("RemindUseParking"),Boolean)
            End Get
            Set
                Me("RemindUseParking") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SqlServer_Tpye() As Integer
            Get
                Return CType(Me("SqlServer_Tpye"),Integer)
            End Get
            Set
                Me("SqlServer_Tpye") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UpdateFieldProductsQuantity() As Boolean
            Get
                Return CType(Me("UpdateFieldProductsQuantity"),Boolean)
            End Get
            Set
                Me("UpdateFieldProductsQuantity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DS")>  _
        Public Property CustomerManageCode() As String
            Get
                Return CType(Me("CustomerManageCode"),String)
            End Get
            Set
                Me("CustomerManageCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0000")>  _
        Public Property PicOrderUnlockCode() As String
            Get
                Return CType(Me("PicOrderUnlockCode"),String)
            End Get
            Set
                Me("PicOrderUnlockCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ftp://203.0.113.10/httpdocs/file/")>  _
        Public Property FileUploadFtp() As String
            Get
                Return CType(Me("FileUploadFtp"),String)
            End Get
            Set
                Me("FileUploadFtp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ftpuser")>  _
        Public Property FileUploadFtpUser() As String
            Get
                Return CType(Me("FileUploadFtpUser"),String)
            End Get
            Set
                Me("FileUploadFtpUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_FTP_PASSWORD")>  _
        Public Property FileUploadFtpPassword() As String
            Get
                Return CType(Me("FileUploadFtpPassword"),String)
            End Get
            Set
                Me("FileUploadFtpPassword") = value
            End Set
        End Property
    End Class
End Namespace
