Namespace tienda_Sql
''' <summary>
''' Prints a ticket as plain text on a line printer (prnLPT): the shop's head from the settings,
''' the date (or date range), the ticket text the caller built, then a cut. The text goes to
''' PrinterForNetwork: an address with dots (host or IP, ":port" allowed) gets it over a socket,
''' any other value (LPT1, \\host\share) gets it as a copied file. FormConfigPi tests the same
''' layout.
''' </summary>
Public Class FormTicketLPT
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As New RichTextBox With {.Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .ReadOnly = True}
    ''' <summary>GS ! n: n is the character size of the shop name (prn_LPTFont).</summary>
    Private Shared ReadOnly GS As String = Chr(&H1D)

    Public Sub New()
        Text = "LPT Ticket"
        Size = New Size(420, 480)
        Controls.Add(RichTextBox1)
    End Sub

    ''' <summary>Builds the ticket and sends it; returns the text sent.</summary>
    Public Function PrintTicket(ByVal Details As String, ByVal date1 As DateTime, ByVal date2 As DateTime, ByVal TaxNoWW As Boolean, Optional ByVal PrnHead As Integer = 0, Optional ByVal guid As String = "") As String
        Dim line2 As String = "".PadRight(42, "="c)
        Dim s As New System.Text.StringBuilder
        s.Append(GS & "!" & Chr(Convert.ToInt32(My.Settings.prn_LPTFont))).Append(My.Settings.CompanyName).Append(vbNewLine).Append(GS & "!" & Chr(0))
        If My.Settings.CompanyName2 <> "" Then s.Append(My.Settings.CompanyName2).Append(vbNewLine)
        If TaxNoWW OrElse My.Settings.PrnNifAlways Then s.Append("NIF ").Append(My.Settings.TaxNo).Append(vbNewLine)
        s.Append(My.Settings.Adress).Append(" ").Append(My.Settings.City).Append(vbNewLine)
        If My.Settings.Phone <> "" Then s.Append("Tel. ").Append(My.Settings.Phone).Append(vbNewLine)
        s.Append(line2).Append(vbNewLine)
        s.Append("Fecha.Hora: ").Append(date1.ToString("d/M/yyyy HH:mm"))
        If date2.Date <> date1.Date Then s.Append("  -  ").Append(date2.ToString("d/M/yyyy"))
        s.Append("  Imp.:").Append(Environment.MachineName).Append(vbNewLine).Append(vbNewLine)
        s.Append(Details).Append(vbNewLine)
        If guid <> "" Then s.Append(guid).Append(vbNewLine)
        s.Append(vbNewLine & vbNewLine & vbNewLine & vbNewLine).Append(GS & "V" & Chr(1))
        RichTextBox1.Text = s.ToString()
        发送(s.ToString(), My.Settings.PrinterForNetwork)
        Return s.ToString()
    End Function

    ''' <summary>Sends the pulse that opens the cash drawer wired to the printer (ESC p 0 25 250).</summary>
    Public Sub Open_CashDrawer()
        发送(vbEsc & "p" & Chr(0) & Chr(25) & Chr(250), My.Settings.PrinterForNetwork)
    End Sub

    ''' <summary>
    ''' Hands raw printer data to the printer: over a socket to host[:port] (9100 by default), or
    ''' as a file copied to a port or share. Nothing is sent when no printer is set.
    ''' </summary>
    Friend Shared Sub 发送(data As String, printer As String)
        If String.IsNullOrWhiteSpace(printer) Then Return
        ' ñ Ñ ¡ ¿ go as the printer's Spanish character set, as the program's ESC/POS sender does.
        data = Global.DORVOLIO.Services.Printer.TransESpos(data)
        If printer.Split("."c).Length > 2 AndAlso Not printer.StartsWith("\\") Then
            Dim r = Global.DORVOLIO.Services.Printer.SocketPrn(data, printer)
            If r <> "Send!" Then Throw New System.IO.IOException(r)
        Else
            Dim file = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "prnfile.txt")
            System.IO.File.WriteAllText(file, data, System.Text.Encoding.GetEncoding("GB2312"))
            System.IO.File.Copy(file, printer, True)
        End If
    End Sub
End Class
End Namespace
