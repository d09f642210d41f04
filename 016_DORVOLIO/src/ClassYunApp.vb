' Fetches an order list from a remote service by form-encoded POST, parses the JSON reply into
' packet and picking records, and fills the shared ClassTongtu.tbOrderBatchTongtool table for
' display. A second method posts a status change for one order back. YunAppCheckNew rebuilds that
' table on each reply that carries data, then relies on YunAppInitGVFrontendTypeSetting to add its
' sixteen string columns, whose order must match the values passed to Rows.Add. Both request
' methods write progress through Log into the shared ListBoxLog. YunAppCheckNew returns that same
' ListBox, so callers also see the log of every earlier call. Parsed records are also appended to
' the shared ArrayLists ALttPacket and ALttPickingArray.
Imports System.Windows.Forms
Imports DORVOLIO.vb
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports System.Text
Imports System.Security.Cryptography


Public Class ClassYunApp
    Public Shared yunAppUrlGerOrder As String = "http://www2.orders.example/getOrderList.do"
    Public Shared yunAppURLwritebackPackageStatus As String = "http://www2.orders.example/updateOrderList.do"
    ''' <summary>
    ''' Shared log sink filled by Log; it lives for the whole process and is the object
    ''' YunAppCheckNew returns, so its items grow across calls.
    ''' </summary>
    Public Shared ListBoxLog As New ListBox
    ''' <summary>
    ''' Holds every TtPacket built by YunAppCheckNew; nothing in this class clears it, so entries
    ''' from earlier fetches remain.
    ''' </summary>
    Public Shared ALttPacket As New Collections.ArrayList
    ''' <summary>
    ''' Receives each detail line parsed in YunAppCheckNew and, like ALttPacket, keeps entries
    ''' across calls.
    ''' </summary>
    Public Shared ALttPickingArray As New Collections.ArrayList

    Public Shared Sub YunAppInitGVFrontendTypeSetting()

        ' Columns are added only to a table that has none, so calling this again on a filled table
        ' does not duplicate them; YunAppCheckNew hands it a fresh DataTable first.
        If ClassTongtu.tbOrderBatchTongtool.Columns.Count = 0 Then
            ' Sixteen string columns whose order is the positional order of the values in the
            ' Rows.Add call of YunAppCheckNew, so adding, removing or moving one here means
            ' changing that call too.
            Dim strColumnName() As String = {"操作", "内部号", "跟踪号", "包裹状态", "最后更新时间", "物流商系统单号", "收件人姓名", "收件人街道", _
                                             "收件人街道2", "收件人城市", "收件人邮编", "收件人国家", "收件人电话", "货号x数量", _
                                             "订单号", "类型"}
            For i As Integer = 0 To strColumnName.Length - 1
                Dim Column As New System.Data.DataColumn() With {
                    .DataType = System.Type.GetType("System.String"),
                    .ColumnName = strColumnName(i)
                }
                ClassTongtu.tbOrderBatchTongtool.Columns.Add(Column)
            Next
        End If
    End Sub

    Public Shared Sub Log(ByVal i As String)
        ' Inserting at index 0 keeps the newest message at the top of the list.
        ListBoxLog.Items.Insert(0, i)
    End Sub


    ''' <summary>
    ''' Returns the shared log ListBox rather than the orders; the parsed orders land in
    ''' ClassTongtu.tbOrderBatchTongtool and the two shared ArrayLists, and failures during parsing
    ''' are logged, not thrown.
    ''' </summary>
    Public Shared Function YunAppCheckNew(ByVal status As String, ByVal ImpTokenJson As String, ByVal ImpChkNewJson As String) As ListBox

        Dim QueryOrderStatus As String = status
        Dim shopid As String
        Dim createTimeStart As String
        Dim createTimeEnd As String
        Log("获取订单信息：")


        ' The shop id is fixed at 1 in both request methods.
        shopid = "1"

        ' The start is a fixed early time and the end is the current time, so each request covers
        ' all orders up to now. The end uses the same format as the start, whatever the culture.
        createTimeStart = "2011-11-11 14:49"
        createTimeEnd = Now.ToString("yyyy-MM-dd HH:mm", System.Globalization.CultureInfo.InvariantCulture)

        Dim arrParams_req_json As New System.Text.StringBuilder

        ' Each pair is written as name=value followed by an ampersand, with values appended
        ' exactly as given; the final ampersand is trimmed below.
        arrParams_req_json.AppendFormat("{0}={1}&", "shopId", shopid)
        arrParams_req_json.AppendFormat("{0}={1}&", "token", ImpTokenJson)
        arrParams_req_json.AppendFormat("{0}={1}&", "status", QueryOrderStatus)

        arrParams_req_json.AppendFormat("{0}={1}&", "createTimeStart", createTimeStart)
        arrParams_req_json.AppendFormat("{0}={1}&", "createTimeEnd", createTimeEnd)

        Dim key_req_json As String = arrParams_req_json.ToString.TrimEnd("&")
        ' The request is sent outside the Try, so an exception thrown by WebPost.postRequest
        ' reaches the caller instead of the log.
        Dim postdata_req_json As String = WebPost.postRequest(ImpChkNewJson, key_req_json, "Accept-Language:cn", "application/x-www-form-urlencoded", "")

        Dim strResponse As String = postdata_req_json

        Log("通途返回信息：" & strResponse)


        Try

            ' DeserializeObject returns Object; the implicit conversion to JObject fails for a
            ' reply that is a JSON array or scalar, and that failure ends in the catch that logs
            ' ERR.
            Dim q_obj_req_json As JObject = JsonConvert.DeserializeObject(strResponse)

            If Not q_obj_req_json Is Nothing AndAlso q_obj_req_json.HasValues Then

                ' The data member is turned back into text and parsed again; if data is absent,
                ' Item returns Nothing and the ToString call throws, which is caught and logged.
                Dim qdata_obj_req_json As JObject = JsonConvert.DeserializeObject(q_obj_req_json.Item("data").ToString)

                If Not qdata_obj_req_json Is Nothing AndAlso qdata_obj_req_json.HasValues Then
                    ' The previous table is kept until data is confirmed present; from here on the
                    ' table holds only rows from this reply.
                    ClassTongtu.tbOrderBatchTongtool = New DataTable()
                    YunAppInitGVFrontendTypeSetting()


                    Dim qList_array_req_json As JArray = JsonConvert.DeserializeObject(qdata_obj_req_json.Item("list").ToString)

                    If Not qList_array_req_json Is Nothing AndAlso qList_array_req_json.HasValues Then

                        For Each j_req_json As JToken In qList_array_req_json

                            Log("orderId  :   " + j_req_json("orderId").ToString)
                            Log("orderDate  :   " + j_req_json("orderDate").ToString)
                            Log("status  :   " + j_req_json("status").ToString)

                            ' Tracking number, carrier order id and sales record number start
                            ' empty, while status and order date come straight from the list
                            ' entry.
                            Dim irecipient_ttPacket As New ClassTongtu.TtPacket With {
                                    .ttPacketId = j_req_json("orderId").ToString,
                                    .trackingNumber = "",
                                    .carrierOrderId = "",
                                    .ttPacketStatus = j_req_json("status").ToString,
                                    .lastsyncTime = j_req_json("orderDate").ToString,
                                    .salesRecordNumber = ""
                                }


                            Dim qclient_obj_req_json As JObject = JsonConvert.DeserializeObject(j_req_json("client").ToString)


                            ' Only name, address and phone come from client and the other address
                            ' fields are set empty; if client has no values, the recipient fields
                            ' are left unset.
                            If Not qclient_obj_req_json Is Nothing AndAlso qclient_obj_req_json.HasValues Then

                                irecipient_ttPacket.recipientName = qclient_obj_req_json("name").ToString
                                irecipient_ttPacket.recipientAddress1 = qclient_obj_req_json("address").ToString
                                irecipient_ttPacket.recipientAddress2 = ""
                                irecipient_ttPacket.recipientCity = ""
                                irecipient_ttPacket.recipientPostalCode = ""
                                irecipient_ttPacket.recipientCountryEnName = ""
                                irecipient_ttPacket.recipientTelephone = qclient_obj_req_json("phone").ToString
                            End If


                            Dim iTtPickingArray As New ClassTongtu.TtPickingArray

                            Dim qdetails_obj_req_json As JArray = JsonConvert.DeserializeObject(j_req_json("details").ToString)

                            If Not qdetails_obj_req_json Is Nothing AndAlso qdetails_obj_req_json.HasValues Then
                                For Each jdetails_req_json As JToken In qdetails_obj_req_json
                                    iTtPickingArray.quantity = jdetails_req_json("quantity").ToString
                                    iTtPickingArray.sku = jdetails_req_json("barCode").ToString
                                    iTtPickingArray.productName = jdetails_req_json("productName").ToString
                                    Log("sku  :   " + iTtPickingArray.sku + " [" + iTtPickingArray.productName + "] x " + iTtPickingArray.quantity)
                                    ALttPickingArray.Add(iTtPickingArray)
                                    ' Builds a comma-separated quantity x sku summary: quantity 2
                                    ' with barCode A1 adds 2xA1, and a second line of 1 with B7
                                    ' gives 2xA1,1xB7,.
                                    irecipient_ttPacket.skuquantity += iTtPickingArray.quantity + "x" + iTtPickingArray.sku + ","
                                Next

                            Else
                                Log("不存在有效订单详单。")
                            End If
                            ' Drops the final comma, so 2xA1,1xB7, becomes 2xA1,1xB7; strings of
                            ' two characters or fewer are left as they are.
                            If irecipient_ttPacket.skuquantity.Length > 2 Then irecipient_ttPacket.skuquantity = irecipient_ttPacket.skuquantity.Remove(irecipient_ttPacket.skuquantity.Length - 1, 1)
                            ALttPacket.Add(irecipient_ttPacket)

                            ' The first cell carries a marker only for status WAIT_UPLOAD and is
                            ' empty otherwise; the last cell takes payType from the raw entry,
                            ' which the packet does not store.
                            ClassTongtu.tbOrderBatchTongtool.Rows.Add(IIf(irecipient_ttPacket.ttPacketStatus = "WAIT_UPLOAD", "导入", ""),
                                                            irecipient_ttPacket.ttPacketId,
                                                            irecipient_ttPacket.trackingNumber,
                                                            irecipient_ttPacket.ttPacketStatus,
                                                            irecipient_ttPacket.lastsyncTime,
                                                            irecipient_ttPacket.carrierOrderId,
                                                            irecipient_ttPacket.recipientName,
                                                            irecipient_ttPacket.recipientAddress1,
                                                            irecipient_ttPacket.recipientAddress2,
                                                            irecipient_ttPacket.recipientCity,
                                                            irecipient_ttPacket.recipientPostalCode,
                                                            irecipient_ttPacket.recipientCountryEnName,
                                                            irecipient_ttPacket.recipientTelephone,
                                                            irecipient_ttPacket.skuquantity,
                                                            irecipient_ttPacket.salesRecordNumber,
                                                            j_req_json("payType").ToString
                                                            )
                            Log("======================")
                        Next

                    Else
                        Log("不存在有效订单。位置03")
                    End If
                Else
                    Log("不存在有效订单。位置02")
                End If


            Else
                Log("不存在有效订单。位置01")
            End If
            Log("获取订单信息处理完成")
            Log("======================")
        Catch ex As Exception
            ' An exception stops processing the rest of this reply; rows already added stay in the
            ' table.
            Log(" ERR: " & ex.Message)
        End Try
        Return ListBoxLog

    End Function

    ''' <summary>
    ''' Posts shopId, token, status and sno for one order and returns the reply's status and msg
    ''' joined by three spaces, or Failure when the reply cannot be read.
    ''' </summary>
    Public Shared Function YunAppWritebackOrder(ByVal ttPacketId As String, ByVal ImpTokenJson As String, ByVal ImpModStatusJson As String, Optional ByVal orderStatus As String = "待收货", Optional ByVal trackingNumber As String = Nothing, Optional ByVal failureReason As String = Nothing, Optional ByVal logisticsSysId As String = Nothing, Optional ByVal uploadCarrier As String = Nothing) As String

        Log("回写 [A 已在物流公司系统下单]到通途")

        Dim shopid As String
        shopid = "1"
        Dim arrParams_mod_json As New System.Text.StringBuilder

        arrParams_mod_json.AppendFormat("{0}={1}&", "shopId", shopid)
        arrParams_mod_json.AppendFormat("{0}={1}&", "token", ImpTokenJson)
        arrParams_mod_json.AppendFormat("{0}={1}&", "status", orderStatus)
        arrParams_mod_json.AppendFormat("{0}={1}&", "sno", ttPacketId)

        Dim key_mod_json As String = arrParams_mod_json.ToString.TrimEnd("&")
        ' As in YunAppCheckNew, the POST happens outside the Try, so its exceptions propagate to
        ' the caller.
        Dim postdata_mod_json As String = WebPost.postRequest(ImpModStatusJson, key_mod_json, "Accept-Language:cn", "application/x-www-form-urlencoded", "")
        Log("通途返回信息：" & postdata_mod_json)
        Try
            Dim q_obj_mod_json As JObject = JsonConvert.DeserializeObject(postdata_mod_json)

            If Not q_obj_mod_json Is Nothing AndAlso q_obj_mod_json.HasValues Then

                ' A missing status or msg makes ToString throw; the empty catch then falls through
                ' to Failure, as does a reply that is not a JSON object.
                Return q_obj_mod_json.Item("status").ToString & "   " & q_obj_mod_json.Item("msg").ToString

            End If


        Catch ex As Exception
        End Try

        Return "Failure"
    End Function

End Class
