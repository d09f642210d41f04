Imports DORVOLIO.vb

Namespace tienda_Sql
Partial Module ModuleMain
    ''' <summary>
    ''' The program's local settings (AppSettingVB, kept beside it): the import screens bind to it.
    ''' </summary>
    Friend 全局设置 As AppSettingVB = AppSettingVB.Create()

    ''' <summary>
    ''' The shop's settings that Save_config_roman keeps in the database (TransString), read back
    ''' into the module's fields at the start (主界面流程.读取系统设定).
    ''' </summary>
    Friend Sub GetRomanSettings()
        Dim 开关 = Function(name As String) MsSQL.GetSettings(name) = "True"
        OrderUsePayModeBank = 开关("OrderUsePayModeBank")
        OrderUseMultiPay = 开关("OrderUseMultiPay")
        PublicPLDto = 开关("PLDto")
        PublicPLstockbajo = 开关("PLstockbajo")
        PublicPLfamily = 开关("PLfamily")
        PublicPLsupply = 开关("PLsupply")
        PublicPLstatus = 开关("PLstatus")
        OrderValeUseTicketFoot = 开关("OrderValeUseTicketFoot")
        Decimal.TryParse(MsSQL.GetSettings("BaleVolume"), BaleVolume)
        notify_reportEmail = MsSQL.GetSettings("notify_reportEmail")
        notify_dayreport = 开关("notify_dayreport")
        notify_mounthreport = 开关("notify_mounthreport")
        notify_dto = 开关("notify_dto")
        notify_delOrder = 开关("notify_delOrder")
        notify_delOrder2 = 开关("notify_delOrder2")
        notify_syserror = 开关("notify_syserror")
        EmployEditVIPID = 开关("EmployEditVIPID")
        Sys_Default_TaxName = MsSQL.GetSettings("Sys_Default_TaxName")
        If Sys_Default_TaxName = "" Then Sys_Default_TaxName = My.Settings.Sys_Default_TaxName
        StrictMode = 开关("StrictMode")
        OrdersDtoLevelA0 = MsSQL.GetSettings("OrdersDtoLevelA0")
        OrdersDtoLevelA01 = MsSQL.GetSettings("OrdersDtoLevelA01")
        OrdersDtoLevelA1 = MsSQL.GetSettings("OrdersDtoLevelA1")
        OrdersDtoLevelA11 = MsSQL.GetSettings("OrdersDtoLevelA11")
        OrdersDtoLevelA2 = MsSQL.GetSettings("OrdersDtoLevelA2")
        OrdersDtoLevelA21 = MsSQL.GetSettings("OrdersDtoLevelA21")
        OrdersDtoLevelA3 = MsSQL.GetSettings("OrdersDtoLevelA3")
        OrdersDtoLevelA31 = MsSQL.GetSettings("OrdersDtoLevelA31")
    End Sub

    ''' <summary>
    ''' The picture folders: the program's Bakup\Photo (IsExistPhoto) and the product picture
    ''' folders of the settings.
    ''' </summary>
    Friend Sub InitPhotoDirs()
        For Each folder In {AppPath & "\Bakup\Photo", My.Settings.ProductsPicPath, My.Settings.ProductsPicPathExp}
            Try
                If Not String.IsNullOrEmpty(folder) Then IO.Directory.CreateDirectory(folder)
            Catch ex As Exception
            End Try
        Next
    End Sub
End Module
End Namespace
