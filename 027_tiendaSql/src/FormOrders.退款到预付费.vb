' Credits a returned order's amount to a customer's prepaid balance, first in the local database
' and then, when the remote VIP server is online, in the remote database. Each side bumps the
' balance, sets the last purchase date, appends a note to the customer's HomePage text and writes
' both a sale log and a customer log. Only the remote step is guarded; on failure it marks the
' remote server offline and logs the error. Both outcomes set FormPay's done flag.
Imports DORVOLIO.My.Resources
Imports DORVOLIO.Services
Imports DORVOLIO.Models.Dto
Imports DORVOLIO

Imports System.Data.SQLite
Imports DSMF
Imports Newtonsoft.Json.Linq
Imports tienda_Sql.Cartitas
Imports System.Drawing.Printing
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.Connector
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging
Imports DORVOLIO.Extensions

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

#Region "service$实例 extend"

    Friend Function 退款到预付费(Optional pay_info As Pay_Information = Nothing) As Boolean

        ' A missing argument is replaced with a fresh object, so the amounts come from its
        ' defaults rather than throwing.
        If pay_info Is Nothing Then pay_info = New Pay_Information()
        ' The credit is the negated document amount; a document amount of -30 gives a credit of
        ' 30.
        Dim 存入到预付款金额 = -pay_info.单据金额
        Dim note = $"{vbCrLf}{Now.ToString.PadRight(21, " ")} 退货单存入{FormatNumber_SaleDiamelBits(存入到预付款金额)}{My.Settings.Sys_Default_Currency2}到客户预付款{vbCrLf}{"".PadRight(21, " ")}({Environment.MachineName}){当前用户.UidPublic}   流水号： {OrderIDTextBox.Text}{vbCrLf}-------------------------------------------------------------"
        ' The local customer is matched by CustomerID. Any exception here is not caught and leaves
        ' the function before the remote step.
        _销售._state.fsql.Update(Of CustomersLite)().Set(Function(x) x.ConsumerOnPurchase + CType(存入到预付款金额, Decimal?)).Set(Function(x) x.LastPurchaseDate = Now).Set(Function(x) x.HomePage = Convert.ToString(If(x.HomePage, "")) & note).Where(Function(a) a.CustomerID = pay_info.客户ID).ExecuteAffrows()
        _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}退货单存入" & FormatNumber_SaleDiamelBits(存入到预付款金额) & My.Settings.Sys_Default_Currency2 & "到客户预付款" & vbCrLf & "".PadRight(21, " "), pay_info.单据金额)
        _log.Set_log_cus(pay_info.客户ID, $"{PCNameAndUid()}退货单存入" & FormatNumber_SaleDiamelBits(存入到预付款金额) & My.Settings.Sys_Default_Currency2 & "到客户预付款" & vbCrLf & "".PadRight(21, " "), pay_info.单据金额)

        ' Only the remote update and the closing message are inside this Try.
        Try
            If VIP_puntoserver_online AndAlso VIPID IsNot Nothing Then
                Dim note_punto = $"{vbCrLf}{Now.ToString.PadRight(21, " ")} 异地退货单存入{FormatNumber_SaleDiamelBits(存入到预付款金额)}{My.Settings.Sys_Default_Currency2}到客户预付款{vbCrLf}{"".PadRight(21, " ")}({Environment.MachineName}){当前用户.UidPublic}   流水号： {OrderIDTextBox.Text}{vbCrLf}-------------------------------------------------------------"
                With fsql_Punto()
                    ' The remote customer is matched by VIPID, and the length check keeps empty
                    ' IDs from matching.
                    .Update(Of CustomersLite)().Set(Function(x) x.ConsumerOnPurchase + CType(存入到预付款金额, Decimal?)).Set(Function(x) x.LastPurchaseDate = Now).Set(Function(x) x.HomePage = Convert.ToString(If(x.HomePage, "")) & note_punto).Where(Function(a) a.VIPID = VIPID AndAlso a.VIPID.Length > 0).ExecuteAffrows()
                End With

                _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}异地退货单存入OK" & FormatNumber_SaleDiamelBits(存入到预付款金额) & My.Settings.Sys_Default_Currency2 & "到客户预付款" & vbCrLf, pay_info.单据金额)
                _log.Set_log_cus(pay_info.客户ID, $"{PCNameAndUid()}异地退货单存入OK" & FormatNumber_SaleDiamelBits(存入到预付款金额) & My.Settings.Sys_Default_Currency2 & "到客户预付款" & vbCrLf, pay_info.单据金额)
            End If
            ' This message appears even when the remote update was skipped.
            MsgBox("存入" & FormatNumber_SaleDiamelBits(-pay_info.单据金额) & "到远程客户预付款")
            FormPay.退款到预付费_done = True
        Catch ex As Exception
            ' Clearing the online flag makes later calls skip the remote step.
            VIP_puntoserver_online = False
            _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}异地退货单存入失败" & FormatNumber_SaleDiamelBits(存入到预付款金额) & My.Settings.Sys_Default_Currency2 & "到客户预付款" & vbCrLf & ex.Message, pay_info.单据金额)
            _log.Set_log_cus(pay_info.客户ID, $"{PCNameAndUid()}异地退货单存入失败" & FormatNumber_SaleDiamelBits(存入到预付款金额) & My.Settings.Sys_Default_Currency2 & "到客户预付款" & vbCrLf & ex.Message, pay_info.单据金额)
            MsgBox("异地退货单存入失败: " & ex.Message)
            FormPay.退款到预付费_done = True
        End Try
        ' True is returned whether or not the remote update succeeded.
        Return True
    End Function
#End Region

End Class
End Namespace
