Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Partial Public Class FormOrders

    ''' <summary>
    ''' Saves the sale on screen, header then lines, with its totals brought up to date first; 原因
    ''' (who asks, "…,保存单据") goes to the sale's log. 结账 marks the save of a checkout. One save
    ''' at a time: a save asked while one runs is left out.
    ''' </summary>
    Friend Sub SaveOrders(原因 As String, Optional 结账 As Boolean = False, Optional pay_info As DORVOLIO.Model.Pay.Pay_Information = Nothing)
        If isSavingOrder OrElse _销售 Is Nothing OrElse _销售.noSave Then Exit Sub
        isSavingOrder = True
        _销售.isSavingFlag = True
        Try
            DebugMsg($"SaveOrders:{原因}{If(结账, " (结账)", "")}")
            _单据合计处理?.计算合计接口(原因, True)
            ORM_保存主单SaveSqlOrders(pay_info)
            ORM_保存详单(Convert.ToInt32(OrderIDTextBox.Text))
        Catch ex As Exception
            _销售._logger?.LogError("SaveOrders {0}: {1}", 原因, ex.Message)
        Finally
            _销售.isSavingFlag = False
            isSavingOrder = False
        End Try
    End Sub

    ''' <summary>
    ''' The sale's message on screen (LabelMSG): reset replaces the text, else msg is added on a new
    ''' line; 附加 follows it.
    ''' </summary>
    Friend Sub 屏幕回显信息(msg As String, reset As Boolean, Optional 附加 As String = "")
        If LabelMSG.InvokeRequired Then
            LabelMSG.BeginInvoke(Sub() 屏幕回显信息(msg, reset, 附加))
            Return
        End If
        Dim t = msg & 附加
        LabelMSG.Text = If(reset OrElse LabelMSG.Text.Length = 0, t, LabelMSG.Text & vbNewLine & t)
    End Sub

    ''' <summary>The finished-goods barcode of the current line (客制化功能.输入成品条码).</summary>
    Friend Sub 输入成品条码(sender As Object, e As EventArgs)
        _客制化功能.输入成品条码(sender, e)
    End Sub

End Class
End Namespace
