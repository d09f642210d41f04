Namespace tienda_Sql
''' <summary>Another shop's sales per day between two dates (FormRemoteSentDiaoBo); 连接 sets which database (remoteConnectionString at first).</summary>
Public Class FormRemoteReport
    Inherits FormQueryGrid

    Friend WithEvents UcTwoDates1 As New Global.DORVOLIO.uc.nf.UcTwoDates
    Friend WithEvents ButtonFind As New Button With {.Text = "查询", .AutoSize = True}
    Friend WithEvents ButtonCon As New Button With {.Text = "连接", .AutoSize = True}

    Public Sub New()
        Text = "远程报表"
        连接 = My.Settings.remoteConnectionString
        工具栏.Controls.AddRange({UcTwoDates1, ButtonFind, ButtonCon})
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        查询("SELECT CAST(OrderDate AS date) AS Fecha, COUNT(*) AS Tickets, SUM(SubTotal) AS Total, SUM(Cash) AS Cash, SUM(VISA) AS VISA, SUM(PayOthers) AS PayOthers FROM Orders " &
            "WHERE OrderDate BETWEEN @d1 AND @d2 GROUP BY CAST(OrderDate AS date) ORDER BY 1",
            "@d1", UcTwoDates1.DateTimePickerMonthF.Value, "@d2", UcTwoDates1.DateTimePickerMonthF_end.Value)
    End Sub

    Private Sub ButtonCon_Click(sender As Object, e As EventArgs) Handles ButtonCon.Click
        Using f As New FormRemoteConStrAgente
            If f.ShowDialog(Me) = DialogResult.OK Then 连接 = f.constr
        End Using
    End Sub
End Class
End Namespace
