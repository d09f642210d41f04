' Sends status and sales messages to a customer-facing display by mapping each display-message
' enum value to text passed to 客显接口. Most cases look up a configurable text through
' MsSQL.GetSettings2, giving it a key, a column computed as PrintTicketLang1 plus 2, and a
' hard-coded default. Plain messages go through SendSerialData2. Totals, change and the 客显消息OK
' case send three parts through SendSerialData. Language setting "1" selects French defaults, "5"
' usually sends nothing, and other values use Spanish defaults.
Namespace tienda_Sql
Public Class 外设

    ''' <summary>
    ''' 信息 picks the message, and 附加信息 carries extra values whose positions depend on the case. 登陆中
    ''' reads index 0, 登陆中2 reads 0 and 1, 客显消息OK reads 0 to 2, and 总计 and 找零 read 0. Cases wrapped
    ''' in Try discard any error, including a missing array or element. 复位, 客显消息OK, 总计 and 找零 have
    ''' no Try, so their errors reach the caller.
    ''' </summary>
    Friend Shared Sub 客户显示屏(信息 As DORVOLIO.Enums.客显信息, Optional 附加信息() As String = Nothing)
        Select Case 信息
            ' The reset command goes through SendDSP2monito rather than the serial text path used
            ' by the other cases.
            Case DORVOLIO.Enums.客显信息.复位
                客显接口.SendDSP2monito("RESET")
            Case DORVOLIO.Enums.客显信息.登陆
                ' An exception from the display call is caught and dropped, so the caller carries
                ' on whatever happens to the display.
                Try
                    客显接口.SendSerialData2("LOGIN:")
                Catch ex As Exception
                End Try
            Case DORVOLIO.Enums.客显信息.登陆中
                Try
                    客显接口.SendSerialData2("LOGIN: " & 附加信息(0))
                Catch ex As Exception
                End Try
            Case DORVOLIO.Enums.客显信息.登陆中2
                Try
                    ' An empty second value sends nothing. Otherwise the value is masked with one
                    ' star fewer than its length, with a minimum of one star. For example, "1234"
                    ' gives "***" and "1" gives "*", so "ANA" with "1234" shows "LOGIN: ANA", a
                    ' new line, then "***".
                    If 附加信息(1).Length > 0 Then
                        客显接口.SendSerialData2("LOGIN: " & 附加信息(0) & vbNewLine & "*".PadLeft(附加信息(1).Length - 1, "*"c))
                    End If
                Catch ex As Exception
                End Try
            Case DORVOLIO.Enums.客显信息.登陆OK
                Try
                    ' The settings column is the numeric language plus 2, so "1" reads column 3
                    ' and "5" reads column 7. A non-numeric setting makes CInt throw, and the
                    ' Catch below absorbs it.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_LoginOK", CInt(My.Settings.PrintTicketLang1) + 2, "RENNONO TPV SYSTEMA" & vbNewLine & "LOGIN OK"))
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_LoginOK", CInt(My.Settings.PrintTicketLang1) + 2, "RENNONO TPV SYSTEMA" & vbNewLine & "LOGIN OK"))
                    End If
                Catch ex As Exception
                End Try
            Case DORVOLIO.Enums.客显信息.登陆false
                Try
                    ' The branches differ only in the fallback text used when no stored setting is
                    ' returned: "Key error!" for setting "1", "Clave error!" otherwise.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_LoginFalse", CInt(My.Settings.PrintTicketLang1) + 2, "RENNONO TPV SYSTEMA" & vbNewLine & "Key error!"))
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_LoginFalse", CInt(My.Settings.PrintTicketLang1) + 2, "RENNONO TPV SYSTEMA" & vbNewLine & "Clave error!"))
                    End If
                Catch ex As Exception
                End Try

            Case DORVOLIO.Enums.客显信息.系统消息
                Try
                    客显接口.SendSerialData2("RENNONO TPV SYSTEMA" & vbNewLine & Now)
                Catch ex As Exception
                End Try

            Case DORVOLIO.Enums.客显信息.主消息
                Try
                    ' An LED8N display receives an empty string. The method then returns at once,
                    ' before any settings lookup.
                    If My.Settings.DSPType = "LED8N" Then
                        客显接口.SendSerialData2("")
                        Exit Sub
                    End If
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Next", CInt(My.Settings.PrintTicketLang1) + 2, "   MERCI BEAUCOUP!        BIENVENU!     "))
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Next", CInt(My.Settings.PrintTicketLang1) + 2, "      GRACIAS!      SIGUIENTE,POR FAVOR!"))
                    End If
                Catch ex As Exception
                End Try

            ' This case follows 主消息 but uses the DSP_init key and its own defaults.
            Case DORVOLIO.Enums.客显信息.附助消息
                Try
                    If My.Settings.DSPType = "LED8N" Then
                        客显接口.SendSerialData2("")
                        Exit Sub
                    End If
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_init", CInt(My.Settings.PrintTicketLang1) + 2, "   MERCI BEAUCOUP!        BIENVENU!     "))
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_init", CInt(My.Settings.PrintTicketLang1) + 2, "    BIENVENIDO!     SIGUIENTE,POR FAVOR!"))
                    End If
                Catch ex As Exception
                End Try

            Case DORVOLIO.Enums.客显信息.产品重复
                Try
                    ' Language "1" uses the French default, "5" sends nothing, and any other value
                    ' uses the Spanish default.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_ProductRepeat", CInt(My.Settings.PrintTicketLang1) + 2, "    CET ARTICLE " & vbNewLine & " IL repeter !!"))
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_ProductRepeat", CInt(My.Settings.PrintTicketLang1) + 2, "    ESTE ARTICULO " & vbNewLine & " HAY repetir !!"))
                    End If
                Catch ex As Exception
                    ' Only this case and 产品没找到 record the exception, and only when DebugDispSQL is
                    ' on.
                    If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbNewLine & ex.Message, True, 0)
                End Try
            Case DORVOLIO.Enums.客显信息.产品没找到
                Try
                    ' The DSP_ProductNoFound key follows the same language rule: French for "1",
                    ' nothing for "5", Spanish otherwise.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_ProductNoFound", CInt(My.Settings.PrintTicketLang1) + 2, "    CET ARTICLE " & vbNewLine & "   INTROUVABLE !!"))
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_ProductNoFound", CInt(My.Settings.PrintTicketLang1) + 2, "    ESTE ARTICULO " & vbNewLine & "   NO ENCUENTRA !!"))
                    End If
                Catch ex As Exception
                    ' This is logged as in 产品重复: DsDebug("") plus the exception message, passed to
                    ' Config_log.
                    If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbNewLine & ex.Message, True, 0)
                End Try
            Case DORVOLIO.Enums.客显信息.产品没库存
                Try
                    ' Both defaults for the DSP_ProductNoStock key share the same second line and
                    ' differ only in the first.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_ProductNoStock", CInt(My.Settings.PrintTicketLang1) + 2, "    CET ARTICLE " & vbNewLine & " NO HAY STOCK!!"))
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_ProductNoStock", CInt(My.Settings.PrintTicketLang1) + 2, "    ESTE ARTICULO " & vbNewLine & " NO HAY STOCK!!"))
                    End If
                Catch ex As Exception
                End Try
            ' The three caller-supplied parts are forwarded unchanged. The array needs at least
            ' three elements, and errors are not caught here.
            Case DORVOLIO.Enums.客显信息.客显消息OK
                客显接口.SendSerialData(附加信息(0), 附加信息(1), 附加信息(2))
            Case DORVOLIO.Enums.客显信息.关闭
                Try
                    ' Language "5" sends nothing. Otherwise the DSP_Close text is shown, with a
                    ' French default for "1" and a Spanish default otherwise.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Close", CInt(My.Settings.PrintTicketLang1) + 2, "       FERME      "))
                    ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Close", CInt(My.Settings.PrintTicketLang1) + 2, "       CERRADO      "))
                    End If
                Catch ex As Exception
                End Try
            Case DORVOLIO.Enums.客显信息.总计
                ' Every language branch passes the same arguments: the DSP_Total label (default
                ' "TOTAL:"), the amount in 附加信息(0), and an empty third part. With no Try, a lookup
                ' or display error reaches the caller.
                If My.Settings.PrintTicketLang1 = "1" Then
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Total", CInt(My.Settings.PrintTicketLang1) + 2, "TOTAL:"), 附加信息(0), "")
                ElseIf My.Settings.PrintTicketLang1 = "5" Then
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Total", CInt(My.Settings.PrintTicketLang1) + 2, "TOTAL:"), 附加信息(0), "")
                ElseIf My.Settings.PrintTicketLang1 = "7" Then
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Total", CInt(My.Settings.PrintTicketLang1) + 2, "TOTAL:"), 附加信息(0), "")
                Else
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Total", CInt(My.Settings.PrintTicketLang1) + 2, "TOTAL:"), 附加信息(0), "")
                End If
            Case DORVOLIO.Enums.客显信息.找零
                ' The change label defaults to "A Rendre:" for "1", "CHANGE:" for "7" and
                ' "CAMBIO:" for others. Language "5" sends nothing, and the amount comes from
                ' 附加信息(0).
                If My.Settings.PrintTicketLang1 = "1" Then
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Change", CInt(My.Settings.PrintTicketLang1) + 2, "A Rendre:"), 附加信息(0), "")
                ElseIf My.Settings.PrintTicketLang1 = "5" Then
                ElseIf My.Settings.PrintTicketLang1 = "7" Then
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Change", CInt(My.Settings.PrintTicketLang1) + 2, "CHANGE:"), 附加信息(0), "")
                Else
                    客显接口.SendSerialData(DORVOLIO.vb.MsSQL.GetSettings2("DSP_Change", CInt(My.Settings.PrintTicketLang1) + 2, "CAMBIO:"), 附加信息(0), "")
                End If
            Case DORVOLIO.Enums.客显信息.再见
                Try
                    ' The farewell reads the DSP_baybay key. Its default is "adieu" for language
                    ' "1" and "ADIOS" otherwise, and errors are discarded.
                    If My.Settings.PrintTicketLang1 = "1" Then
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_baybay", CInt(My.Settings.PrintTicketLang1) + 2, "adieu"))
                    Else
                        客显接口.SendSerialData2(DORVOLIO.vb.MsSQL.GetSettings2("DSP_baybay", CInt(My.Settings.PrintTicketLang1) + 2, "ADIOS"))
                    End If
                Catch ex As Exception
                End Try
        End Select
    End Sub


End Class
End Namespace
