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
        Dim pay_info = 打开单据(CInt(OrderID), "退单结账,保存单据")
        pay_info.本单不付款 = 付款方式 = ""
        pay_info.勾选发票 = Not Albaran
        pay_info.打印 = False
        Select Case 付款方式
            Case "Cash" : pay_info.现金 = pay_info.单据金额
            Case "VISA" : pay_info.刷卡 = pay_info.单据金额
            Case "PayOthers", "Bank" : pay_info.其他 = pay_info.单据金额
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
        Dim pay_info = 打开单据(OrderID)
        pay_info.现金 = FormPay.金额(pago.TextBoxPay)
        pay_info.刷卡 = FormPay.金额(pago.TextBoxVISA)
        pay_info.其他 = FormPay.金额(pago.TextBoxOthers)
        pay_info.本单不付款 = pago.CheckBoxNopay.Checked
        pay_info.勾选发票 = pago.CheckBoxFac.Checked
        pay_info.礼品单 = pago.CheckBoxRegalo.Checked
        pay_info.打印 = True
        FormOrders.结账(pay_info)
    End Sub

    ''' <summary>
    ''' The sale screen on the stored order OrderID (closed first: it loads the order it is shown with) and the
    ''' payment of the order's total for its checkout, which the caller completes; 保存 names a save made before the
    ''' total is read (none when empty).
    ''' </summary>
    Friend Function 打开单据(OrderID As Integer, Optional 保存 As String = "") As DORVOLIO.Model.Pay.Pay_Information
        FormOrders.Close()
        Load_Order_ID = OrderID
        FormOrders.Show()
        Load_Order_ID = 0
        If 保存 <> "" Then FormOrders.SaveOrders(保存)
        Dim 合计 As Decimal = Convert.ToDecimal(FormOrders.SubtotalLabel1.Text)
        Return New DORVOLIO.Model.Pay.Pay_Information With {.单据金额 = 合计, .应收 = 合计, .OrderID = OrderID, .客户ID = Convert.ToInt32(FormOrders.Label_CID.Text)}
    End Function
End Module
End Namespace
