Namespace tienda_Sql
''' <summary>A customer's invoiced base, tax (IVA) and totals per month between two dates (FormCusFac).</summary>
Public Class FormReportMounthIvaDetalles
    Inherits FormQueryGrid

    Friend WithEvents UcTwoDates1 As New Global.DORVOLIO.uc.nf.UcTwoDates

    Public Sub New()
        Text = "IVA"
        工具栏.Controls.Add(UcTwoDates1)
    End Sub

    Public Sub report(cid As Integer)
        查询("SELECT YEAR(OrderDate) AS Año, MONTH(OrderDate) AS Mes, COUNT(*) AS Facturas, SUM(PriceBase) AS Base, SUM(TaxC) AS IVA, SUM(SubTotal) AS Total FROM Orders " &
            "WHERE CustomerID = @cid AND FacturaID > 0 AND OrderDate BETWEEN @d1 AND @d2 GROUP BY YEAR(OrderDate), MONTH(OrderDate) ORDER BY 1, 2",
            "@cid", cid, "@d1", UcTwoDates1.DateTimePickerMonthF.Value, "@d2", UcTwoDates1.DateTimePickerMonthF_end.Value)
    End Sub
End Class
End Namespace
