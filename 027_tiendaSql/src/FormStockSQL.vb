Namespace tienda_Sql
''' <summary>Stock per bin (FormWMSMain, FormStockName): the units of each product in each bin of table Stock, found by bin, code or name.</summary>
Public Class FormStockSQL
    Inherits FormQueryGrid

    Friend WithEvents TextBoxFind As New TextBox With {.Width = 200}
    Friend WithEvents ButtonFind As New Button With {.Text = "查询", .AutoSize = True}

    Public Sub New()
        Text = "库位库存"
        工具栏.Controls.AddRange({TextBoxFind, ButtonFind})
        AcceptButton = ButtonFind
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click, Me.Load
        查询("SELECT s.StockId, p.UserCode, p.ProductName, SUM(s.Units) AS Units FROM Stock s LEFT JOIN Products p ON p.ProductID = s.ProductID " &
            "WHERE @f = '' OR CAST(s.StockId AS nvarchar(50)) LIKE @l OR p.UserCode LIKE @l OR p.ProductName LIKE @l GROUP BY s.StockId, p.UserCode, p.ProductName ORDER BY s.StockId, p.UserCode",
            "@f", TextBoxFind.Text, "@l", "%" & TextBoxFind.Text & "%")
    End Sub
End Class
End Namespace
