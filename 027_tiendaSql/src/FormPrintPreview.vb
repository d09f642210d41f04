' Shows ticket text in a rich text box for editing, then prints it through either a cloud "Pi"
' printer call or the configured local printer. The button or Print copies the box text into
' prn_string, and the PrintPage handler draws that text below the company name. Print always
' closes the form, while the button keeps it open only when preview is enabled.
Imports System.Drawing
Imports System.Drawing.Printing

Namespace tienda_Sql
Public Class FormPrintPreview
    Dim prn_stringHEAD As String     '单据头
    Dim prn_string As String
    Dim prn_stringFOOT As String     '单据尾
    Dim prn_stringB As String

    Private Sub FormPrintPreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        For Each aFontFamily As System.Drawing.FontFamily In FontFamily.Families
            Me.comboxFont.Items.Add(aFontFamily.Name)
        Next

        ' Size is read from the CookFontSize setting, so a non-numeric setting makes
        ' Convert.ToSingle throw here.
        RichTextBox1.Font = New Font(My.Settings.ChnTicketDefaultFont, Convert.ToSingle(My.Settings.CookFontSize))
    End Sub


    Private Sub pdoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim PrintFont As Font = New Font("Chinese2312_2x1", 9)

        PrintDocument1.DefaultPageSettings.Margins.Left = 0
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 0
        PrintDocument1.DefaultPageSettings.Margins.Right = 0
        PrintDocument1.DefaultPageSettings.Margins.Top = 0


        Dim PW As Int32
        Dim PH As Int32
        Dim PL As Int32
        Dim PT As Int32
        With PrintDocument1.DefaultPageSettings
            PW = 0
            PH = 284
            ' The margins were all set to zero just above, so PL and PT are 0 and drawing starts
            ' at the page corner.
            PL = .Margins.Left
            PT = .Margins.Top
        End With

        Dim lines_Per_Page = Convert.ToInt32(PW / PrintFont.Height)
        ' RectangleF takes width before height, so PH (284) becomes the width.
        Dim Position As New RectangleF(PL, PT, PH, PW)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)

        Dim CompanyName As String = My.Settings.CompanyName
        ' Name and body share one rectangle, so blank lines push the body down below the name.
        Using FontNameETC As New Font("Arial Black", 12)
            e.Graphics.DrawString(CompanyName, FontNameETC, Brushes.Black, Position, format)
        End Using

        Try
            Using BodyFont As New Font(My.Settings.ChnTicketDefaultFont, Convert.ToSingle(My.Settings.CookFontSize)), BodyBrush As New SolidBrush(Color.Black)
                ' A name longer than 18 characters gets four leading blank lines instead of two,
                ' so prn_string starts on the fifth line.
                If CompanyName.Length > 18 Then
                    e.Graphics.DrawString(vbNewLine & vbNewLine & vbNewLine & vbNewLine & prn_string & vbNewLine & vbNewLine,
                                  BodyFont,
                                  BodyBrush, Position, format)
                Else
                    e.Graphics.DrawString(vbNewLine & vbNewLine & prn_string & vbNewLine & vbNewLine,
                                  BodyFont,
                                  BodyBrush, Position, format)
                End If
            End Using
        Catch ex As Exception
            ' If the settings font cannot be built, the error is shown and the text is drawn in
            ' the fallback font with no padding.
            MsgBox(ex.Message)
            e.Graphics.DrawString(prn_string, PrintFont, Brushes.Black, Position, format)
        End Try
        PrintFont.Dispose()

    End Sub

    Public Sub ButtonPrn_Click(sender As Object, e As EventArgs) Handles ButtonPrn.Click
        prn_string = RichTextBox1.Text

        If My.Settings.DirectPrint_Port = "Pi" And My.Settings.PrinterPiSerial.Length > 0 Then
            ' Any reply other than "ADD OK" counts as a failure, and the local printer is not
            ' tried.
            If 客显接口.PiPrint(prn_string) <> "ADD OK" Then
                MsgBox("云打印失败，请检查网络或者设置")
            End If
        Else
            PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
            PrintDocument1.Print()
        End If
        If Not My.Settings.PRINT_PREVIEW Then Me.Close()
    End Sub
    ''' <summary>
    ''' Always prints locally, whatever the Pi setting.
    ''' </summary>
    Public Sub Print()
        prn_string = RichTextBox1.Text

        PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
        PrintDocument1.Print()

        Me.Close()
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub comboxFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboxFont.SelectedIndexChanged
        ' Keeps the size from settings and changes only the font family.
        RichTextBox1.Font = New Font(comboxFont.Text, Convert.ToSingle(My.Settings.CookFontSize))
    End Sub
End Class
End Namespace
