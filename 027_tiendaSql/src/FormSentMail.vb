' Builds and sends an email for one order through a remote mail service. It works in two steps:
' expFile4Email or expXml2Email first fills the recipient, exports the attachment files and
' uploads them, and lists them in ListBox1. ButtonMail_Click then posts a form-encoded request
' that names those listed files. The isXML flag and XMLfile1 carry state from the XML export into
' sending and file viewing. Prn_OrderID keeps the order id so Button1 can rerun the PDF and
' spreadsheet export.
Imports DORVOLIO
Imports DORVOLIO.ClassExpToFile
Imports DORVOLIO.FileExtensions
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection
Imports Newtonsoft.Json
Imports System.Net


Namespace tienda_Sql
Public Class FormSentMail
    Inherits Form
    ''' <summary>
    ''' Resolved from the application service provider when the form is constructed, so the form
    ''' cannot be created before App.serviceProvider holds a ClassOrdersORM registration.
    ''' </summary>
    Protected _classOrdersORM As ClassOrdersORM = App.serviceProvider.GetRequiredService(Of ClassOrdersORM)()
    ''' <summary>
    ''' Remembered by both export functions so that Button1_Click can repeat the export for the same
    ''' order.
    ''' </summary>
    Private Prn_OrderID As String
    ''' <summary>
    ''' Set only by expXml2Email and never reset, so once an XML export runs, every later send from
    ''' this form uses the fixed subject and body.
    ''' </summary>
    Dim isXML As Boolean = False
    ''' <summary>
    ''' Local path of the exported XML, kept even after the list entry may be replaced by the
    ''' uploaded name.
    ''' </summary>
    Dim XMLfile1 As String = ""
    Private Sub FormSentMail_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub


    Private Sub ButtonMail_Click(sender As Object, e As EventArgs) Handles ButtonMail.Click
        Dim strpart As String
        ' The sender text is encoded and placed in front of a fixed mailbox in angle brackets.
        strpart = $"from={WebUtility.UrlEncode(TextBoxFrom.Text)}<mail@mailer.example>"
        strpart = strpart + "&to=" + WebUtility.UrlEncode(TextBoxTo.Text)
        If isXML = True Then
            ' The XML branch rebuilds the string from scratch, so the "to" part added above is
            ' dropped and re-added after any extra addresses.
            strpart = $"from={WebUtility.UrlEncode(TextBoxFrom.Text)}<mail@mailer.example>"

            ' Non-empty settings addresses are appended comma-separated inside the from value,
            ' before the to parameter.
            If My.Settings.MyPEC.Length > 0 Then strpart += "," + WebUtility.UrlEncode(My.Settings.MyPEC)
            If My.Settings.MyEmail.Length > 0 Then strpart += "," + WebUtility.UrlEncode(My.Settings.MyEmail)
            strpart = strpart + "&to=" + WebUtility.UrlEncode(TextBoxTo.Text)
            strpart += "&subject=Fatturazione elettronica"
            strpart += "&emailBody=Fatturazione elettronica"
        Else
            strpart = strpart + "&subject=" + WebUtility.UrlEncode(TextBoxSubject.Text)
            strpart = strpart + "&emailBody=" + WebUtility.UrlEncode(TextBoxEmailBody.Text)
        End If
        ' Only the first two list entries are sent, as file and file2, each under the incoming/
        ' folder; any further entries are ignored.
        If ListBox1.Items.Count > 0 Then strpart = strpart + "&file=incoming/" + WebUtility.UrlEncode(ListBox1.Items(0).ToString)
        If ListBox1.Items.Count > 1 Then strpart = strpart + "&file2=incoming/" + WebUtility.UrlEncode(ListBox1.Items(1).ToString)

        ' The JSON parameter is added only when the text is at least two characters long, so a
        ' single character is never sent.
        If TextBoxJson.TextLength > 1 Then strpart = strpart + "&json=" + WebUtility.UrlEncode(TextBoxJson.Text)
        Dim PostURL2 As String = 邮件服务器 & "/app/mail/mailwithfiles.php"
        ' The server's response text is shown as is, whether it reports success or failure.
        MsgBox(vb.WebPost.postRequest(PostURL2, strpart, "Accept-Language:cn", "application/x-www-form-urlencoded", ""), MsgBoxStyle.OkOnly, "系统提示")
    End Sub
    Friend Function expFile4Email(PrnOrderID As String) As String
        Try
            Prn_OrderID = PrnOrderID
            Button1.Visible = False
            LabelWait.Visible = True
            Dim orderIdValue As Integer
            ' When parsing fails, orderIdValue stays 0, so the query then looks up OrderID 0.
            Integer.TryParse(Prn_OrderID, orderIdValue)
            TextBoxTo.Text = SQL_quiry1("SELECT   Customers.email " & vbCrLf &
                                                "FROM      Customers INNER JOIN" & vbCrLf &
                                                "                Orders ON Customers.CustomerID = Orders.CustomerID" & vbCrLf &
                                                "WHERE   Orders.OrderID =" & orderIdValue, True, False)
            AutoExpPDFFilename = ""
            AutoExpXLSFilename = ""
            ' The PDF filename is read right after 打印A4 returns, so this flag must be True and the
            ' name cleared before that call.
            PublicReportAutoExpPDF = True
            LabelWait.Visible = True
            ListBox1.Items.Clear()
            AutoExpPDFFilename = ""
            打印A4(PrnOrderID)
            Dim PDFfile1 As String = AutoExpPDFFilename
            ListBox1.Items.Add(PDFfile1)
            Dim xlsfile1 As String = ""
            Try
                ' CInt throws on a non-numeric id. The empty Catch swallows that error and any
                ' export failure, so xlsfile1 stays empty and no second attachment is listed.
                _classOrdersORM.单据详单(CInt(Prn_OrderID), 0, "", 0)
                xlsfile1 = _classOrdersORM.Excel输出(Nothing, 0)
                ListBox1.Items.Add(xlsfile1)
            Catch ex As Exception

            End Try

            PublicReportAutoExpPDF = False
            Try
                'Post PDF FILE
                查看PDF附件.Tag = PDFfile1
                ' The upload reply is parsed as EmailWithFile. The list entry at index 0 is
                ' overwritten with the returned filename only when the error field is non-empty.
                Dim re1 As String = vb.WebPost.PostFile(邮件服务器 & "/app/mail/up.php", PDFfile1, "Accept-Language:cn")
                Dim reitem1 = JsonConvert.DeserializeObject(Of EmailWithFile)(re1)
                Try
                    If reitem1 IsNot Nothing Then
                        If String.IsNullOrEmpty(reitem1.error) = False Then
                            PDFfile1 = reitem1.filename
                            ListBox1.Items(0) = PDFfile1
                        End If
                    End If
                Finally

                End Try
                ' The empty-name guard keeps index 1 from being written when no spreadsheet was
                ' added to the list.
                If xlsfile1.Length > 0 Then
                    'Post XLS FILE
                    查看EXCEL附件.Tag = xlsfile1
                    re1 = vb.WebPost.PostFile(邮件服务器 & "/app/mail/up.php", xlsfile1, "Accept-Language:cn")
                    reitem1 = JsonConvert.DeserializeObject(Of EmailWithFile)(re1)
                    Try
                        If reitem1 IsNot Nothing Then
                            If String.IsNullOrEmpty(reitem1.error) = False Then
                                xlsfile1 = reitem1.filename
                                ListBox1.Items(1) = xlsfile1
                            End If
                        End If
                    Finally

                    End Try
                End If
                LabelWait.Visible = False
            Catch ex As Exception
                MsgBox("有错误发生，请重试。 错误代码 :" + ex.Message())
                LabelWait.Visible = False
                Button1.Visible = True
            End Try

        Catch ex1 As Exception
            MsgBox("有错误发生，请重试。 错误代码 :" + ex1.Message())
            LabelWait.Visible = False
            Button1.Visible = True
            FormOuput.Show()
            FormOuput.config_log(ex1.Message(), False)
        Finally
            ' Runs on success and on error, so a failed export never leaves later reports in
            ' auto-export mode.
            PublicReportAutoExpPDF = False
        End Try
        ' Returns "OK" in every case, including after the errors shown above; callers cannot
        ' detect failure from the result.
        Return "OK"

    End Function
    Friend Function expXml2Email(PrnOrderID As String) As String
        Try
            Prn_OrderID = PrnOrderID
            Button1.Visible = False
            LabelWait.Visible = True
            isXML = True
            Dim orderIdValue As Integer
            Integer.TryParse(Prn_OrderID, orderIdValue)
            TextBoxTo.Text = SQL_quiry1("SELECT   Customers.emailAtt " & vbCrLf &
                                            "FROM      Customers INNER JOIN" & vbCrLf &
                                            "                Orders ON Customers.CustomerID = Orders.CustomerID" & vbCrLf &
                                            "WHERE   Orders.OrderID =" & orderIdValue, True, False)

            LabelWait.Visible = True
            ListBox1.Items.Clear()
            ' Company settings are passed as a positional array in this fixed order; the text
            ' settings in it are upper-cased.
            Dim PredTaxInvoice() As String = {My.Settings.CompanyName, My.Settings.TaxNo, My.Settings.TaxNumberAtt.ToUpper,
                My.Settings.Adress, My.Settings.PostalCode, My.Settings.City.ToUpper, My.Settings.Region.ToUpper,
                My.Settings.Country.ToUpper, My.Settings.MyPEC, My.Settings.MyEmail, My.Settings.MyIdCodice, My.Settings.TaxNo2}
            Dim xmlfile1 As String = 意大利导出XML(PrnOrderID, ConPublic.ConnectionString, My.Settings.MyTaxCalcForce2Dits, PredTaxInvoice)


            ListBox1.Items.Add(xmlfile1)
            ' Stored before the upload so the XML link opens the local file rather than a server
            ' name.
            XMLfile1 = xmlfile1
            Try
                Dim re1 As String = vb.WebPost.PostFile(邮件服务器 & "/app/mail/upxml.php", xmlfile1, "Accept-Language:cn")
                Dim reitem1 = JsonConvert.DeserializeObject(Of EmailWithFile)(re1)
                If reitem1 IsNot Nothing Then
                    If String.IsNullOrEmpty(reitem1.error) = False Then
                        xmlfile1 = reitem1.filename
                        ListBox1.Items(0) = xmlfile1
                    End If
                End If
                LabelWait.Visible = False
            Catch ex As Exception
                MsgBox("有错误发生，请重试。 错误代码 :" + ex.Message())
                LabelWait.Visible = False
                Button1.Visible = True
            End Try

        Catch ex1 As Exception
            MsgBox("有错误发生，请重试。 错误代码 :" + ex1.Message())
            LabelWait.Visible = False
            Button1.Visible = True
            FormOuput.Show()
            FormOuput.config_log(ex1.Message(), False)
        Finally
        End Try
        Return "OK"

    End Function

    ''' <summary>
    ''' Reruns only the PDF and spreadsheet export for the remembered order, even after an XML
    ''' export.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        expFile4Email(Prn_OrderID)
    End Sub

    Private Sub 查看XML附件_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 查看XML附件.LinkClicked
        If System.IO.File.Exists(XMLfile1) Then LocateFile(XMLfile1)
    End Sub

    ''' <summary>
    ''' Serves both links; each link's Tag was set to its local path during export. A missing Tag
    ''' gives Nothing, and File.Exists returns False for it.
    ''' </summary>
    Private Sub 查看EXCEL附件_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 查看PDF附件.LinkClicked, 查看EXCEL附件.LinkClicked
        Dim file1 As String = sender.Tag?.ToString
        If System.IO.File.Exists(file1) Then LocateFile(file1)
    End Sub
End Class
End Namespace
