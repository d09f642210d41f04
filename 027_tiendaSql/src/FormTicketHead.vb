Imports System.Text.RegularExpressions

Namespace tienda_Sql
''' <summary>
''' Prints a ticket on the receipt printer with the shop's head: the caller's text carries the
''' receipt-printer escapes (ESC|bC bold, ESC|cA centre, ESC|N normal, ESC|2C/3C/4C double size,
''' ESC|uC underline, ESC|rA right), which are turned into ESC/POS commands here. A printer at
''' ipPrinterIpAdress gets the data over a socket; otherwise the text, without escapes, is printed
''' on the Windows printer PrinterName.
''' </summary>
Public Class FormTicketHead
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As New RichTextBox With {.Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .ReadOnly = True}
    Private Shared ReadOnly ESC As String = Chr(27)
    Private 打印文字 As String = ""

    Public Sub New()
        Text = "Ticket"
        Size = New Size(420, 480)
        Controls.Add(RichTextBox1)
    End Sub

    ''' <summary>Builds the head, adds the caller's ticket text and prints it; returns the ticket.</summary>
    Public Function PrintTicket(ByVal Details As String, ByVal date1 As DateTime, ByVal date2 As DateTime, ByVal TaxNoWW As Boolean, Optional ByVal PrnHead As Integer = 0, Optional ByVal guid As String = "") As String
        Dim s As New System.Text.StringBuilder
        If My.Settings.TicketPrintHead OrElse PrnHead <> 0 Then
            s.Append(ESC & "|cA" & ESC & "|bC" & ESC & "|2C").Append(My.Settings.CompanyName).Append(vbNewLine).Append(ESC & "|N")
            If My.Settings.CompanyName2 <> "" Then s.Append(ESC & "|cA").Append(My.Settings.CompanyName2).Append(vbNewLine)
            If TaxNoWW OrElse My.Settings.PrnNifAlways Then s.Append(ESC & "|cA").Append("NIF ").Append(My.Settings.TaxNo).Append(vbNewLine)
            s.Append(ESC & "|cA").Append(My.Settings.Adress).Append(" ").Append(My.Settings.City).Append(vbNewLine)
            If My.Settings.Phone <> "" Then s.Append(ESC & "|cA").Append("Tel. ").Append(My.Settings.Phone).Append(vbNewLine)
        End If
        s.Append(ESC & "|N").Append(date1.ToString("d/M/yyyy HH:mm"))
        If date2.Date <> date1.Date Then s.Append("  -  ").Append(date2.ToString("d/M/yyyy"))
        s.Append(vbNewLine)
        s.Append(Details).Append(vbNewLine)
        If guid <> "" Then s.Append(ESC & "|cA").Append(guid).Append(vbNewLine)
        Dim ticket = s.ToString()
        RichTextBox1.Text = Regex.Replace(ticket, ESC & "\|[0-9#]*[a-z]*[A-Z]", "")
        If My.Settings.ipPrinterIpAdress <> "" Then
            FormTicketLPT.发送(转ESCPOS(ticket) & vbLf & vbLf & vbLf & Chr(&H1D) & "V" & Chr(66) & Chr(0), My.Settings.ipPrinterIpAdress & ":" & My.Settings.ipPrinterPort)
        Else
            打印文字 = RichTextBox1.Text
            Using doc As New Printing.PrintDocument
                If My.Settings.PrinterName <> "" Then doc.PrinterSettings.PrinterName = My.Settings.PrinterName
                AddHandler doc.PrintPage, AddressOf 打印页
                doc.Print()
            End Using
        End If
        Return ticket
    End Function

    ''' <summary>Opens the cash drawer through the receipt printer (ESC p 0 25 250).</summary>
    Public Sub Open_CashDrawer()
        If My.Settings.ipPrinterIpAdress <> "" Then
            FormTicketLPT.发送(ESC & "p" & Chr(0) & Chr(25) & Chr(250), My.Settings.ipPrinterIpAdress & ":" & My.Settings.ipPrinterPort)
        Else
            FormTicketLPT.发送(ESC & "p" & Chr(0) & Chr(25) & Chr(250), My.Settings.PrinterForNetwork)
        End If
    End Sub

    ''' <summary>The receipt escapes as ESC/POS commands; escapes without one are dropped.</summary>
    Friend Shared Function 转ESCPOS(text As String) As String
        Return Regex.Replace(text, ESC & "\|([0-9#]*)([a-z]*[A-Z])",
            Function(m)
                Select Case m.Groups(2).Value
                    Case "N" : Return ESC & "!" & Chr(0) & ESC & "E" & Chr(0) & ESC & "-" & Chr(0) & ESC & "a" & Chr(0)
                    Case "bC" : Return ESC & "E" & Chr(1)
                    Case "uC" : Return ESC & "-" & Chr(1)
                    Case "cA" : Return ESC & "a" & Chr(1)
                    Case "rA" : Return ESC & "a" & Chr(2)
                    Case "C"
                        Select Case m.Groups(1).Value
                            Case "2" : Return ESC & "!" & Chr(32)
                            Case "3" : Return ESC & "!" & Chr(16)
                            Case "4" : Return ESC & "!" & Chr(48)
                        End Select
                    Case "lF" : Return New String(Chr(10), Math.Max(Val(m.Groups(1).Value), 1))
                    Case "P", "fP" : Return Chr(&H1D) & "V" & Chr(66) & Chr(0)
                End Select
                Return ""
            End Function)
    End Function

    Private Sub 打印页(sender As Object, e As Printing.PrintPageEventArgs)
        Using f As New Font(FontFamily.GenericMonospace, 8)
            e.Graphics.DrawString(打印文字, f, Brushes.Black, e.MarginBounds.Left \ 4, 0)
        End Using
    End Sub
End Class
End Namespace
