Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq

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

End Module
End Namespace
