' Fetches packages from a remote order API, flattens each one into a row of a shared DataTable and
' into shared ArrayLists, and posts status, weight and freight writebacks for a single packet ID.
' Every request wraps a payload as {"token": ..., "data": ...}, serializes it, and sends it
' form-encoded as "q=<json>" through postRequest, so the shared token must be set before any call.
' Each step logs into a shared ListBox with the newest message first. ttCheckNew calls
' InitGVFrontendTypeSetting before it fills the table. The two writeback functions return "ack
' errorMessage" or "Failure".
Imports DORVOLIO.vb.WebPost

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Public Class ClassTongtu

    ''' <summary>
    ''' Holds one package's fields, each copied as a string from an order entry; skuquantity is
    ''' built up from that package's picking lines.
    ''' </summary>
    Public Class TtPacket
        Sub New()

        End Sub
        Public ttPacketStatus As String
        Public trackingNumber As String '发货面单
        Public carrierOrderId As String '发货单号
        Public failureReason As String
        Public uploadCarrier As String
        Public freight As Double '运费0
        Public ttPacketId As String '通途包裹ID
        Public lastsyncTime As String '最后更新时间2019-08-22 08:51:06
        Public salesRecordNumber As String '平台订单号
        Public recipientName As String '收件人
        Public recipientAddress1 As String '收件人地址1
        Public recipientAddress2 As String '收件人地址2
        Public recipientCity As String '收件人城市
        Public recipientPostalCode As String '收件人邮编
        Public recipientCountryEnName As String '收件人国家英文名 Poland
        Public recipientTelephone As String '收件人电话
        Public skuquantity As String '数量x货号
    End Class
    ''' <summary>
    ''' Holds one line item of a package and links it back to the package through ttPacketId.
    ''' </summary>
    Public Class TtPickingArray
        Sub New()

        End Sub
        Public ttPacketId As String '通途包裹ID
        Public quantity As String '数量2
        Public sku As String '商品SKUPI125
        Public productName As String '商品名称Medal-anniversaryof50years
    End Class

    ''' <summary>
    ''' Sent as "token" in every request body; the calls below read it and never assign it.
    ''' </summary>
    Public Shared tongtooltoken As String
    Public Shared istongtoolDebug As Boolean = False
    Public Shared tongtoolURL As String = "https://openapi.tongtool.com"
    ''' <summary>
    ''' These endpoint strings are built once when the class initializes, so changing tongtoolURL
    ''' later does not change them.
    ''' </summary>
    Public Shared tongtoolURLgetOrder As String = tongtoolURL & "/process/resume/package/admin/getOrder"
    Public Shared tongtoolURLwritebackOrder As String = tongtoolURL & "/process/resume/package/admin/writebackOrder" '回写产品处理信息（A:成功；F:失败）
    Public Shared tongtoolURLwritebackPackageStatus As String = tongtoolURL & "/process/resume/package/admin/writebackPackageStatus" '回写包裹重量以及运费

    Public Shared ListBoxLog As New ListBox

    ''' <summary>
    ''' Nothing in this class clears these lists, so each fetch appends to what earlier fetches
    ''' left.
    ''' </summary>
    Public Shared ALttPacket As New ArrayList
    Public Shared ALttPickingArray As New ArrayList

    ''' <summary>
    ''' Replaced by a new empty table on each fetch that parses to a non-empty object, so earlier
    ''' rows are dropped at that point.
    ''' </summary>
    Public Shared tbOrderBatchTongtool As New DataTable

	''' <summary>
	''' Inserting at index 0 keeps the latest message at the top of the list.
	''' </summary>
	Public Shared Sub Log(ByVal i As String)
		ListBoxLog.Items.Insert(0,i)
	End Sub

	''' <summary>
	''' Always returns Nothing; callers read tbOrderBatchTongtool, ALttPacket and ALttPickingArray
	''' for the results.
	''' </summary>
	Public Shared Function ttCheckNew(ByVal status As String) As ListBox '导入获取新的订单信息
		Log("获取订单信息：")
		' An empty status becomes Nothing, which is serialized as null so that no status filter
		' value is sent.
		Dim orderStatus As String = IIf(status = "", Nothing, status) '状态UNPAID-未支付，PAID_WAIT_SELLER_SEND-已支付待发货，WAIT_BUYER_CONFIRM-已发货WAIT_BUYER_CONFIRM_GOODS待收货，FINISHED-已完成TRADE_CLOSED_BY_TAOBAO-已退款
		' The fixed cutoff means each call asks for every package updated after that moment, not
		' only those changed since the last fetch.
		Dim since As String = "2011-11-11 14:49" 'lastsyncTime对象，最后更新时间
		Dim limit As String = Nothing '表示查询几个订单交易。可不输 limit 

		Dim dataJO As New JObject
		dataJO.Add(New JProperty("limit", limit))
		dataJO.Add(New JProperty("orderStatus", orderStatus))
		dataJO.Add(New JProperty("since", since))

		Dim jsonJO As New JObject
		jsonJO.Add(New JProperty("token", tongtooltoken))
		jsonJO.Add(New JProperty("data", dataJO))
		Dim json As String = JsonConvert.SerializeObject(jsonJO)

		' The request body looks like
		' q={"token":...,"data":{"limit":null,"orderStatus":...,"since":"2011-11-11 14:49"}}.
		Dim s As String = postRequest(tongtoolURLgetOrder, "q=" & json, "Accept-Language:cn", "application/x-www-form-urlencoded", "")
		Log("通途返回信息：" & s)
		Try
			' Any failure inside this block, such as a malformed response or a missing key, jumps
			' to the Catch and is only logged; rows and list entries added before the failure stay
			' in place.
			Dim jsonttpackage As JObject = JsonConvert.DeserializeObject(s)

			If Not jsonttpackage Is Nothing AndAlso jsonttpackage.HasValues Then
				' With the fresh table having no columns, the next call adds all sixteen string
				' columns.
				tbOrderBatchTongtool = New DataTable
				Call InitGVFrontendTypeSetting()
				' "data" is re-parsed from its text; if it is not a JSON array, the cast throws
				' and the error is logged.
				Dim data As JArray = JsonConvert.DeserializeObject(jsonttpackage("data").ToString)

				If Not data Is Nothing AndAlso data.HasValues Then
					For Each tt As JToken In data

						' Each element of "data" carries its own orderArray of packages.
						Dim orderArray As JArray = JsonConvert.DeserializeObject(tt("orderArray").ToString)
						If Not orderArray Is Nothing AndAlso orderArray.HasValues Then

							For Each order As JToken In orderArray
								Log("ttPacketId  :   " & order("ttPacketId").ToString)
								Log("lastsyncTime  :   " & order("lastsyncTime").ToString)
                                Log("ttPacketStatus  :   " & order("ttPacketStatus").ToString)

                                '包裹
                                Dim ttPacket As New TtPacket
                                ' Each key read here must exist in the entry; a missing key yields
                                ' Nothing, ToString then throws, and the rest of the fetch is
                                ' abandoned.
                                ttPacket.ttPacketId = order("ttPacketId").ToString
                                ttPacket.trackingNumber = order("trackingNumber").ToString
                                ttPacket.carrierOrderId = order("carrierOrderId").ToString
                                ttPacket.ttPacketStatus = order("ttPacketStatus").ToString
                                ttPacket.lastsyncTime = order("lastsyncTime").ToString
                                ttPacket.salesRecordNumber = order("salesRecordNumber").ToString
                                ttPacket.recipientName = order("recipientName").ToString
                                ttPacket.recipientAddress1 = order("recipientAddress1").ToString
                                ttPacket.recipientAddress2 = order("recipientAddress2").ToString
                                ttPacket.recipientCity = order("recipientCity").ToString
                                ttPacket.recipientPostalCode = order("recipientPostalCode").ToString
                                ttPacket.recipientCountryEnName = order("recipientCountryEnName").ToString
                                ttPacket.recipientTelephone = order("recipientTelephone").ToString

                                '包裹详情明细
                                Dim ttPackingArray As New TtPickingArray
								' Each picking line creates a new object below, so every list
								' entry is distinct.
								Dim pickingArray As JArray = JsonConvert.DeserializeObject(order("pickingArray").ToString)
								If Not pickingArray Is Nothing AndAlso pickingArray.HasValues Then

									For Each pick As JToken In pickingArray
										ttPackingArray = New TtPickingArray
										ttPackingArray.ttPacketId = order("ttPacketId").ToString
										ttPackingArray.quantity = pick("quantity").ToString
										ttPackingArray.sku = pick("sku").ToString
										ttPackingArray.productName = pick("productName").ToString
										Log("sku  :   " & ttPackingArray.sku & " [" & ttPackingArray.productName & "] x " & ttPackingArray.quantity)
										ALttPickingArray.Add(ttPackingArray)

                                        ttPacket.skuquantity &= ttPackingArray.quantity & "x" & ttPackingArray.sku & ","
                                    Next
                                Else
									Log("不存在有效订单详单。")
								End If
                                ' Strips the trailing comma, turning "2xPI125,1xAB1," into
                                ' "2xPI125,1xAB1"; a package without lines keeps Nothing here.
                                If ttPacket.skuquantity IsNot Nothing AndAlso ttPacket.skuquantity.Length > 2 Then
                                    ttPacket.skuquantity = ttPacket.skuquantity.Remove(ttPacket.skuquantity.Length - 1, 1)
                                End If
                                ALttPacket.Add(ttPacket)
                                ' The value order must match the sixteen columns in
                                ' InitGVFrontendTypeSetting; the first cell is "导入" only for
                                ' WAIT_UPLOAD packages, and the last cell is platformId read
                                ' directly from the order.
                                tbOrderBatchTongtool.Rows.Add(IIf(ttPacket.ttPacketStatus = "WAIT_UPLOAD", "导入", ""), ttPacket.ttPacketId, ttPacket.trackingNumber, ttPacket.ttPacketStatus, ttPacket.lastsyncTime, ttPacket.carrierOrderId, ttPacket.recipientName, ttPacket.recipientAddress1, ttPacket.recipientAddress2, ttPacket.recipientCity, ttPacket.recipientPostalCode, ttPacket.recipientCountryEnName, ttPacket.recipientTelephone, ttPacket.skuquantity, ttPacket.salesRecordNumber, order("platformId").ToString)

                                Log("======================")
							Next
						Else
							Log("不存在有效订单。位置03")
						End If
					Next
				Else
					Log("不存在有效订单。位置02")
				End If

			Else
				Log("不存在有效订单。位置01")
			End If
			' Logged only when no exception occurred above.
			Log("获取订单信息处理完成")
			Log("======================")
		Catch ex As Exception
			Log(" ERR: " & ex.Message)
		End Try

		Return Nothing
	End Function

    ''' <summary>
    ''' Adds columns only when the table has none, so repeated calls on the same table do nothing;
    ''' every column is typed String.
    ''' </summary>
    Public Shared Sub InitGVFrontendTypeSetting()
        If tbOrderBatchTongtool.Columns.Count = 0 Then
            Dim colNm() As String = {"操作", "通途内部号", "跟踪号", "包裹状态", "最后更新时间", "物流商系统单号", "收件人姓名", "收件人街道", "收件人街道2", "收件人城市", "收件人邮编", "收件人国家", "收件人电话", "货号x数量", "通途订单号", "平台类型"}
            For i As Int32 = 0 To colNm.Length - 1
                Dim dc As DataColumn = New DataColumn()
                dc.DataType = Type.[GetType]("System.String")
                dc.ColumnName = colNm(i)
                tbOrderBatchTongtool.Columns.Add(dc)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Posts a status change for one packet, defaulting to "A". Each optional field is added only
    ''' when it is not Nothing, so unset fields are left out of the JSON rather than sent as null.
    ''' </summary>
    Public Shared Function ttWritebackOrder(ByVal ttPacketId As String, Optional ByVal orderStatus As String = "A", Optional ByVal trackingNumber As String = Nothing, Optional ByVal failureReason As String = Nothing, Optional ByVal logisticsSysId As String = Nothing, Optional ByVal uploadCarrier As String = Nothing) As String
        Log("回写 [A 已在物流公司系统下单]到通途")

        Dim psOrder As New JObject
        psOrder.Add(New JProperty("ttPacketId", ttPacketId))
        psOrder.Add(New JProperty("statusChange", orderStatus))
        If Not trackingNumber Is Nothing Then
            psOrder.Add(New JProperty("trackingNumber", trackingNumber))
        End If
        If Not failureReason Is Nothing Then
            psOrder.Add(New JProperty("failureReason", failureReason))
        End If
        If Not logisticsSysId Is Nothing Then
            psOrder.Add(New JProperty("logisticsSysId", logisticsSysId))
        End If
        If Not uploadCarrier Is Nothing Then
            psOrder.Add(New JProperty("uploadCarrier", uploadCarrier))
        End If

        Dim psObjData As New JObject
        psObjData.Add(New JProperty("token", tongtooltoken))
        psObjData.Add(New JProperty("data", psOrder))
        Dim psjson_v2 As String = JsonConvert.SerializeObject(psObjData)

        Dim s_v2 As String = postRequest(tongtoolURLwritebackOrder, "q=" & psjson_v2, "Accept-Language:cn", "application/x-www-form-urlencoded", "")
        Log("通途返回信息：" & s_v2)

        Try
            ' On success, returns ack and errorMessage joined by three spaces. Parse errors,
            ' missing keys, or a Nothing result (where HasValues then throws) all end in the empty
            ' Catch and return "Failure".
            Dim jsonttwriteback As JObject = JsonConvert.DeserializeObject(s_v2)
            If Not jsonttwriteback Is Nothing And jsonttwriteback.HasValues Then
                Return jsonttwriteback("ack").ToString & "   " & jsonttwriteback("errorMessage").ToString
            End If
        Catch ex As Exception
        End Try
        Return "Failure"

    End Function
    ''' <summary>
    ''' Always reports packetStatus "delivered". Freight and weight are sent only when they are
    ''' non-zero, and currency is sent unless it is Nothing, with EUR as the default.
    ''' </summary>
    Public Shared Function ttwritebackPackageStatus(ByVal ttPacketId As String, Optional ByVal freight As Double = 0, Optional ByVal weight As Double = 0, Optional ByVal currency As String = "EUR") As String
        Log("回写 [包裹状态信息重量运费]")

        Dim packetStatus As String = "delivered" '包裹状态
        Dim psOrder_v2 As New JObject
        psOrder_v2.Add(New JProperty("ttPacketId", ttPacketId))
        psOrder_v2.Add(New JProperty("packetStatus", packetStatus))
        If Not freight = 0 Then
            psOrder_v2.Add(New JProperty("freight", freight))
        End If
        If Not weight = 0 Then
            ' Weight is multiplied by 1000 before sending; for example, 0.35 is sent as 350.
            psOrder_v2.Add(New JProperty("weight", (weight * 1000)))
        End If
        If Not currency Is Nothing Then
            psOrder_v2.Add(New JProperty("currency", currency))
        End If


        Dim psObjData_v2 As New JObject
        psObjData_v2.Add(New JProperty("token", tongtooltoken))
        psObjData_v2.Add(New JProperty("data", psOrder_v2))
        Dim psjson_v2 As String = JsonConvert.SerializeObject(psObjData_v2)

        Dim s_v2 As String = postRequest(tongtoolURLwritebackPackageStatus, "q=" & psjson_v2, "Accept-Language:cn", "application/x-www-form-urlencoded", "")
        Log("通途返回信息：" & s_v2)

        Try
            Dim jsonttwritebackstatus As JObject = JsonConvert.DeserializeObject(s_v2)
            ' The reply is parsed the same way as in ttWritebackOrder, so any parse problem
            ' returns "Failure".
            If Not jsonttwritebackstatus Is Nothing And jsonttwritebackstatus.HasValues Then
                Return jsonttwritebackstatus("ack").ToString & "   " & jsonttwritebackstatus("errorMessage").ToString
            End If
        Catch ex As Exception
        End Try
        Return "Failure"
    End Function

End Class
