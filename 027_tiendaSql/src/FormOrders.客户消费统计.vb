' On an order edit, subtracts the order subtotal and the amount received from the customer's local
' order and prepaid totals. When enabled, it also subtracts a configured share of the subtotal
' from the purchase total, first locally and then on a separate Punto database matched by VIPID.
' The two stages sit in separate Try blocks, so each succeeds or fails on its own. Amounts are
' parsed from form text, so text that is not a number ends up as an error message.
Imports System.Data
Imports System.Data.SQLite
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DORVOLIO.Models.Dto
Imports System.Threading.Thread
Imports System.Management
Imports tienda_Sql.ModuleMain
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports FreeSql
Imports Microsoft.Extensions.Configuration
Imports Lanrilix.AudioPlayer
Imports Renci.SshNet
Imports DORVOLIO.NetControls
Imports System.Data.Common
Imports Newtonsoft.Json
Imports Rookie



Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.windows.forms.Form

    Private Sub 编辑_客户消费统计以及远程Punto消费统计()
        ' This is parsed outside both Try blocks, so a non-numeric customer ID label throws to the
        ' caller.
        Dim cid As Integer = Convert.ToInt32(Label_CID.Text)
        Try
            ' When the FacturaNoStock setting and CheckBoxFac are both on, the local totals are
            ' left untouched.
            If My.Settings.FacturaNoStock = True AndAlso CheckBoxFac.Checked = True Then

            Else
                ' Each Set expression subtracts from the stored column value inside the UPDATE
                ' itself, so the row need not be read first.
                Dim subtotal As Decimal = Convert.ToDecimal(SubtotalLabel1.Text)
                Dim received As Decimal = Convert.ToDecimal(ReceivdTextBox.Text)
                ' Any failure here is reported, and the prepaid-share step below still runs.
                _销售._state.fsql.Update(Of CustomersLite)().Set(Function(x) x.ConsumerOnOrder - subtotal).Set(Function(x) x.Prepaid - received).Set(Function(x) x.LastPurchaseDate = Now).Where(Function(a) a.CustomerID = cid).ExecuteAffrows()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            If My.Settings.OrderPuntoSaveToPre = True AndAlso VIPID IsNot Nothing Then
                Dim dc As Decimal = 0
                ' The setting holds a percentage. With 5 and a subtotal of 200, dc is 10. With
                ' OrderPuntoSaveToPreNoIncOthers on and TextBoxOthers at 20, dc is (200 - 20) *
                ' 0.05 = 9.
                Dim rate = Convert.ToDecimal(My.Settings.OrderPuntoSaveToPreRate) / 100
                dc = Convert.ToDecimal(SubtotalLabel1.Text) * rate
                If My.Settings.OrderPuntoSaveToPreNoIncOthers = True Then
                    dc = (Convert.ToDecimal(SubtotalLabel1.Text) - Convert.ToDecimal(TextBoxOthers.Text)) * rate
                End If
                ' A zero share leaves the method, skipping all later writes and the final dialog.
                If dc = 0 Then
                    Exit Sub
                End If
                ' This note is appended to HomePage: a timestamp padded to 21 characters, the
                ' amount and currency, then an indented line with machine, user, order number and
                ' amount, and a dashed separator.
                Dim remk As String = $"{vbCrLf}{Now.ToString.PadRight(21, " ")} 编辑单据:扣除{FormatNumber_SaleDiamelBits(dc)}{My.Settings.Sys_Default_Currency2}客户预付款{vbCrLf}{"".PadRight(21, " ")}({Environment.MachineName}){当前用户.UidPublic}   流水号： {OrderIDTextBox.Text} 单据金额[{SubtotalLabel1.Text}]{vbCrLf}-------------------------------------------------------------"

                ' A null HomePage is treated as empty, so the note is appended instead of
                ' producing null.
                _销售._state.fsql.Update(Of CustomersLite).Set(Function(x) x.ConsumerOnPurchase - dc).Set(Function(x) x.LastPurchaseDate = Now).Set(Function(x) x.HomePage = Convert.ToString(If(x.HomePage, "")) & remk).Where(Function(a) a.CustomerID = cid).ExecuteAffrows()
                _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}编辑单据:扣除{FormatNumber_SaleDiamelBits(dc)}{My.Settings.Sys_Default_Currency2}客户预付款", Convert.ToDecimal(SubtotalLabel1.Text))

                Try
                    If VIP_puntoserver_online = True AndAlso VIPID IsNot Nothing Then

                        Dim MySqlConnectionStringPunto As String = ConnectionString_Punto() '数据库连接字符串

                        ' Remote writes happen only when the Punto connection string differs from
                        ' the local one, so a shared database is not charged twice.
                        If MySqlConnectionStringPunto <> ConPublic.ConnectionString Then
                            ' This is created outside the inner Try, so a failure here reaches the
                            ' outer handler and marks the server offline.
                            Dim fsqlP As IFreeSql = fsql_Punto()
                            Try
                                Dim remkp As String = $"{vbCrLf}{Now.ToString.PadRight(21, " ")} 编辑单据:异地扣除 {FormatNumber_SaleDiamelBits(dc)}{My.Settings.Sys_Default_Currency2}客户预付款{vbCrLf}{"".PadRight(21, " ")}({Environment.MachineName}){当前用户.UidPublic}   流水号： {OrderIDTextBox.Text}{vbCrLf}-------------------------------------------------------------"
                                ' The remote customer is matched by a non-empty VIPID, and its
                                ' note omits the order amount.
                                fsqlP.Update(Of CustomersLite).Set(Function(x) x.ConsumerOnPurchase - dc).Set(Function(x) x.LastPurchaseDate = Now).Set(Function(x) x.HomePage = Convert.ToString(If(x.HomePage, "")) & remkp).Where(Function(a) a.VIPID = VIPID AndAlso a.VIPID.Length > 0).ExecuteAffrows()
                                ' The remote deduction is recorded as a row whose Subtotal is dc,
                                ' with the machine name in ShipAddress.
                                Dim OR1 As New OrdersRemoteVIP
                                OR1.CustomerID = VIPID
                                OR1.EmployeeID = 当前用户.Username
                                OR1.OrderDate = Now
                                OR1.RequiredDate = Now
                                OR1.ShipAddress = Environment.MachineName
                                OR1.Remark = $"编辑单据:异地扣除{FormatNumber_SaleDiamelBits(dc)}客户预付款.{ " 单据金额["}{SubtotalLabel1.Text}{"]"}"
                                OR1.Subtotal = dc
                                fsqlP.Insert(Of OrdersRemoteVIP).AppendData(OR1).ExecuteAffrows()
                                ' This entry is written only after both remote writes succeed.
                                ' Inner failures are reported without marking the server offline.
                                _销售._log.sale(Convert.ToInt32(OrderIDTextBox.Text), $"{PCNameAndUid()}编辑单据:异地扣除{FormatNumber_SaleDiamelBits(dc)}{My.Settings.Sys_Default_Currency2}客户预付款", Convert.ToDecimal(SubtotalLabel1.Text))
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        End If

                    End If
                Catch ex As Exception
                    VIP_puntoserver_online = False
                End Try

                ' The dialog is shown whatever the remote step's outcome.
                MsgBoxDS($"编辑单据:扣除{FormatNumber_SaleDiamelBits(dc)}客户预付款", "POS", $"Guadar {FormatNumber_SaleDiamelBits(dc)} a prepago de cliente.", "", False, "", "", $"Save {FormatNumber_SaleDiamelBits(dc)} to customers prepay", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
            End If


        Catch ex As Exception
            ' Conversion errors in the share calculation and failures of the local share update or
            ' its log end up here, and the remote step is skipped.
            MsgBox(ex.Message)
        End Try


    End Sub
End Class
End Namespace
