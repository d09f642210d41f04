Imports System.Runtime.CompilerServices
Imports DORVOLIO.vb

Namespace tienda_Sql
''' <summary>OrdersOld's checkout of a stored order, as the returns screen (Form退货管理) calls it.</summary>
Public Module OrdersOldFinOrders
    ''' <summary>
    ''' Checks the order out as the sale does: the sale screen opens it, brings its totals up to date
    ''' and takes the sale's own checkout (FormOrders.结账) with the whole total paid by 付款方式
    ''' (Cash, VISA, PayOthers, Bank; "" not paid); the ticket is printed by the caller. "ok" when
    ''' the order is stored as checked out. 结账, 货币, 税类型, PK and OnExpVISA are taken as the
    ''' caller passes them and not used here.
    ''' </summary>
    <Extension()>
    Public Function FinOrders(order As OrdersOld, OrderID As String, 结账 As Boolean, Albaran As Boolean, 付款方式 As String, 货币 As String, 税类型 As Integer, PK As String, OnExpVISA As Boolean) As String
        FormOrders.Close()
        Load_Order_ID = CInt(OrderID)
        FormOrders.Show()
        Load_Order_ID = 0
        FormOrders.SaveOrders("退单结账,保存单据")
        Dim 合计 As Decimal = Convert.ToDecimal(FormOrders.SubtotalLabel1.Text)
        Dim pay_info As New DORVOLIO.Model.Pay.Pay_Information With {
            .单据金额 = 合计, .应收 = 合计, .OrderID = OrderID, .客户ID = Convert.ToInt32(FormOrders.Label_CID.Text),
            .本单不付款 = 付款方式 = "", .勾选发票 = Not Albaran, .打印 = False}
        Select Case 付款方式
            Case "Cash" : pay_info.现金 = 合计
            Case "VISA" : pay_info.刷卡 = 合计
            Case "PayOthers", "Bank" : pay_info.其他 = 合计
        End Select
        FormOrders.结账(pay_info)
        Return If(SQL_quiry1("SELECT Status FROM Orders WHERE OrderID = " & CInt(OrderID), True, False) = "已结账", "ok", "")
    End Function

    ''' <summary>
    ''' The checkout of the older sale screens (FormOrdersSimple, FormOrders_Style2), which store
    ''' their ticket and take its payment on FormPay (pago) but keep no checkout of their own: the
    ''' sale screen opens the stored ticket and takes the sale's own checkout (FormOrders.结账) with
    ''' the amounts taken, which stores it as checked out with its total and stock and prints it.
    ''' </summary>
    Friend Sub 结账(OrderID As Integer, pago As FormPay)
        FormOrders.Close()
        Load_Order_ID = OrderID
        FormOrders.Show()
        Load_Order_ID = 0
        Dim 合计 As Decimal = Convert.ToDecimal(FormOrders.SubtotalLabel1.Text)
        FormOrders.结账(New DORVOLIO.Model.Pay.Pay_Information With {
            .单据金额 = 合计, .应收 = 合计, .OrderID = OrderID, .客户ID = Convert.ToInt32(FormOrders.Label_CID.Text),
            .现金 = FormPay.金额(pago.TextBoxPay), .刷卡 = FormPay.金额(pago.TextBoxVISA), .其他 = FormPay.金额(pago.TextBoxOthers),
            .本单不付款 = pago.CheckBoxNopay.Checked, .勾选发票 = pago.CheckBoxFac.Checked, .礼品单 = pago.CheckBoxRegalo.Checked, .打印 = True})
    End Sub
End Module
End Namespace
