' Lets the user download a fixed set of installer files from a base URL into a local folder, one
' file per button or all of them in order, and then point to each saved file. The file names and
' their expected sizes sit in two arrays that share an index, and each button handler reads one
' slot. On load the form may move the target folder to a folder on drive D, and it checks the OS
' version to decide whether GroupBox1 is enabled. Every download goes through DownFile, which
' streams the response to disk on the UI thread and updates the progress bar and status label as
' it goes.
Imports System.IO
Imports System.Net
Imports DORVOLIO

Namespace tienda_Sql
Public Class FormPos2017update
    ''' <summary>
    ''' Ends with the directory separator, so a file name can be appended directly to build a full
    ''' path.
    ''' </summary>
    Friend AppPath As String = Application.StartupPath & Path.DirectorySeparatorChar
    ''' <summary>
    ''' The base URL is joined directly to each file name with no separator added.
    ''' </summary>
    Dim _url As String = DORVOLIO.StaticURL.PosDownloadOld

    ''' <summary>
    ''' Parallel to _filesizes: index i in one array describes the same file as index i in the
    ''' other.
    ''' </summary>
    Private _files As String() = New String(4) {"1.xp-net35sp1.exe", "2.xp-net35sp2.exe", "3.xp-net20sp3.exe", "4.ReportViewer10.0.exe", "lite17.exe"}
    ''' <summary>
    ''' Expected byte lengths, compared against an existing file's length to decide whether to
    ''' download it again.
    ''' </summary>
    Private _filesizes As String() = New String(4) {242743296, 1424736, 8981856, 4750680, 200}
    Private Sub downloadall_ButtonClick(sender As Object, e As EventArgs) Handles downloadall.ButtonClick
        Try
            ' Downloads run one after another. An exception from any file skips the rest of the
            ' loop and shows its message.
            For index = 0 To _files.Length - 1
                Dim URL As String = _url & _files(index)
                Dim Filename As String = AppPath & _files(index)
                DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub FormPos2017update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The folder on drive D is used only if it already exists. Its 2017 subfolder is created
        ' when missing, and otherwise AppPath stays the startup folder.
        If System.IO.Directory.Exists("D:\RENNONO CD\") Then
            If Not System.IO.Directory.Exists("D:\RENNONO CD\2017\") Then

                System.IO.Directory.CreateDirectory("D:\RENNONO CD\2017\")
                AppPath = "D:\RENNONO CD\2017\"
            Else
                AppPath = "D:\RENNONO CD\2017\"
            End If
        End If
        ' The returned text is discarded. The call is made for its side effect of enabling
        ' GroupBox1 when the NT major version is 5.
        GetOSText()
    End Sub

    Friend Function GetNETVersionText() As String
        ' Takes only the first character of the runtime version, for example "4.0.30319.42000"
        ' gives "4".
        Return Environment.Version.ToString().Substring(0, 1)
    End Function

    ''' <summary>
    ''' Maps platform and version numbers to a short label, for example Win32NT 5.1 gives "XP" and
    ''' Win32Windows minor 10 gives "98". Any combination not listed leaves msg empty, so the result
    ''' becomes "Unknown".
    ''' </summary>
    Friend Function GetOSText() As String
        Dim vers As Version = Environment.OSVersion.Version
        Dim msg As String = ""

        '判断操作系统平台和版本
        Select Case Environment.OSVersion.Platform
            Case PlatformID.Win32S
                msg += "3.1"
            Case PlatformID.Win32Windows
                Select Case vers.Minor
                    Case 0
                        msg += "95"
                    Case 10
                        msg += "98"
                    Case 90
                        msg += "Me"
                End Select
            Case PlatformID.Win32NT
                Select Case vers.Major
                    Case 3
                        msg += "NT 3.51"
                    Case 4
                        msg += "NT 4.0"
                    Case 5
                        ' Runs for every NT 5.x version, whatever the minor number, before the
                        ' label is chosen.
                        GroupBox1.Enabled = True

                        Select Case vers.Minor
                            Case 0
                                msg += "2000"
                            Case 1
                                msg += "XP"
                            Case 2
                                msg += "2003"
                        End Select

                    Case 6
                        msg += "V/Win7/Win10"

                End Select
            Case PlatformID.WinCE
                msg += "CE " & vers.Major.ToString() & "." & vers.Minor.ToString()
        End Select
        If msg = "" Then
            msg += "Unknown"
        End If
        Return msg
    End Function


    ''' <summary>
    ''' Shared and synchronous, so the caller blocks until the whole file is written. The nested
    ''' Using blocks dispose the response, the network stream and the file even when an exception is
    ''' thrown.
    ''' </summary>
    Friend Shared Sub DownFile(ByVal URL As String, ByVal Filename As String, Prog As ToolStripProgressBar, Txt As ToolStripLabel)
        Prog.Visible = True


        Dim myWebRequest As HttpWebRequest
        Dim myWebResponse As HttpWebResponse
        Dim myWebSize As Long
        Dim myStreamRes As Stream
        Dim myStreamWrite As Stream

        myWebRequest = WebRequest.Create(URL)

        myWebResponse = myWebRequest.GetResponse()
        Using myWebResponse
        myWebSize = myWebResponse.ContentLength
        ' The progress maximum is the reported content length, so Value can track the raw count of
        ' bytes written.
        Prog.Maximum = Convert.ToInt32(myWebSize)
        myStreamRes = myWebResponse.GetResponseStream()
        Using myStreamRes
        ' FileMode.Create overwrites any file already at the path.
        myStreamWrite = New FileStream(Filename, FileMode.Create)
        Using myStreamWrite
        Dim total As Long = 0



        ' In VB, 1024 is the upper bound, so the buffer holds 1025 bytes.
        Dim myReadArr(1024) As Byte

        Dim BytesRead As Integer = myStreamRes.Read(myReadArr, 0, myReadArr.Length) 'starts reading

        Do While (BytesRead > 0)
            ' Pumps the message loop so the form keeps repainting during the blocking read loop.
            Application.DoEvents()
            myStreamWrite.Write(myReadArr, 0, BytesRead)
            total += BytesRead
            Prog.Value = Convert.ToInt32(total)
            'sets the value of the progress bar to the number of bytes you downloaded

            BytesRead = myStreamRes.Read(myReadArr, 0, Convert.ToInt32(myReadArr.Length))
            Application.DoEvents()
            ' Shows megabytes to one decimal place: 1,500,000 bytes / 1024 / 102.4 ≈ 14.3, which
            ' rounds to 14, and 14 / 10 gives "1.4", padded to at least three characters.
            Txt.Text = "下载更新 " & Convert.ToString(Convert.ToInt32(total / 1024 / 102.4) / 10).ToString.PadLeft(3) & "/" & Convert.ToString(Convert.ToInt32(((myWebSize) / 1024) / 102.4) / 10).ToString.PadLeft(3) + "MB"

        Loop

        '设置完毕 关闭STREAM
        Prog.Visible = False
        myStreamWrite.Close()
        myStreamRes.Close()
        End Using
        End Using
        End Using

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Idx As Integer = 0
        Dim URL As String = _url & _files(Idx)
        Dim Filename As String = AppPath & _files(Idx)
        ' A file whose size matches the expected entry is treated as complete and only located. A
        ' missing file or a size mismatch is downloaded again.
        If IO.File.Exists(Filename) Then
            Dim info = My.Computer.FileSystem.GetFileInfo(Filename)

            全局调试.Log("File : " & Filename & vbCrLf & _
                    "Size : " & info.Length & vbCrLf, "", CType(0, DORVOLIO.Enums.调试级别))

            ' Reads the file info a second time, then compares the length with the string entry
            ' from _filesizes.
            If My.Computer.FileSystem.GetFileInfo(Filename).Length = _filesizes(Idx) Then
                FileExtensions.Locatefile(Filename)
                Return
            End If
        End If

        DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
        FileExtensions.Locatefile(Filename)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Idx As Integer = 1
        Dim URL As String = _url & _files(Idx)
        Dim Filename As String = AppPath & _files(Idx)
        If IO.File.Exists(Filename) Then
            Dim info = My.Computer.FileSystem.GetFileInfo(Filename)

            全局调试.Log("File : " & Filename & vbCrLf & _
                    "Size : " & info.Length & vbCrLf, "", CType(0, DORVOLIO.Enums.调试级别))

            If My.Computer.FileSystem.GetFileInfo(Filename).Length = _filesizes(Idx) Then
                FileExtensions.Locatefile(Filename)
                Return
            End If
        End If
        DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
        FileExtensions.Locatefile(Filename)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Idx As Integer = 2
        Dim URL As String = _url & _files(Idx)
        Dim Filename As String = AppPath & _files(Idx)
        If IO.File.Exists(Filename) Then
            Dim info = My.Computer.FileSystem.GetFileInfo(Filename)

            全局调试.Log("File : " & Filename & vbCrLf & _
                    "Size : " & info.Length & vbCrLf, "", CType(0, DORVOLIO.Enums.调试级别))

            If My.Computer.FileSystem.GetFileInfo(Filename).Length = _filesizes(Idx) Then
                FileExtensions.Locatefile(Filename)
                Return
            End If
        End If
        DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
        FileExtensions.Locatefile(Filename)
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Idx As Integer = 3
        Dim URL As String = _url & _files(Idx)
        Dim Filename As String = AppPath & _files(Idx)
        If IO.File.Exists(Filename) Then
            Dim info = My.Computer.FileSystem.GetFileInfo(Filename)

            全局调试.Log("File : " & Filename & vbCrLf & _
                    "Size : " & info.Length & vbCrLf, "", CType(0, DORVOLIO.Enums.调试级别))

            If My.Computer.FileSystem.GetFileInfo(Filename).Length = _filesizes(Idx) Then
                FileExtensions.Locatefile(Filename)
                Return
            End If
        End If
        DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
        FileExtensions.Locatefile(Filename)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim Idx As Integer = 4
        Dim URL As String = _url & _files(Idx)
        Dim Filename As String = AppPath & _files(Idx)
        ' No size check is made here, so this file is downloaded again on every click.
        DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
        FileExtensions.Locatefile(Filename)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Any failure in the lookup, the download or locating the file is caught and reported with
        ' a fixed message instead of the exception text.
        Try
            Dim Idx As Integer = 5
            Dim URL As String = _url & _files(Idx)
            Dim Filename As String = AppPath & _files(Idx)
            DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
            FileExtensions.Locatefile(Filename)
        Catch ex As Exception
            MsgBox("文件还没准备好")
        End Try


    End Sub

    Private Sub ButtonNet461_Click(sender As Object, e As EventArgs) Handles ButtonNet461.Click
        ' Uses a separate URL constant, not the shared base URL, and saves under a fixed local
        ' name.
        Dim URL As String = DORVOLIO.StaticURL.Net461
        Dim Filename As String = AppPath & "nf461.exe"
        DownFile(URL, Filename, ToolStripProgressBar1, ToolStripStatusLabel1)
        FileExtensions.Locatefile(Filename)

    End Sub
End Class
End Namespace
