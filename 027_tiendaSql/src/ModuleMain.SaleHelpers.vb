Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Module ModuleMain

    ''' <summary>
    ''' The A4 print program's PVS layout switch, handed to it with the other print settings
    ''' (打印功能); off unless set.
    ''' </summary>
    Friend PVS As Boolean = False

    ''' <summary>
    ''' A right lent for the moment (a manager's password given at the till): with it the sale's
    ''' price, quantity and discount cells stay open as with the purchase-price right.
    ''' </summary>
    Friend TemporaryElevatedPermissions As Boolean = False

    ''' <summary>
    ''' Which screen opened the product picker ("Orders" from the sale, "home" …), so it hands its
    ''' choice back there.
    ''' </summary>
    Friend FormProduct_Orders_Format As String = ""

    ''' <summary>The user's right to the hidden reports (AuthoritysOld.ReportHide) under the older sale screen's name.</summary>
    Friend ReadOnly Property Authority_ReportHide As Boolean
        Get
            Return DORVOLIO.vb.AuthoritysOld.ReportHide
        End Get
    End Property

    ''' <summary>The user's right to delete and edit paid sales (AuthoritysOld.DelDB) under the older sale screen's name.</summary>
    Friend ReadOnly Property Authority_DelDB As Boolean
        Get
            Return DORVOLIO.vb.AuthoritysOld.DelDB
        End Get
    End Property

    ''' <summary>
    ''' With a weighed product's own price (priceFruta) the sale keeps the tier price when this is
    ''' set; off unless set.
    ''' </summary>
    Friend PublicProductFrutaKouCantidad As Boolean = False

    ''' <summary>True while the product window (FormProduct) is open.</summary>
    Friend ReadOnly Property Form_FormProduct As Boolean
        Get
            Return Application.OpenForms.OfType(Of FormProduct)().Any()
        End Get
    End Property

    ''' <summary>How many stock lines 网站APP相关 gathers before it writes them in one go.</summary>
    Friend Const StepSaveDates As Integer = 100

    ''' <summary>The logged-in user as the logs name him ([EmployeeID]Username, 当前用户.UidPublic).</summary>
    Friend ReadOnly Property UidPublic As String
        Get
            Return 当前用户.UidPublic
        End Get
    End Property

    ''' <summary>A line of the sales log (POSLogService.sale): the sale, what happened, the amount.</summary>
    Friend Sub Set_log(OrderID As Object, 内容 As String, 金额 As Decimal)
        App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)().sale(OrderID, 内容, 金额)
    End Sub

    ''' <summary>
    ''' A grid column's number format preset: 0 the sale's amounts (MainSaleDiamelBits decimals),
    ''' else the purchase amounts (MainDiamelBits).
    ''' </summary>
    <System.Runtime.CompilerServices.Extension>
    Friend Sub 预设单位(列 As DataGridViewColumn, 单位 As Integer)
        DORVOLIO.DataGridViewCellExtensions.SetCellFormat(列, CInt(If(单位 = 0, My.Settings.MainSaleDiamelBits, My.Settings.MainDiamelBits)))
    End Sub

    ''' <summary>
    ''' The sale screen's trace of its steps, in the debug log.
    ''' </summary>
    Friend Sub DebugMsg(msg As String)
        全局调试.Log(msg, "销售", 调试级别.调试)
    End Sub

    ''' <summary>
    ''' Puts a value into a grid cell only when it differs (so no change event runs for nothing);
    ''' 只读 also locks the cell, 强制 writes it even when equal.
    ''' </summary>
    Friend Sub 设置CELL(cell As DataGridViewCell, value As Object, 只读 As Boolean, 强制 As Boolean)
        If cell Is Nothing Then Exit Sub
        Try
            If 强制 OrElse Not Object.Equals(Convert.ToString(cell.Value), Convert.ToString(value)) Then cell.Value = value
            If 只读 Then cell.ReadOnly = True
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Sets key (and key2 when given) in a row's fjson: the row's fjson is read with 查询, the keys
    ''' are set, and 更新 writes it back with the JSON in the place of its N'fjsonnew'.
    ''' </summary>
    Friend Sub Fjsonadd(key As String, value As Object, 查询 As String, 更新 As String, Optional key2 As String = Nothing, Optional value2 As Object = Nothing)
        Try
            Using con As New SqlConnection(ConPublic.ConnectionString)
                con.Open()
                Dim 原 As String
                Using cmd As New SqlCommand(查询, con)
                    原 = Convert.ToString(cmd.ExecuteScalar())
                End Using
                Dim j As JObject
                Try
                    j = If(String.IsNullOrWhiteSpace(原), New JObject(), JObject.Parse(原))
                Catch ex As Exception
                    j = New JObject()
                End Try
                j(key) = If(value Is Nothing, JValue.CreateNull(), JToken.FromObject(value))
                If Not String.IsNullOrEmpty(key2) Then j(key2) = If(value2 Is Nothing, JValue.CreateNull(), JToken.FromObject(value2))
                Using cmd As New SqlCommand(更新.Replace("N'fjsonnew'", "@fjsonnew"), con)
                    cmd.Parameters.AddWithValue("@fjsonnew", j.ToString(Newtonsoft.Json.Formatting.None))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub

    ''' <summary>
    ''' The customer display from the sale's screens: a line's name, price and quantity
    ''' (描述价格数量, 销售商品信息) go to the display as a sale line, the rest as 外设.客户显示屏 shows them.
    ''' </summary>
    Friend Sub 客户显示屏(信息 As DORVOLIO.Enums.客显信息, ParamArray 附加信息() As String)
        If 信息 = DORVOLIO.Enums.客显信息.销售商品信息 AndAlso 附加信息 IsNot Nothing AndAlso 附加信息.Length >= 3 Then
            客显接口.SendSerialData(附加信息(0), 附加信息(1), 附加信息(2))
        Else
            外设.客户显示屏(信息, 附加信息)
        End If
    End Sub

    ''' <summary>A sale line (name, price, quantity) on the customer display (客显接口).</summary>
    Friend Sub SendSerialData(Name As String, Price As String, Cant As String)
        客显接口.SendSerialData(Name, Price, Cant)
    End Sub

    ''' <summary>A text on the customer display (客显接口).</summary>
    Friend Sub SendSerialData2(Msg As String)
        客显接口.SendSerialData2(Msg)
    End Sub

End Module
End Namespace
