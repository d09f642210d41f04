' Displays the current sales document's totals and discount groups, read from the object that
' 销售静态变量.Create() returns.
Namespace tienda_Sql
Public Class FormWidgetOrders
#Region "模块级变量"
    Dim _静态 As 销售静态变量 = 销售静态变量.Create()
#End Region

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick rebuilds Label1 from scratch: the first line assigns, and the later lines
        ' append.
        Label1.Text = "单据合计" & vbNewLine & vbTab & CStr(_静态.总合计) & vbNewLine & vbNewLine
        Label1.Text = Label1.Text & "客户折扣组" & vbNewLine & vbTab & _静态.DG & vbNewLine & vbNewLine
        Label1.Text = Label1.Text & "推销员折扣组" & vbNewLine & vbTab & CStr(_静态.EDG1) & vbNewLine
        Label1.Text = Label1.Text & "推销员折扣包含" & vbNewLine & vbTab & CStr(_静态.EDInc1) & vbNewLine
        Label1.Text = Label1.Text & "推销员单据合计" & vbNewLine & vbTab & CStr(_静态.推销员折后合计) & vbNewLine
    End Sub
End Class
End Namespace
