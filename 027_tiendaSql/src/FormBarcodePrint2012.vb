Namespace tienda_Sql
''' <summary>
''' Prints the labels FormPurchase queued in table BarCode (one row a label: name, price and the
''' code as a barcode), three labels across a page; 打印 prints them, and the list shows them first.
''' </summary>
Public Class FormBarcodePrint2012
    Inherits FormQueryGrid

    Friend WithEvents ButtonPrint As New Button With {.Text = "打印", .AutoSize = True}
    Private _标签 As DataTable
    Private _下一个 As Integer

    Public Sub New()
        Text = "打印条形码"
        工具栏.Controls.Add(ButtonPrint)
    End Sub

    Private Sub FormBarcodePrint2012_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _标签 = 查询("SELECT UserCode, BarCode, Name, Price, Stock, PcName FROM BarCode ORDER BY ID")
    End Sub

    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        If _标签 Is Nothing OrElse _标签.Rows.Count = 0 Then Return
        _下一个 = 0
        Using doc As New Printing.PrintDocument
            AddHandler doc.PrintPage, AddressOf 打印页
            doc.Print()
        End Using
    End Sub

    Private Sub 打印页(sender As Object, e As Printing.PrintPageEventArgs)
        Const 列数 = 3
        Dim w = e.MarginBounds.Width \ 列数, h = 110
        Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.CODE_128, .Options = New ZXing.Common.EncodingOptions With {.Width = w - 20, .Height = 50, .PureBarcode = True}}
        Using f As New Font(SystemFonts.DefaultFont.FontFamily, 8), big As New Font(SystemFonts.DefaultFont.FontFamily, 11, FontStyle.Bold)
            Dim y = e.MarginBounds.Top
            Do While _下一个 < _标签.Rows.Count AndAlso y + h <= e.MarginBounds.Bottom
                For c = 0 To 列数 - 1
                    If _下一个 >= _标签.Rows.Count Then Exit For
                    Dim r = _标签.Rows(_下一个)
                    Dim x = e.MarginBounds.Left + c * w
                    e.Graphics.DrawString(Convert.ToString(r("Name")), f, Brushes.Black, New RectangleF(x, y, w - 10, 28))
                    Dim code = Convert.ToString(r("BarCode"))
                    If code <> "" Then e.Graphics.DrawImage(writer.Write(code), x, y + 28)
                    e.Graphics.DrawString(code & "   " & Convert.ToString(r("Price")), big, Brushes.Black, x, y + 80)
                    _下一个 += 1
                Next
                y += h
            Loop
        End Using
        e.HasMorePages = _下一个 < _标签.Rows.Count
    End Sub
End Class
End Namespace
