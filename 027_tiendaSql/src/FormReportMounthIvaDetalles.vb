Namespace tienda_Sql
''' <summary>A customer's invoiced base, tax (IVA) and totals per month between two dates (FormCusFac).</summary>
Public Class FormReportMounthIvaDetalles
    Inherits FormQueryGrid

    Friend WithEvents UcTwoDates1 As New Global.DORVOLIO.uc.nf.UcTwoDates
    Friend WithEvents ButtonFind As New Button With {.Text = "查询", .AutoSize = True}

    Public Sub New()
        Text = "IVA"
        工具栏.Controls.AddRange({UcTwoDates1, ButtonFind})
    End Sub

    ''' <summary>The menu's 月报表带客户税号: every customer's invoices per month, with his tax number.</summary>
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        Dim lst As List(Of DateTime) = UcTwoDates1.GetDates
        查询("SELECT YEAR(o.OrderDate) AS Año, MONTH(o.OrderDate) AS Mes, c.CustomerID, c.CompanyName, c.TaxNumber, COUNT(*) AS Facturas, SUM(o.PriceBase) AS Base, SUM(o.TaxC) AS IVA, SUM(o.SubTotal) AS Total " &
            "FROM Orders o INNER JOIN Customers c ON c.CustomerID = o.CustomerID WHERE o.FacturaID > 0 AND o.OrderDate BETWEEN @d1 AND @d2 " &
            "GROUP BY YEAR(o.OrderDate), MONTH(o.OrderDate), c.CustomerID, c.CompanyName, c.TaxNumber ORDER BY 1, 2, 3",
            "@d1", lst(0), "@d2", lst(1))
    End Sub

    Public Sub report(cid As Integer)
        查询("SELECT YEAR(OrderDate) AS Año, MONTH(OrderDate) AS Mes, COUNT(*) AS Facturas, SUM(PriceBase) AS Base, SUM(TaxC) AS IVA, SUM(SubTotal) AS Total FROM Orders " &
            "WHERE CustomerID = @cid AND FacturaID > 0 AND OrderDate BETWEEN @d1 AND @d2 GROUP BY YEAR(OrderDate), MONTH(OrderDate) ORDER BY 1, 2",
            "@cid", cid, "@d1", UcTwoDates1.DateTimePickerMonthF.Value, "@d2", UcTwoDates1.DateTimePickerMonthF_end.Value)
    End Sub
End Class
End Namespace
