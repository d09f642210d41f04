' Prints a sale ticket page from two strings held on _销售: a bold header, then the ticket body.
' Both are drawn into one rectangle, 284 units wide, at the page's top-left margin. The body is
' pushed below the header with leading blank lines. If drawing with the configured body font
' fails, a fixed fallback font is used instead. PrnTicket calls PrnDay with Nothing.
Imports System.IO.Ports
Imports Wuqi.Webdiy
Imports tienda_Sql.CashlogyConnector
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports NLog

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    Private Sub Pdoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The margins are zeroed on DefaultPageSettings, and x and y below read them back, so the
        ' layout rectangle starts at 0,0.
        PrintDocument1.DefaultPageSettings.Margins.Left = 0 ' Specify the left margin

        'set the botton margin    
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0 ' Specify the botton margin

        'reset the right margin
        PrintDocument1.DefaultPageSettings.Margins.Right = 0

        'reset the top margin
        PrintDocument1.DefaultPageSettings.Margins.Top = 0

        Dim w, h, x, y, l As Integer
        With PrintDocument1.DefaultPageSettings
            w = 0
            h = 284
            x = .Margins.Left
            y = .Margins.Top
        End With
        l = CInt(w / Font.Height)
        ' The width argument is h (284) and the height argument is w (0), in that order.
        Dim rect As New RectangleF(x, y, h, w)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)

        Using headFont As New Font("Arial Black", 12)
            e.Graphics.DrawString(_销售.prn_string_head & vbCrLf, headFont, Brushes.Black, rect, format)
        End Using
        Try
            ' The header and body share one rectangle, so the body is offset by blank lines. A
            ' header over 18 characters, such as one of 20 characters, gets four; any shorter
            ' header gets two.
            If _销售.prn_string_head.Length > 18 Then
                Using bodyFont As New Font(My.Settings.ChnTicketDefaultFont, Convert.ToSingle(My.Settings.CookFontSize)),
                      bodyBrush As New SolidBrush(Color.Black)
                    e.Graphics.DrawString(vbCrLf & vbCrLf & vbCrLf & vbCrLf & _销售.prn_string & vbCrLf & vbCrLf,
                                              bodyFont,
                                              bodyBrush, rect, format)
                End Using
            Else
                Using bodyFont As New Font(My.Settings.ChnTicketDefaultFont, Convert.ToSingle(My.Settings.CookFontSize)),
                      bodyBrush As New SolidBrush(Color.Black)
                    e.Graphics.DrawString(vbCrLf & vbCrLf & _销售.prn_string & vbCrLf & vbCrLf,
                                           bodyFont,
                                           bodyBrush, rect, format)
                End Using
            End If
        Catch ex As Exception
            ' Any failure here, such as CookFontSize not converting to Single, shows the message.
            ' The body is then redrawn in a fixed font without the leading blank lines.
            MsgBox(ex.Message)
            Using fallbackFont As New Font("Chinese2312_2x1", 9)
                e.Graphics.DrawString(_销售.prn_string, fallbackFont, Brushes.Black, rect, format)
            End Using
        End Try

    End Sub

    Public Sub PrnTicket()
        PrnDay(Nothing)
    End Sub
End Class
End Namespace
