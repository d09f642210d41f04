Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Checks the goods of an open sale against its lines (FormOrdersList's 对货): Fill1 lists the
''' order's lines; each code scanned or typed in the box and closed with Enter counts one more on
''' its line (the first not yet complete), and a line turns green when all of it is counted.
''' </summary>
Public Class OrdersCheckQty
    Inherits System.Windows.Forms.Form

    Friend OrderID As Integer
    Friend 对货表 As New DataTable
    Friend WithEvents TextBoxCode As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend LabelTotal As New Label With {.Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "对货"
        Size = New Size(640, 480)
        Controls.Add(DataGridView1)
        Controls.Add(TextBoxCode)
        Controls.Add(LabelTotal)
    End Sub

    ''' <summary>The lines of the order with the count checked so far (对货, 0 at the start).</summary>
    Friend Sub Fill1(OrderID As Integer)
        Me.OrderID = OrderID
        Text = "对货 " & OrderID
        对货表 = New DataTable
        Using da As New SqlDataAdapter("SELECT ID, UserCode, BarCode, ProductName, Quantity FROM [Order Details] WHERE OrderID = @OrderID ORDER BY ID", ConPublic.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@OrderID", OrderID)
            da.Fill(对货表)
        End Using
        对货表.Columns.Add("对货", GetType(Double)).DefaultValue = 0
        For Each r As DataRow In 对货表.Rows
            r("对货") = 0
        Next
        DataGridView1.DataSource = 对货表
        显示合计()
        TextBoxCode.Focus()
    End Sub

    Private Sub TextBoxCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxCode.KeyDown
        If e.KeyCode <> Keys.Enter Then Return
        e.SuppressKeyPress = True
        Dim code = TextBoxCode.Text.Trim()
        TextBoxCode.Clear()
        If code = "" Then Return
        Dim lines = 对货表.Rows.Cast(Of DataRow)().Where(Function(r) code = r("BarCode").ToString() OrElse code = r("UserCode").ToString()).ToList()
        If lines.Count = 0 Then
            Beep()
            Return
        End If
        Dim line = If(lines.FirstOrDefault(Function(r) CDbl(r("对货")) < CDbl(If(IsDBNull(r("Quantity")), 0, r("Quantity")))), lines(0))
        line("对货") = CDbl(line("对货")) + 1
        显示合计()
    End Sub

    ''' <summary>Counted of ordered in the footer; complete lines green.</summary>
    Private Sub 显示合计()
        Dim ordered = 对货表.Rows.Cast(Of DataRow)().Sum(Function(r) If(IsDBNull(r("Quantity")), 0, CDbl(r("Quantity"))))
        Dim counted = 对货表.Rows.Cast(Of DataRow)().Sum(Function(r) CDbl(r("对货")))
        LabelTotal.Text = $"对货 {counted} / {ordered}"
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim r = CType(row.DataBoundItem, DataRowView).Row
            row.DefaultCellStyle.BackColor = If(CDbl(r("对货")) >= If(IsDBNull(r("Quantity")), 0, CDbl(r("Quantity"))), Color.LightGreen, Color.White)
        Next
    End Sub
End Class
End Namespace
