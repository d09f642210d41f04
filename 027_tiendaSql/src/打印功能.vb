' Opens the A4 order form for an order, either on the calling thread or on a background thread, or
' hands the job elsewhere. 打印A4Async with an order number is the main entry point. Preview mode
' shows the form at once, the PrintToPrintServer setting queues a TaskList row in the database
' instead, and otherwise a background thread runs one of the form-opening methods. The methods
' taking a single Object exist to serve as thread start targets and unpack an Object array whose
' element 0 is the order number. 打印A4_输出外部 instead packs settings and order data into JSON and
' starts the separate DORVOLIO.Mod.Print.exe program.
Imports System.Runtime.Remoting.Contexts
Imports System.Threading
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Imports Rookie

Namespace tienda_Sql

''' <summary>
''' Has no fields, so calls share nothing but the settings and services they read.
''' </summary>
Class 打印功能


    ''' <summary>
    ''' 打印到PDF
    ''' </summary>
    ''' <param name="arr"></param>
    Friend Shared Sub 打印A4_输出PDF(arr As Object)


        ' The thread hands over its argument as Object, so it is cast back to the array given to
        ' 打印A4Async; element 0 is the order number and an optional element 1 is the PDF flag.
        Dim arr1 = CType(arr, Object())

        With New FormOrdersA4_2()

            .Prn_OrderID = Convert.ToInt32(arr1(0)) '订单号
            ' With a one-element array the PDF flag keeps the form's default, e.g. {1234} just
            ' shows order 1234, while {1234, True} also sets 输出PDF.
            If arr1.Length > 1 Then    '输出PDF
                .输出PDF = Convert.ToBoolean(arr1(1))
            End If

            ' Unlike the forms opened by the other methods here, this one is kept out of the
            ' taskbar and has no icon.
            .ShowInTaskbar = False
            .ShowIcon = False
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' 打印到PDF
    ''' </summary>
    ''' <param name="arr1"></param>
    Friend Shared Sub 打印A4Async(ByVal arr1 As Object())

        Try
            ' Any exception while creating or starting the thread is swallowed, so the caller gets
            ' no sign of failure; as a background thread it does not keep the process alive on
            ' exit.
            Dim tA4 As New Thread(AddressOf 打印A4_输出PDF) With {
                .IsBackground = True
                }
            tA4.Start(arr1)
        Catch ex As Exception

        End Try

    End Sub

    Friend Shared Sub 打印A4_arr1(arr As Object)
        Dim arr1 = CType(arr, Object())

        With New FormOrdersA4_2()
            .Prn_OrderID = Convert.ToInt32(arr1(0)) '订单号
            ' ptype is passed through as Object without conversion, in the element order that
            ' 打印A4Async packs.
            .ptype = arr1(1)  '1=打印发票 ,2=打印地址标签
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 打印订单A4
    ''' </summary>
    ''' <param name="流水号"></param>
    ''' <param name="格式"></param>
    Friend Shared Sub 打印A4(ByVal 流水号, ByVal 格式)

        ' Opens the form on whatever thread calls it, as preview mode does directly.
        With New FormOrdersA4_2()
            .Prn_OrderID = Convert.ToInt32(流水号) '订单号
            .ptype = 格式  '1=打印发票 ,2=打印地址标签
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' The untyped parameter makes it Object, which is why AddressOf 打印A4 in the thread start binds
    ''' to this overload; ptype keeps the form's default.
    ''' </summary>
    Friend Shared Sub 打印A4(ByVal 流水号)

        With New FormOrdersA4_2()
            .Prn_OrderID = Convert.ToInt32(流水号) '订单号
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' 异步打印A4
    ''' </summary>
    ''' <param name="流水号"></param>
    ''' <param name="预览"></param>
    ''' <param name="格式"></param>
    Friend Shared Sub 打印A4Async(ByVal 流水号 As Integer, Optional 预览 As Boolean = False, Optional 格式 As Integer = 1, Optional FormA As Form = Nothing)

        ' Preview, from the saved setting or the argument, skips both the print server and the
        ' thread; 格式 1 uses the one-argument overload, any other value is passed as ptype.
        If My.Settings.PRINT_PREVIEW OrElse 预览 = True Then '预览模式不改变,仍然打印A4
            If 格式 <> 1 Then
                打印A4(流水号, 格式)
                Return
            End If
            打印A4(流水号)
            Return
        End If

        Try



            ' GetRequiredService throws if a service is not registered, which lands in the Catch
            ' below.
            Dim vGb = App.serviceProvider.GetRequiredService(Of GlobalValue)()
            Dim PrintToPrintServer = vGb.appSetting.PrintToPrintServer

            If PrintToPrintServer Then
                Dim cu = App.serviceProvider.GetRequiredService(Of SessionState)()
                Dim l = App.serviceProvider.GetRequiredService(Of POSLogService)()

                ' The attempt is logged before the insert, so the log shows a request even when
                ' the insert fails.
                l.sale(流水号, "POS打印到服务器", 0)

                Dim ir = cu.fsql.Insert(Of TaskList)()

                ' Queues one TaskList row, e.g. order 1234 with 格式 2 gives Task "print=1234" and
                ' Format 2; ExecuteAffrows returns the count of rows written.
                Dim iNum = ir.AppendData(New TaskList With {
                    .Task = $"print={流水号}",
                    .Format = 格式
                    }).ExecuteAffrows

                ' Success means at least one row was inserted; a toast appears only when a form
                ' was passed, while the log line is always written.
                If iNum > 0 Then
                    l.sale(流水号, "POS打印到服务器 OK", 0)

                    If FormA IsNot Nothing Then FormA.ToastSuccess("POS打印到服务器 OK")
                Else
                    l.sale(流水号, "订单打印请求失败,请重试!", 0)
                    If FormA IsNot Nothing Then FormA.ToastError("订单打印请求失败,请重试!")
                End If
                Return
            End If

            ' A thread start passes a single argument, so the order number and 格式 are packed into
            ' one array that 打印A4_arr1 unpacks in the same order.
            If 格式 <> 1 Then

                Dim tA4t As New Thread(AddressOf 打印A4_arr1) With {
                    .IsBackground = True
                }
                tA4t.Start(New Object() {流水号, 格式})
            Else
                Dim tA4 As New Thread(AddressOf 打印A4) With {
                    .IsBackground = True
                }
                tA4.Start(流水号)
            End If

        Catch ex As Exception
            ' Without a form for a toast, the error falls back to a message box; this covers
            ' failures in resolving services, the insert and thread start.
            If FormA IsNot Nothing Then
                FormA.ToastError("订单打印请求失败,请重试!")
            Else
                MessageBox.Show("订单打印请求失败,请重试!")
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 打印到PDF
    ''' </summary>
    ''' <param name="arr1"></param>
    Friend Shared Sub 打印A4输出外部Async(ByVal arr1 As Object())

        Try
            Dim tA4 As New Thread(AddressOf 打印A4_输出外部) With {
                .IsBackground = True
                }
            tA4.Start(arr1)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Expects at least three elements: order number, PDF flag and the invoice check box state; a
    ''' shorter array throws when indexed.
    ''' </summary>
    Friend Shared Sub 打印A4_输出外部(arr As Object)
        Dim arr1 = CType(arr, Object())
        Dim dicPara As New Dictionary(Of String, String)

        ' Each setting is copied under its own name as a string; keys must stay distinct because
        ' Dictionary.Add throws on a duplicate.
        dicPara.Add("DetailsTicketSQL", My.Settings.DetailsTicketSQL)
        dicPara.Add("Facformat", My.Settings.Facformat)
        dicPara.Add("Albformat", My.Settings.Albformat)
        dicPara.Add("OrderUseBarCode", My.Settings.OrderUseBarCode.ToString())
        dicPara.Add("UseEmployyeComisionWithBase", My.Settings.UseEmployyeComisionWithBase.ToString())
        dicPara.Add("OrderOrderByLast2Codes", My.Settings.OrderOrderByLast2Codes.ToString())
        dicPara.Add("OrderOrderByLastCode", My.Settings.OrderOrderByLastCode.ToString())
        dicPara.Add("OrderPrnById", My.Settings.OrderPrnById.ToString())
        dicPara.Add("OrderA4_NoSort", My.Settings.OrderA4_NoSort.ToString())
        dicPara.Add("PRINT_PREVIEW", My.Settings.PRINT_PREVIEW.ToString())
        dicPara.Add("Use3SerialFacturaID", My.Settings.Use3SerialFacturaID.ToString())
        dicPara.Add("F3_Txt", My.Settings.F3_Txt)
        dicPara.Add("F2_Txt", My.Settings.F2_Txt)
        dicPara.Add("CompanyName", My.Settings.CompanyName)
        dicPara.Add("CompanyName2", My.Settings.CompanyName2)
        dicPara.Add("CIF_text", My.Settings.CIF_text)
        dicPara.Add("TaxNo", My.Settings.TaxNo)
        dicPara.Add("Adress", My.Settings.Adress)
        dicPara.Add("City", My.Settings.City)
        dicPara.Add("Region", My.Settings.Region)
        dicPara.Add("PostalCode", My.Settings.PostalCode)
        dicPara.Add("Phone", My.Settings.Phone)
        dicPara.Add("Fax", My.Settings.Fax)
        dicPara.Add("foot_txt", My.Settings.foot_txt)
        dicPara.Add("foot_txt2", My.Settings.foot_txt2)
        dicPara.Add("foot_txt3", My.Settings.foot_txt3)
        dicPara.Add("DateFormat", My.Settings.DateFormat.ToString())
        dicPara.Add("OrderA4PrnFoot", My.Settings.OrderA4PrnFoot.ToString())
        dicPara.Add("ReportA4_withPayMode", My.Settings.ReportA4_withPayMode.ToString())
        dicPara.Add("A4withClientContactName", My.Settings.A4withClientContactName.ToString())
        dicPara.Add("PrintTicketLang1", My.Settings.PrintTicketLang1)
        dicPara.Add("MainSaleDiamelBits", My.Settings.MainSaleDiamelBits.ToString)
        dicPara.Add("TicketCantDemil", My.Settings.TicketCantDemil.ToString())
        dicPara.Add("A4AlbarabPrintHead", My.Settings.A4AlbarabPrintHead.ToString())
        dicPara.Add("Order_Customer", My.Settings.Order_Customer.ToString())
        dicPara.Add("orders_PicCol_show", My.Settings.orders_PicCol_show.ToString())
        dicPara.Add("OrdersDtoDto2", My.Settings.OrdersDtoDto2.ToString())
        dicPara.Add("OrdersImp2Codes", My.Settings.OrdersImp2Codes.ToString())
        dicPara.Add("PuchaseInputPreBarcode", My.Settings.PuchaseInputPreBarcode.ToString())
        dicPara.Add("Use3Units", My.Settings.Use3Units.ToString())
        dicPara.Add("DoubleUnits", My.Settings.DoubleUnits.ToString())
        dicPara.Add("OrderPeditoCONiva", My.Settings.OrderPeditoCONiva.ToString())
        dicPara.Add("DebugDispSQL", My.Settings.DebugDispSQL.ToString())
        dicPara.Add("OrderSaveTime", My.Settings.OrderSaveTime.ToString())
        dicPara.Add("DiamelBits", My.Settings.DiamelBits.ToString())
        dicPara.Add("Orders_Cus_FacturaPath", My.Settings.Orders_Cus_FacturaPath)
        dicPara.Add("OrdersFacturaCobocalleja", My.Settings.OrdersFacturaCobocalleja.ToString())

        dicPara.Add("PageWidth", My.Settings.PageWidth.ToString())
        dicPara.Add("PageHeight", My.Settings.PageHeight.ToString())
        dicPara.Add("MarginTop", My.Settings.MarginTop.ToString())
        dicPara.Add("MarginLeft", My.Settings.MarginLeft.ToString())
        dicPara.Add("MarginRight", My.Settings.MarginRight.ToString())
        dicPara.Add("MarginBottom", My.Settings.MarginBottom.ToString())

        dicPara.Add("PrinterCookName", My.Settings.PrinterCookName)
        dicPara.Add("AlbaranP", My.Settings.AlbaranP.ToString())
        dicPara.Add("FacturaP", My.Settings.FacturaP.ToString())

        dicPara.Add("PVS", PVS.ToString())

        ' Every backslash is doubled before storing, e.g. "PC\SQLEXPRESS" becomes "PC\\SQLEXPRESS"
        ' in the dictionary value.
        dicPara.Add("ConnectionString", ConPublic.ConnectionString.Replace("\", "\\"))

        dicPara.Add("AutoExpPDFFilename", "")

        dicPara.Add("Prn_OrderID", arr1(0).ToString)
        dicPara.Add("PDF", arr1(1).ToString)
        dicPara.Add("FormOrders_CheckBoxFac_Checked", arr1(2).ToString)
        ' AutoClose is always sent as "True" on this path, and AutoExpPDFFilename above is always
        ' empty.
        dicPara.Add("AutoClose", "True")

        ' The whole dictionary becomes one JSON string, passed as the launch parameter.
        Dim s = DORVOLIO.ConventUtil.ObjectToJson(dicPara)
        DORVOLIO.ClassFiles.带参数启动程序("DORVOLIO.Mod.Print.exe", s)
        Return

    End Sub


End Class

End Namespace
