Namespace tienda_Sql
''' <summary>
''' A customer's documents with how each was paid (cash, card, other, still owed) between two
''' dates (FormCusFac, FormCustomerConsumerTrends); CheckBoxFac keeps only the invoices.
''' </summary>
Public Class FormPayMode
    Inherits FormQueryGrid

    Friend WithEvents UcTwoDates1 As New Global.DORVOLIO.uc.nf.UcTwoDates
    Friend WithEvents CheckBoxFac As New CheckBox With {.Text = "Factura", .AutoSize = True}
    Friend WithEvents ButtonFind As New Button With {.Text = "查询", .AutoSize = True}
    Private _cid As Integer = 0

    Public Sub New()
        Text = "付款方式"
        工具栏.Controls.AddRange({UcTwoDates1, CheckBoxFac, ButtonFind})
    End Sub

    Public Sub load_cid(cid As Integer)
        load_cid2(cid)
    End Sub

    Public Sub load_cid2(cid As Integer)
        _cid = cid
        查询("SELECT OrderID, OrderDate, FacturaID, AlbaranID, Status, SubTotal, Cash, VISA, PayOthers, SubTotal - ISNULL(Receivd, 0) AS NoPay FROM Orders " &
            "WHERE CustomerID = @cid AND OrderDate BETWEEN @d1 AND @d2 AND (@fac = 0 OR FacturaID > 0) ORDER BY OrderDate",
            "@cid", cid, "@d1", UcTwoDates1.DateTimePickerMonthF.Value, "@d2", UcTwoDates1.DateTimePickerMonthF_end.Value, "@fac", If(CheckBoxFac.Checked, 1, 0))
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        load_cid2(_cid)
    End Sub
End Class
End Namespace
