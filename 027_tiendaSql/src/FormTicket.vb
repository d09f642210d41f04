Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Builds the item lines of a ticket from an order's [Order Details] and shows them. The sale
''' screens call PrintTicket (quantity, name, line total), PrintTicket2 (gift ticket: no prices)
''' or PrintTicketCHN, then read TicketNew and put it between the ticket's head and foot.
''' </summary>
Public Class FormTicket
    Inherits System.Windows.Forms.Form

    ''' <summary>The item lines built by the last Print call, one line per order detail.</summary>
    Public TicketNew As String = ""
    Friend WithEvents RichTextBox1 As New RichTextBox With {.Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .ReadOnly = True}

    Public Sub New()
        Text = "Ticket"
        Size = New Size(420, 480)
        Controls.Add(RichTextBox1)
    End Sub

    ''' <summary>Item lines with quantity, name and line total (after the line's discount).</summary>
    Public Sub PrintTicket(OrderID As Integer)
        TicketNew = 明细行(OrderID, True)
        RichTextBox1.Text = TicketNew
    End Sub

    ''' <summary>The gift ticket's item lines: quantity and name, no prices.</summary>
    Public Sub PrintTicket2(OrderID As Integer)
        TicketNew = 明细行(OrderID, False)
        RichTextBox1.Text = TicketNew
    End Sub

    ''' <summary>The item lines of the Chinese ticket; a wide character takes two columns.</summary>
    Public Sub PrintTicketCHN(OrderID As Integer)
        TicketNew = 明细行(OrderID, True, True)
        RichTextBox1.Text = TicketNew
    End Sub

    Private Function 明细行(OrderID As Integer, 带价格 As Boolean, Optional 中文 As Boolean = False) As String
        Dim width As Integer = 40
        Integer.TryParse(My.Settings.PrnOneLineWords, width)
        If width < 20 Then width = 20
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet("SELECT [Quantity], [ProductName], [UnitPrice], [Discount] FROM [Order Details] WHERE [OrderID] = @OrderID", "",
                                                   {New SqlParameter("@OrderID", OrderID)})
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Throw New InvalidOperationException("Order Details " & OrderID)
        Dim sb As New System.Text.StringBuilder
        For Each row As DataRow In ds.Tables(0).Rows
            Dim qty As Decimal = If(IsDBNull(row("Quantity")), 0D, CDec(row("Quantity")))
            Dim price As Decimal = If(IsDBNull(row("UnitPrice")), 0D, CDec(row("UnitPrice")))
            Dim discount As Decimal = If(IsDBNull(row("Discount")), 0D, CDec(row("Discount")))
            Dim qtyText As String = If(My.Settings.TicketCantDemil, qty.ToString("0.000"), qty.ToString("0.##"))
            Dim name As String = Convert.ToString(row("ProductName"))
            Dim total As String = If(带价格, (price * qty * (100 - discount) / 100).ToString("0.00"), "")
            Dim room As Integer = width - qtyText.Length - 1 - If(total.Length > 0, total.Length + 1, 0)
            name = 截取(name, room, 中文)
            sb.Append(qtyText).Append(" ").Append(name)
            If total.Length > 0 Then sb.Append(New String(" "c, Math.Max(room - 显示宽度(name, 中文), 0) + 1)).Append(total)
            sb.Append(vbNewLine)
        Next
        Return sb.ToString()
    End Function

    Private Shared Function 显示宽度(s As String, 中文 As Boolean) As Integer
        If Not 中文 Then Return s.Length
        Return s.Sum(Function(c) If(AscW(c) > 255, 2, 1))
    End Function

    ''' <summary>Cuts the name to the room left on the line.</summary>
    Private Shared Function 截取(s As String, room As Integer, 中文 As Boolean) As String
        If room < 1 Then Return ""
        Do While 显示宽度(s, 中文) > room
            s = s.Substring(0, s.Length - 1)
        Loop
        Return s
    End Function
End Class
End Namespace
