' Resolves an authorization code into a feature label and expiry date, keeping the code, feature
' type and expiry in configLocal rows. A code longer than three characters is checked against a
' remote service whose reply is decrypted and parsed as JSON, and a numeric, unexpired reply
' refreshes the stored type and expiry. Without such a reply the stored type and expiry are read
' back, and the type is cleared once expired. The type picks the returned label, and an unknown
' type under the AutCode key also turns off the monitor setting.
Imports DORVOLIO.vb
Namespace tienda_Sql
Friend Class ClassConfigLocal
    ''' <summary>
    ''' Returns two strings: the label with a bracketed day count, and the expiry text. Both are
    ''' empty when the type is not 100 to 105.
    ''' </summary>
    Friend Shared Function checkVer(km800mile As String, keyname As String) As String()
        Dim daysLeft As String = ""
        Dim ExpiredDate As String = ""
        Dim Expired_ As Date
        Dim keyname1 = ""
        Dim keyname2 = ""
        Select Case keyname
            Case "AutCode"
                keyname1 = "km800" : keyname2 = "ExpiredDate"
            Case Else
                ' Any other key acts as a prefix, so "Ads" uses AdsType, AdsExpiredDate and
                ' AdsAutCode. Each row is created empty first so the later updates have a row to
                ' change.
                keyname1 = keyname & "Type" : keyname2 = keyname & "ExpiredDate" : keyname = keyname & "AutCode"
                Dim sql As String = String.Format("if not exists(select * from configLocal where keyname= '{0}') INSERT INTO configLocal (keyname,kevalue,Descr) VALUES ('{0}','','{0}')", SqlText(keyname))
                SQL_quiry1(sql, False, False)
                sql = String.Format("if not exists(select * from configLocal where keyname= '{0}') INSERT INTO configLocal (keyname,kevalue,Descr) VALUES ('{0}','','{0}')", SqlText(keyname2))
                SQL_quiry1(sql, False, False)
                sql = String.Format("if not exists(select * from configLocal where keyname= '{0}') INSERT INTO configLocal (keyname,kevalue,Descr) VALUES ('{0}','','{0}')", SqlText(keyname1))
                SQL_quiry1(sql, False, False)
        End Select
        ' An empty argument falls back to the code last stored under the code key.
        If km800mile.Length = 0 Then
            km800mile = SQL_quiry1(String.Format("select kevalue from configLocal where keyname= '{0}'", SqlText(keyname)), True, False)
        End If
        If km800mile.Length > 3 Then
            Dim urls = "https://pos.example/api19/?uuid=" & km800mile & "&mode=vip"
            urls = WebPost.getRegDDNS(urls)
            Dim DS密法1 As New DSAPI.DS密法
            ' The reply is decrypted with a key made by joining the current month, year and day
            ' without padding.
            urls = DS密法1.解密(urls, Now.Month & Now.Year & Now.Day)
            Dim dataObjects As Newtonsoft.Json.Linq.JObject = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(urls), Newtonsoft.Json.Linq.JObject)
            ' The code is stored only when the service returns a non-empty JSON object.
            If Not dataObjects Is Nothing AndAlso dataObjects.HasValues Then
                SQL_quiry1(String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keyname)), False, False)
                If Not dataObjects("type") Is Nothing Then
                    urls = CStr(dataObjects("type"))
                    Expired_ = CDate(dataObjects("ExpiredDate"))
                    ExpiredDate = Expired_.ToString()
                    ' Needs a numeric type and an expiry strictly after today. Otherwise the
                    ' stored type is cleared.
                    If IsNumeric(urls) AndAlso Expired_ > Today Then '可以，延长
                        km800mile = urls
                        SQL_quiry1(String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keyname1)), False, False)
                        SQL_quiry1(String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(ExpiredDate), SqlText(keyname2)), False, False)
                        daysLeft = "[" & DateAndTime.DateDiff(DateInterval.Day, Today, Expired_) & "天]"
                    Else '不可以 
                        km800mile = ""
                        SQL_quiry1(String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keyname1)), False, False)
                    End If
                End If
            End If
        End If
        ' A code of three characters or fewer skips the remote check and is itself stored as the
        ' type. The same happens to a code whose reply had no type field.
        If km800mile.Length > 0 Then
            SQL_quiry1(String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keyname1)), False, False)
        Else
            ' Falls back to the stored type. An expiry of today or earlier clears it, but the day
            ' count is still built and can be zero or negative.
            km800mile = SQL_quiry1(String.Format("select kevalue from configLocal where keyname= '{0}'", SqlText(keyname1)), True, False)
            ExpiredDate = SQL_quiry1(String.Format("select kevalue from configLocal where keyname= '{0}'", SqlText(keyname2)), True, False)
            If IsDate(ExpiredDate) Then
                If CDate(ExpiredDate) <= Today Then
                    km800mile = ""
                    SQL_quiry1(String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keyname1)), False, False)
                End If
                daysLeft = "[" & DateAndTime.DateDiff(DateInterval.Day, Today, CDate(ExpiredDate)) & "天]"
            End If
        End If

        Select Case km800mile
            Case "100" '广告副屏
                Return New String() {"广告副屏" & daysLeft, ExpiredDate}
            Case "101" 'web授权
                Return New String() {"web授权" & daysLeft, ExpiredDate}
            Case "102" '停车票
                Return New String() {"停车票" & daysLeft, ExpiredDate}
            Case "103" '订单分批发货
                Return New String() {"订单分批发货" & daysLeft, ExpiredDate}
            Case "104" '单一商品多条码
                Return New String() {"单一商品多条码" & daysLeft, ExpiredDate}
            Case "105" '高级销售员提成
                Return New String() {"高级销售员提成" & daysLeft, ExpiredDate}
            Case Else
                ' The setting and monitor form are changed only when the key is AutCode here.
                If keyname = "AutCode" Then
                    My.Settings.exMonitor = False
                    If FormDSP2monitor_runing Then
                        FormDSP2monitor.Close()
                    End If
                End If

        End Select

        Return New String() {"", ""}

    End Function

    Private Shared Function SqlText(value As String) As String
        ' Doubles single quotes so a value can sit inside the quoted SQL literals above. Nothing
        ' becomes an empty string.
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
End Class
End Namespace
