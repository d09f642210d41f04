Namespace tienda_Sql
''' <summary>
''' What customers still owe (FormAlert's overdue debts, FormCusTotalFix, FormCustomerSum): the
''' documents checked out (已结账, as a sale checked out unpaid is stored) and not fully paid, of
''' one customer when Edit_CustomerID is set, else of all; only those past the customer's PayDays
''' when ShowPassDateNeedPay is set (FormAlert's 客户到期欠款, 过期应收款).
''' </summary>
Public Class FormCustometPayStatus
    Inherits FormQueryGrid

    Public Edit_CustomerID As Integer = 0

    Public Sub New()
        Text = "欠款记录"
    End Sub

    Private Sub FormCustometPayStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        查询("SELECT o.OrderID, o.OrderDate, o.CustomerID, c.CompanyName, c.Phone, o.SubTotal, ISNULL(o.Receivd, 0) AS Receivd, o.SubTotal - ISNULL(o.Receivd, 0) AS NoPay, c.PayDays " &
            "FROM Orders o LEFT JOIN Customers c ON c.CustomerID = o.CustomerID WHERE o.SubTotal > ISNULL(o.Receivd, 0) AND o.Status = N'已结账' AND (@cid = 0 OR o.CustomerID = @cid) AND (@late = 0 OR DATEADD(day, ISNULL(c.PayDays, 0), o.OrderDate) < GETDATE()) ORDER BY o.OrderDate",
            "@cid", Edit_CustomerID, "@late", If(ShowPassDateNeedPay, 1, 0))
        ShowPassDateNeedPay = False
    End Sub
End Class
End Namespace
