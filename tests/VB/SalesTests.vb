Imports DORVOLIO.Models.Dto
Imports tienda_Sql

' 027's sale (class 销售) and its totals (单据合计处理): the order's lines give its amounts.
Public Class SalesTests

    Public Sub New()
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
    End Sub

    <Fact>
    Public Sub The_lines_of_a_sale_give_its_totals_and_its_tax_by_rate()
        Dim 销售 As New 销售 With {._orderDetails = New List(Of OrderDetailsLite) From {
            New OrderDetailsLite With {.ProductName = "Pan", .Quantity = 2, .UnitPrice = 10.5D, .UnitPricePuchase = 5, .Discount = 0, .Tax = 0.1F},
            New OrderDetailsLite With {.ProductName = "Vino", .Quantity = 1, .UnitPrice = 121, .UnitPricePuchase = 60, .Discount = 10, .Tax = 0.21F}}}
        Dim 静态 = 销售静态变量.Create()
        ' Prices that include the tax.
        静态.Tax_Type = 2
        Dim 合计 As New 单据合计处理(New 销售Optons With {.销售 = 销售, .静态 = 静态})

        合计.计算合计接口("test", True)

        ' 2 x 10.50 + 121 less 10%: 21 + 108.90.
        Assert.Equal(129.9D, 销售.pub_Total)
        Assert.Equal(129.9D, 销售._orders.SubTotal)
        Assert.Equal(3, 销售.total_Quantity)
        Assert.Equal(12.1D, 销售.total_discunt)
        Assert.Equal(129.9D - 70D, 销售.总利润)
        ' 108.90 at 21% holds 90 of base and 18.90 of tax; 21 at 10% holds 19.09 and 1.91.
        Assert.Equal(90D, Math.Round(销售._orderDetails(1).PriceBase.Value, 2))
        Assert.Equal(18.9D, Math.Round(销售._orderDetails(1).TaxC.Value, 2))
        Assert.Equal(20.81D, Math.Round(销售.TaxTotal, 2))
        Dim 小票 = 合计.小票打印税率计算()
        Assert.Contains("21%", 小票)
        Assert.Contains(ModuleMain.FormatNumber_SaleDiamelBits(18.9D), 小票)
        Assert.Contains(ModuleMain.FormatNumber_SaleDiamelBits(1.91D), 小票)
    End Sub
End Class
