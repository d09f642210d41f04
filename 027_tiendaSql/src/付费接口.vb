' Works out which paid feature is active for a key and how many days it has left, keeping the
' state in configLocal rows. It takes a code from the argument or from the stored row, checks it
' through the online service, and decrypts and parses the JSON reply. A numeric type with an
' expiry after today is stored; otherwise the stored type and expiry are used instead. The type is
' parsed into the feature enum and returned with the expiry and a day-count label.
Namespace tienda_Sql
Class 付费接口
    Friend Shared Function checkVer(ByVal km800mile As String, ByVal keyname As String) As DORVOLIO.高级功能
        Dim km800 = keyname
        Dim keyValue As String = ""
        Dim dt As Date
        Dim dayleft As Integer
        Dim keykm800 As String = ""
        Dim keyexpDay As String = ""
        ' Derives the three row names. "AutCode" uses km800, ExpiredDate and AutCode; any other
        ' name, e.g. "Foo", uses FooType, FooExpiredDate and FooAutCode. An empty name also ends
        ' with keyname "AutCode".
        Select Case keyname
            Case "AutCode"
                keykm800 = "km800"
                keyexpDay = "ExpiredDate"
            Case Else
                keykm800 = keyname & "Type"
                keyexpDay = keyname & "ExpiredDate"
                keyname = keyname & "AutCode"
        End Select


        ' Seeds each row with an empty value, so the later bare UPDATE statements always have a
        ' row to change.
        Dim sqlstr As String = String.Format("if not exists(select * from configLocal where keyname= '{0}') INSERT INTO configLocal (keyname,kevalue,Descr) VALUES ('{0}','','{0}')", SqlText(keyname))
        SQL_quiry1(sqlstr, False, False)
        sqlstr = String.Format("if not exists(select * from configLocal where keyname= '{0}') INSERT INTO configLocal (keyname,kevalue,Descr) VALUES ('{0}','','{0}')", SqlText(keyexpDay))
        SQL_quiry1(sqlstr, False, False)
        sqlstr = String.Format("if not exists(select * from configLocal where keyname= '{0}') INSERT INTO configLocal (keyname,kevalue,Descr) VALUES ('{0}','','{0}')", SqlText(keykm800))
        SQL_quiry1(sqlstr, False, False)


        '先读取数据库的秘钥看是不是空的
        If km800mile.Length = 0 Then
            sqlstr = String.Format("select kevalue from configLocal where keyname= '{0}'", SqlText(keyname))
            km800mile = SQL_quiry1(sqlstr, True, False)
        End If
        ' Codes of three characters or fewer skip the online check.
        If km800mile.Length > 3 Then
            km800 = DORVOLIO.StaticURL.CheckService(km800mile)
            Dim jsonstring As String = DORVOLIO.vb.WebPost.getRegDDNS(km800)
            Dim DSMF1 As New DSMF.DSMF
            ' The decryption key is the current month, year and day joined as text.
            jsonstring = DSMF1.解密(jsonstring, Now.Month & Now.Year & Now.Day)
            Dim jobj2 As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.JsonConvert.DeserializeObject(jsonstring)
            ' The code is saved as the key's value only when the reply parses to a non-empty
            ' object.
            If jobj2 IsNot Nothing AndAlso jobj2.HasValues Then
                sqlstr = String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keyname))
                SQL_quiry1(sqlstr, False, False)
                If jobj2("type") IsNot Nothing Then
                    jsonstring = CStr(jobj2("type"))
                    Dim date1 As Date = jobj2("ExpiredDate")
                    If IsDate(date1) Then dt = date1
                    ' Requires a numeric type and an expiry strictly after today. For an expiry
                    ' ten days away, the label is "[10天]".
                    If IsNumeric(jsonstring) AndAlso date1 > Today Then
                        km800mile = jsonstring
                        sqlstr = String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keykm800))
                        SQL_quiry1(sqlstr, False, False)
                        sqlstr = String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", dt, SqlText(keyexpDay))
                        SQL_quiry1(sqlstr, False, False)

                        dayleft = DateDiff(DateInterval.Day, Today, dt)
                        keyValue = "[" & dayleft & "天]"

                    Else
                        km800mile = ""
                        sqlstr = String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keykm800))
                        SQL_quiry1(sqlstr, False, False)
                    End If
                End If
            End If
        End If

        ' If the online check did not run or gave no usable reply, the raw code text is what gets
        ' written as the type here.
        If km800mile.Length > 0 Then
            sqlstr = String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keykm800))
            SQL_quiry1(sqlstr, False, False)
        Else
            sqlstr = String.Format("select kevalue from configLocal where keyname= '{0}'", SqlText(keykm800))
            km800mile = SQL_quiry1(sqlstr, True, False)
            sqlstr = String.Format("select kevalue from configLocal where keyname= '{0}'", SqlText(keyexpDay))
            Dim e As String = SQL_quiry1(sqlstr, True, False)
            If IsDate(e) Then
                dt = CDate(e)
                ' An expiry of today or earlier clears the type. The day count below is still
                ' computed and comes out zero or negative.
                If Not (dt > Today) Then
                    km800mile = ""
                    sqlstr = String.Format("update configLocal set kevalue='{0}' where keyname= '{1}'", SqlText(km800mile), SqlText(keykm800))
                    SQL_quiry1(sqlstr, False, False)
                End If

                dayleft = DateDiff(DateInterval.Day, Today, dt)
                keyValue = "[" & dayleft & "天]"
            End If

        End If
        Dim km As DORVOLIO.Enums.付费功能
        ' An empty or unmatched string leaves km at the enum's default value. A numeric string
        ' parses to that value even if no member is named for it.
        System.Enum.TryParse(Of DORVOLIO.Enums.付费功能)(km800mile, km)
        ' This also matches when an empty keyname was passed, because it became "AutCode" above.
        If (keyname = "AutCode") Then
            My.Settings.exMonitor = False
            If FormDSP2monitor_runing Then FormDSP2monitor.Close()
        End If
        Return New DORVOLIO.高级功能 With {
            .功能 = km.ToString + keyValue,
            .过期日 = dt,
            .剩余天数 = dayleft
            }
    End Function

    ''' <summary>
    ''' Doubles single quotes so the value stays inside a '...' SQL literal. For example, a'b
    ''' becomes a''b.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

End Class
End Namespace
