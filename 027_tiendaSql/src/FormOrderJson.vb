' A Windows form that shows the detail lines of one web order, fetched as JSON from a remote
' endpoint. It lets the user change that order's remote status and can replace the remote order's
' detail rows with the lines of a local order. The caller sets oid (the remote order id) and
' OrderID (the local order id) before the form loads. Load adds oid to the title and triggers a
' refresh. The refresh stores a Status in status1, the radio buttons store their text in status2,
' and the status prompt uses these values.
Imports System.Data.SqlClient
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Namespace tienda_Sql
Public Class FormOrderJson
    Friend oid As String = ""
    Friend OrderID As String = ""
    Friend status1 As String = ""
    Friend status2 As String = ""
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles ButtonRefresh.Click
        '读取网络订单数据
        Dim myNewOrderInfo As String = GetHttpFile("https://orders.example/app/push/30000/30003/?useraut=" & My.Settings.DianHuoFTP & "&OrderID=" & oid, "")
        ' Untyped DeserializeObject yields a JToken. The code expects an object whose "msg" value
        ' is an array of detail rows.
        Dim myOrderObj As JObject = JsonConvert.DeserializeObject(myNewOrderInfo)
        If myOrderObj IsNot Nothing AndAlso myOrderObj.HasValues Then
            Dim dtorder = New DataTable
            ' The "msg" value is parsed twice: once into a DataTable for the grid, and again below
            ' as a JArray to read statuses.
            dtorder = JsonConvert.DeserializeObject(Of DataTable)(myOrderObj("msg").ToString)
            DataGridView1.DataSource = dtorder
            multi_leng_str.Trans_DataGridHeaderText(DataGridView1, My.Settings.Language, False)
            '数据库添加这个订单详情

            Dim arrayORDER As JArray = JsonConvert.DeserializeObject(myOrderObj("msg").ToString)
            If arrayORDER IsNot Nothing AndAlso arrayORDER.HasValues Then

                ' Each pass overwrites status1, so after the loop it holds the last row's Status.
                ' With an empty array it keeps its earlier value.
                For Each myOrderJson As Object In arrayORDER
                    全局调试.Log(myOrderJson("Status"), "", DORVOLIO.Enums.调试级别.调试)
                    status1 = myOrderJson("Status")
                Next
            End If
        End If
    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormOrderJson_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & oid
        ButtonRefresh.PerformClick()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonModifyStatus.Click
        ' The prompt's default is the radio choice if one was made, otherwise the status read on
        ' the last refresh.
        If status2 = "" Then status2 = status1
        Dim s As String = InputBox(status1, "新的状态", status2)
        ' InputBox returns an empty string on Cancel or blank input, so no request is sent.
        If s = "" Then Exit Sub
        ' Only the status value is URL-escaped. The response is ignored, "OK" is shown either way,
        ' and the grid then reloads.
        s = "https://orders.example/app/push/30000/30003/?useraut=" & My.Settings.DianHuoFTP & "&action=modifyStatus&OrderID=" & oid & "&Status=" & Uri.EscapeDataString(s)
        GetHttpFile(s, "")
        MsgBox("OK")
        ButtonRefresh.PerformClick()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged,
        RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged
        ' CheckedChanged fires on both the button being cleared and the one being set. Only the
        ' newly checked one updates status2.
        If sender.Checked Then
            status2 = sender.Text
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        '修改网络订单为本订单

        Try
            Dim sb2 As StringBuilder = New StringBuilder()
            Dim sp As String = ""
            ' Starts a JSON body whose "sql" string is a batch. It first deletes the remote
            ' order's details, then adds one INSERT per local line. The string is left open until
            ' just before posting.
            sb2.Append("{""apikey"": ""YOUR_API_KEY"",""action"": ""addbat"",""username"": """ & 当前用户.EmployeeID & """,""OrderID"": " & oid & " ,""useraut"": """ & My.Settings.DianHuoFTP & """,""sql"": """)
            sb2.Append("delete from OrderDetails where OrderID=" & oid & ";")
            '订单更新指令


            '订单详情
            Dim Sqlodtail As String = "SELECT  @oid, [Order Details].BarCode, [Order Details].UserCode, [Order Details].ProductName, "
            Sqlodtail += "  [Order Details].UnitPrice, SUM([Order Details].Quantity) AS Quantity, [Order Details].Discount, Products.ProductName2, "
            Sqlodtail += "     Products.SupplierID,  CAST(Categories.Description AS varchar(max)) as CategoryDescription"
            Sqlodtail += "  FROM      Categories RIGHT OUTER JOIN"
            Sqlodtail += "                 Products ON Categories.CategoryID = Products.CategoryID LEFT OUTER JOIN"
            Sqlodtail += "                [Order Details] ON Products.ProductID = [Order Details].ProductID"
            ' Reads the local order's lines and returns @oid as the first column, so every INSERT
            ' targets the remote order id. Quantities are summed per group.
            Sqlodtail += "  Where   [Order Details].OrderID = @OrderID"
            Sqlodtail += "  GROUP BY [Order Details].OrderID, [Order Details].BarCode, [Order Details].UserCode, [Order Details].ProductName, "
            Sqlodtail += "               [Order Details].UnitPrice, [Order Details].Quantity, [Order Details].Discount, Products.ProductName2, "
            Sqlodtail += "             Products.SupplierID, CAST(Categories.Description AS varchar(max))"

            Using scon As New SqlClient.SqlConnection(ConPublic.ConnectionString)
            scon.Open()

            Dim cmd As New SqlClient.SqlCommand(Sqlodtail, scon)
            cmd.Parameters.AddWithValue("@oid", oid)
            cmd.Parameters.AddWithValue("@OrderID", OrderID)
            Using dr = cmd.ExecuteReader()
            While dr.Read()
                sb2.Append("INSERT INTO OrderDetails (OrderID,BarCode,UserCode,ProductName,UnitPrice,Quantity,Discount,ProductName2,SupplierID,CategoryDescription) ")
                ' Text columns have single quotes doubled for SQL. The VALUES clause is then
                ' passed through JsonEsc to sit inside the JSON string. Numeric columns are
                ' concatenated unchanged.
                sb2.Append(JsonEsc(" VALUES (" & dr.GetValue(0) & ",'" & dr.GetValue(1).ToString.Replace("'", "''") & "','" & dr.GetValue(2).ToString.Replace("'", "''") & "','" & dr.GetValue(3).ToString.Replace("'", "''") & "'," & dr.GetValue(4) & "," & dr.GetValue(5) & "," & dr.GetValue(6) & ",'" & dr.GetValue(7).ToString.Replace("'", "''") & "'," & dr.GetValue(8) & ",'" & dr.GetValue(9).ToString.Replace("'", "''") & "');"))
            End While
            End Using


            ' TrimEnd drops the last semicolon before the string and object are closed. With no
            ' detail rows and oid 5, sql ends up as "delete from OrderDetails where OrderID=5".
            Dim json As String = sb2.ToString.TrimEnd(";") & """}"
            Dim surl As String = "https://orders.example/app/push/30000/30004/"
            json = DORVOLIO.vb.WebPost.POSTjson(json, surl)

            ' An empty reply counts as failure, and any non-empty reply counts as success.
            MsgBox(If(json.Length = 0, "提交数据失败", "成功提交数据"))
            sb2 = New StringBuilder()
            scon.Close()
            scon.Dispose()
            End Using
        Catch ex As Exception
            ' Errors from the query or the post are shown with their message.
            MsgBox("提交数据失败" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
End Namespace
