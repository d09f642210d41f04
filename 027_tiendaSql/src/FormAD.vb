' Shows web pages under the base address held by ClassDDNS in a WebBrowser, uploads a chosen local
' file to a configured upload address, and downloads an installer into the Patch folder. Form load
' and two toolbar buttons all navigate through load_url, which reports progress and errors in the
' status label. The upload button reloads the file listing once it finishes. DownFile is shared
' and copies the HTTP response to disk in chunks, pumping UI messages between reads so the
' caller's progress bar and label repaint.
Imports System.IO
Namespace tienda_Sql
Public Class FormAD

    Private Sub FormAD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_url(ClassDDNS.URL_densenes & "/file/")

    End Sub
    ''' <summary>
    ''' Only exceptions thrown by Navigate itself reach the Catch, whose label text is the error
    ''' word followed by the exception message.
    ''' </summary>
    Private Sub load_url(url As String)
        Try

            Me.ToolStripStatusLabel1.Text = "读取"

            Me.WebBrowser1.Navigate(url)
            Me.ToolStripStatusLabel1.Text = "读取"
        Catch ex As Exception
            Me.ToolStripStatusLabel1.Text = "错误" & ex.Message
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            Dim uploadto As String
            If OpenFileDialog.ShowDialog() = DialogResult.OK Then
                ' The target is the configured upload address plus the name typed in the InputBox,
                ' whose suggested default is today's date followed by the current user name.
                uploadto = My.Settings.FileUploadFtp & InputBox("文件名", Now.Date & My.User.Name)
                ' True shows a progress dialog, 10000 is the timeout in milliseconds, and the
                ' credentials come from settings.
                My.Computer.Network.UploadFile(OpenFileDialog.FileName, uploadto, My.Settings.FileUploadFtpUser, My.Settings.FileUploadFtpPassword, True, 10000)

            End If
            ' Disposes the OpenFileDialog
            OpenFileDialog.Dispose()
            ' The listing is reloaded so the uploaded file can appear in it.
            load_url(ClassDDNS.URL_densenes & "/file/")
            Me.ToolStripStatusLabel1.Text = "上传完成"
        Catch ex As Exception
            Me.ToolStripStatusLabel1.Text = "错误" & ex.Message
        End Try


    End Sub

    Private Sub ToolStripButtonUpload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonUpload.Click


        load_url(ClassDDNS.URL_densenes & "/pos/")

    End Sub
    Private Sub ToolStripButtonConfig_Click(sender As Object, e As EventArgs) Handles ToolStripButtonConfig.Click


        load_url(ClassDDNS.URL_densenes & "/file/")

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        DownFile("https://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE.msi", AppPath & "\Patch\SQLServer2005_SSMSEE.msi", ToolStripProgressBar1, ToolStripStatusLabel9)
    End Sub

    ''' <summary>
    ''' Runs on the calling thread, so the DoEvents calls inside the read loop are what let the
    ''' controls refresh during the download.
    ''' </summary>
    Friend Shared Sub DownFile(ByVal URL As String, ByVal Filename As String, ByVal Prog As ToolStripProgressBar, ByVal Txt As ToolStripLabel)
        Dim Temp As Windows.Forms.Application
        Prog.Visible = True
        Dim myrq As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(URL)
        Using myrp As System.Net.HttpWebResponse = myrq.GetResponse()
        Dim totalBytes As Long = myrp.ContentLength
        Prog.Maximum = Convert.ToInt32(totalBytes)
        Using st As Stream = myrp.GetResponseStream()
        Using so As Stream = New FileStream(Filename, FileMode.Create)

        Dim totalDownloadedByte As Integer = 0
        ' An upper bound of 1024 makes a 1025-byte buffer, and a Read returning 0 marks the end of
        ' the stream.
        Dim by As Byte() = New Byte(1024) {}
        Dim osize As Integer = st.Read(by, 0, CType(by.Length, Integer))
        While (osize > 0)
            totalDownloadedByte = osize + totalDownloadedByte
            Temp.DoEvents()
            so.Write(by, 0, osize)
            Prog.Value = totalDownloadedByte
            osize = st.Read(by, 0, (CType(by.Length, Integer)))
            Temp.DoEvents()
            ' For example, 5,242,880 bytes gives 5120 KB, then 5120 / 102.4 = 50, rounded to an
            ' integer and divided by 10 to show 5 MB with one decimal place.
            Txt.Text = "下载更新 " & System.Convert.ToString(Convert.ToInt32((totalDownloadedByte / 1024) / 102.4) / 10).ToString.PadLeft(3) & "/" & System.Convert.ToString(Convert.ToInt32((totalBytes / 1024) / 102.4) / 10).ToString.PadLeft(3) & "MB"
        End While
        Prog.Visible = False
        so.Close()
        st.Close()
        End Using
        End Using
        End Using

    End Sub
End Class
End Namespace
