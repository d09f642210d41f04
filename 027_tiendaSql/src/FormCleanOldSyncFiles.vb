' Finds product picture names that are missing from the server's picture list and can ask the
' server to delete those pictures, all on a background thread. The button handler starts SendSer1.
' SendSer1 downloads the server list, then reads either the product export file or the database
' Picture column. It then walks the product records, logging each step to ComboBox3 and showing
' progress on the status label and progress bar. Findings build up in one StringBuilder and appear
' in RichTextBox1 with a count.
Imports System.Data.SqlClient
Imports System.Threading

Namespace tienda_Sql
Public Class FormCleanOldSyncFiles
    Dim picSizetxt As String = ""
    Private Sub FormCleanOldSyncFiles_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The scan runs on its own thread. IsBackground lets the process exit while a scan is
        ' still running.
        Dim myThreadDelegate As New ThreadStart(AddressOf SendSer1)
        Dim myThread As New Thread(myThreadDelegate)
        myThread.IsBackground = True
        myThread.Start()
    End Sub

    Private Sub SendSer1()
        Dim m_hrTimer As New Stopwatch
        m_hrTimer.Start()
        ComboBox3.Items.Clear()
        ComboBox3.Items.Add(Now & " 扫描文件 ")
        ComboBox3.Items.Add(m_hrTimer.Elapsed.Minutes & ":" & m_hrTimer.Elapsed.Seconds & " 下载数据 md5list.php")
        ' A result of "F" counts as a lost connection and ends the scan before any download.
        If GetFtpInfo("") = "F" Then
            Label1Status.Text = "网络连接故障，请检查是否连接上internet。"
            Exit Sub
        End If
        Dim picmd5 = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/md5list.php", "")
        Dim F302 As String = My.Settings.URL_upload_to_web_HttpPath
        Label1Status.Text = GetHttpFile(F302 & "/ver", "")    '取ftp端版本号
        ComboBox3.Items.Add(m_hrTimer.Elapsed.Minutes & ":" & m_hrTimer.Elapsed.Seconds & " 下载数据 PRODUCTS.txt")
        Dim oldata As String
        Dim s2 As New System.Text.StringBuilder
        Dim piclist As String = s2.ToString
        Try
            If CheckBox6.Checked Then
                Dim idbs As String = "" '返回md5清单的命令语句
                idbs = "SELECT [Picture] FROM [Products]"
                Dim cdsync As New SqlConnection(ConPublic.ConnectionString) '同步专用的连接
                cdsync.Open()
                Dim trSync As SqlCommand = New SqlCommand(idbs, cdsync)
                Dim dr As SqlDataReader = trSync.ExecuteReader
                While dr.Read
                    If dr.IsDBNull(0) = False Then
                        oldata = dr.GetString(0)
                        s2.Append(oldata)
                    End If
                End While
            Else
                piclist = GetHttpFile(F302 & "/sync/PRODUCTS.txt", "")
            End If
        Catch ex As Exception
        End Try
        ComboBox3.Items.Add(m_hrTimer.Elapsed.Minutes & ":" & m_hrTimer.Elapsed.Seconds & " 对比数据")
        ' "F" counts as a failed download; any other value, including an empty string, goes on to
        ' the comparison.
        If piclist = "F" Then
            MsgBox("ERROR")
            Exit Sub
        End If
        Dim i As Integer
        Dim j As Integer = 0
        Try
            ' An empty server list skips the comparison, so nothing is counted or deleted.
            If picmd5.Length > 0 Then '如果没有短少的那个文件
                ' Stripping ".jpg" lets the bare names from field 12 match. The whole list is
                ' searched as one string, so a name also matches inside a longer name.
                picmd5 = picmd5.Replace(".jpg", "")
                picmd5 = picmd5.Replace("<split>", "*")
                ' Records are split on CR, and index 12 of each record holds the picture name.
                ' "xxx" is never reported.
                Dim array1 As String() = piclist.Split(New Char() {vbCr})
                ProgressBar2.Maximum = array1.Length - 1
                Dim sc As Integer = 1
                For i = 0 To array1.Length - 1
                    sc = sc + 1
                    Dim strArr1() As String = array1(i).Split(";")
                    If picmd5.IndexOf(strArr1(12)) = -1 And strArr1(12) <> "xxx" Then
                        j = j + 1
                        s2.Append(strArr1(12) & ".jpg" & vbCrLf)
                        If CheckBox1.Checked = True Then
                            Dim tstr = F302 & "/delfile.php?file=sync/" & strArr1(12) & ".jpg"
                            tstr = GetHttpFile(tstr, "")
                            If tstr = "Deleted" Then
                                s2.Append("-Delete-" & vbCrLf)
                            Else
                                s2.Append("-Delete no sucess-" & vbCrLf)
                            End If
                        End If
                    Else
                        ' Replace removes every copy of the name, so a later record with the same
                        ' name is reported as missing.
                        picmd5 = picmd5.Replace(strArr1(12), "")
                    End If
                    ' Progress refreshes once every ProgressBarStep records, because sc restarts
                    ' at 1 after each refresh.
                    If sc = My.Settings.ProgressBarStep Then
                        ProgressBar2.Value = i
                        ' With 101 records and i = 49, this shows 50/100 and (50 / 100) * 100 = 50
                        ' %.
                        Label1Status.Text = m_hrTimer.Elapsed.Minutes & ":" & m_hrTimer.Elapsed.Seconds & " 处理" & i + 1 & "/" & array1.Length - 1 & ",过期文件" & j & ".完成度" & Convert.ToInt64((i + 1) / (array1.Length - 1) * 100) & " %"
                        Application.DoEvents()
                        sc = 1
                    End If
                Next
            End If
            If j <> 0 Then
                MsgBox("过期文件: " & j)
                RichTextBox1.Text = s2.ToString
            End If
        Catch ex As Exception
            ' A record with fewer than 13 fields throws at index 12 and ends the loop, but the
            ' results collected so far are still shown.
            If j <> 0 Then
                MsgBox("过期文件: " & j)
                RichTextBox1.Text = s2.ToString
            End If
        End Try

        ComboBox3.Items.Add(m_hrTimer.Elapsed.Minutes & ":" & m_hrTimer.Elapsed.Seconds & " 完成")
        ComboBox3.Items.Add("---------------------------------------------------")
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' Opens another, separate instance of this same form.
        Dim Form1 As New FormCleanOldSyncFiles
        Form1.Show()
    End Sub
End Class
End Namespace
