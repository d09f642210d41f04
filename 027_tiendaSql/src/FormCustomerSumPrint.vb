Namespace tienda_Sql
''' <summary>
''' The printable list of FormCustomerSum: each customer's sales total between the two dates,
''' those from NumericUpDown1 up; 打印 prints it.
''' </summary>
Public Class FormCustomerSumPrint
    Inherits FormQueryGrid

    Friend WithEvents NumericUpDown1 As New NumericUpDown With {.Maximum = 100000000, .DecimalPlaces = 2}
    Friend WithEvents DateTimePickerMonthF As New DateTimePicker
    Friend WithEvents DateTimePickerMonthF_end As New DateTimePicker
    Friend WithEvents ButtonPrint As New Button With {.Text = "打印", .AutoSize = True}
    Private 打印行 As Integer

    Public Sub New()
        Text = "客户本年消费总计"
        工具栏.Controls.AddRange({DateTimePickerMonthF, DateTimePickerMonthF_end, NumericUpDown1, ButtonPrint})
    End Sub

    Private Sub FormCustomerSumPrint_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        查询("SELECT c.CustomerID, c.CompanyName, c.TaxNumber, SUM(o.SubTotal) AS Total FROM Orders o JOIN Customers c ON c.CustomerID = o.CustomerID " &
            "WHERE o.OrderDate BETWEEN @d1 AND @d2 GROUP BY c.CustomerID, c.CompanyName, c.TaxNumber HAVING SUM(o.SubTotal) >= @min ORDER BY Total DESC",
            "@d1", DateTimePickerMonthF.Value, "@d2", DateTimePickerMonthF_end.Value, "@min", NumericUpDown1.Value)
    End Sub

    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        打印行 = 0
        Using doc As New Printing.PrintDocument
            AddHandler doc.PrintPage, AddressOf 打印页
            doc.Print()
        End Using
    End Sub

    Private Sub 打印页(sender As Object, e As Printing.PrintPageEventArgs)
        Using f As New Font(FontFamily.GenericMonospace, 9)
            Dim y = e.MarginBounds.Top
            Do While 打印行 < DataGridView1.Rows.Count AndAlso y < e.MarginBounds.Bottom
                Dim r = DataGridView1.Rows(打印行)
                e.Graphics.DrawString(String.Join("  ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value))), f, Brushes.Black, e.MarginBounds.Left, y)
                y += f.Height
                打印行 += 1
            Loop
        End Using
        e.HasMorePages = 打印行 < DataGridView1.Rows.Count
    End Sub
End Class
End Namespace
