' A second-screen display that cycles through pictures loaded from a configured folder and shows
' message text beside them. On load the form restores its saved position, maximizes, and calls
' startTimer, which applies the layout from settings, reloads the pictures through getPics and
' restarts Timer1. Each tick then shows the next bitmap from ImageList, with the field filescount
' as the index of the next one. The FormDSP2monitor_runing flag is set only after the first layout
' is applied, so the splitter handler does not write that setup back into the settings.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO


Namespace tienda_Sql
Public Class FormDSP2monitor
    ' 定义一个整数变量来跟踪ArrayList中的图片索引
    Private filescount As Integer = 0
    'ArrayList用于存储PictureBox控件的内存映像
    Private ImageList As New System.Collections.ArrayList()

    '加载函数
    Private Sub FormDSP2monitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = My.Settings.DSP2monitor

        Me.WindowState = FormWindowState.Maximized

        startTimer()
        FormDSP2monitor_runing = True

    End Sub

    Private Sub FormDSP2monitor_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move
    End Sub

    Friend Sub startTimer()

        ' The timer is stopped while the layout and the picture list are rebuilt, and started
        ' again afterwards.
        Timer1.Enabled = False

        If My.Settings.DSP2minitorConfigStyleVertical Then
            SplitContainer1.Orientation = System.Windows.Forms.Orientation.Vertical
            LabelMsg.TextAlign = ContentAlignment.MiddleLeft
            LabelMsg2.Visible = True

        Else
            SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
            LabelMsg.TextAlign = ContentAlignment.MiddleCenter
            LabelMsg2.Visible = False
        End If

        SplitContainer1.SplitterDistance = My.Settings.DSP2minitorConfigSplit

        getPics()
        ' The setting is in seconds and the interval is in milliseconds, so a value of 5 gives
        ' 5000.
        Timer1.Interval = My.Settings.DSP2minitorConfigPicTick * 1000
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The text "RESET" clears both labels; any other text goes only to LabelMsg.
    ''' </summary>
    Friend Sub setMsg(ByVal msg As String)
        If msg = "RESET" Then
            LabelMsg.Text = ""
            LabelMsg2.Text = ""
        Else
            If My.Settings.DSP2minitorConfigStyleVertical Then
                LabelMsg.Text = msg

            Else
                LabelMsg.Text = msg
            End If
        End If
    End Sub


    ''' <summary>
    ''' While Form_Ordering is set, LabelMsg2 copies the subtotal text from the ordering form;
    ''' otherwise it is cleared.
    ''' </summary>
    Friend Sub setMsg2(ByVal msg As String)

        If Form_Ordering Then
            LabelMsg2.Text = FormOrders.SubtotalLabel1.Text

        Else
            LabelMsg2.Text = ""
        End If

    End Sub

    Friend Sub getPics()
        '如果目录存在
        If Directory.Exists(My.Settings.DSP2minitorConfigPicDir) Then
            Try

                Dim filescount, i As Integer
                Dim names() As String = {"*.bmp", "*.png", "*.jpg", "*.gif"}   '把要搜索的文件名都放入一个数组
                Dim filescollection As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
                ' Files matching any of the four patterns, from the folder itself but not its
                ' subfolders.
                filescollection = My.Computer.FileSystem.GetFiles(My.Settings.DSP2minitorConfigPicDir + "\", FileIO.SearchOption.SearchTopLevelOnly, names) '取得路径下所有匹配的文件名


                Dim Filesystemstream As System.IO.FileStream
                Dim item As String

                ' The picture box lets go of the current image before it is disposed, so it never
                ' paints a disposed bitmap.
                If ImageList.Contains(PictureBox1.Image) Then PictureBox1.Image = Nothing
                For Each oldImage As Image In ImageList
                    oldImage.Dispose()
                Next
                ImageList = New System.Collections.ArrayList
                System.GC.Collect()

                For Each item In filescollection

                    ' A file that fails to open or to decode is logged and skipped.
                    Try
                        Filesystemstream = New System.IO.FileStream(item, IO.FileMode.Open, IO.FileAccess.Read)
                    Catch ex As Exception
                        ModuleMain.Config_log(ModuleMain.DsDebug("") + vbCrLf + ex.Message, True, 0)
                        Continue For
                    End Try
                    Try

                        Dim str As String

                        str = item
                        ' A copy, since an image read from a stream needs that stream open.
                        Using img As Image = Image.FromStream(Filesystemstream)
                            ImageList.Add(New Bitmap(img))
                        End Using
                        ' Counts only the images that decoded, for the log line.
                        i = i + 1
                        ModuleMain.Config_log(ModuleMain.DsDebug("") + vbCrLf + "初始化图片" + CStr(i), True, 0)
                    Catch ex As Exception
                        ModuleMain.Config_log(ModuleMain.DsDebug("") + vbCrLf + ex.Message, True, 0)

                    End Try

                    ' Each stream is closed after its file, whether or not decoding worked.
                    Filesystemstream.Flush()
                    Filesystemstream.Close()
                    Filesystemstream.Dispose()

                Next
            Catch ex As Exception
                ModuleMain.Config_log(ModuleMain.DsDebug("") + vbCrLf + ex.Message, True, 0)

            End Try
        End If


    End Sub

    '控制图片广告切换显示
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try


            'Check to see if the ArrayList contains at least 1 bitmap image.
            If ImageList.Count = 0 Then
                Exit Sub
            End If
            ' Wraps to the first image, and also catches an index left too large after a reload
            ' shrank the list. With 3 images the shown index runs 0, 1, 2, then 3 resets to 0.
            If filescount >= ImageList.Count Then
                filescount = 0

            End If
            ModuleMain.Config_log(ModuleMain.DsDebug("") + vbCrLf + "图片显示" + CStr(filescount), True, 0)
            PictureBox1.Image = ImageList.Item(filescount)

            ' 处理ArrayList中的下一个图片
            filescount = filescount + 1
            ' Shows the 1-based position, so the 3 images above read 1/3, 2/3, 3/3.
            LinkLabel1.Text = filescount & "/" & ImageList.Count

        Catch ex As Exception
            ModuleMain.Config_log(ModuleMain.DsDebug("") + vbCrLf + ex.Message, True, 0)

        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        FormDSP2minitorConfig.Show()

    End Sub


    Private Sub FormDSP2monitor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FormDSP2monitor_runing = False
        My.Settings.DSP2monitor = Me.Location
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' A click switches between borderless maximized and a framed normal window.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
            Me.FormBorderStyle = FormBorderStyle.None
        Else
            Me.WindowState = FormWindowState.Normal
            Me.FormBorderStyle = FormBorderStyle.Fixed3D
        End If
    End Sub

    ''' <summary>
    ''' Arrow keys move the form by 100 pixels; the location is saved after every key, arrow or not.
    ''' </summary>
    Private Sub FormDSP2monitor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Left
                Me.Left = Me.Left - 100
            Case Keys.Up
                Me.Top = Me.Top - 100

            Case Keys.Right
                Me.Left = Me.Left + 100
            Case Keys.Down
                Me.Top = Me.Top + 100

            Case Else


        End Select

        My.Settings.DSP2monitor = Me.Location
        My.Settings.Save()
    End Sub

    Private Sub SplitContainer1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles SplitContainer1.SplitterMoved
        ' Ignores the move caused by startTimer setting the splitter during load, before the form
        ' counts as running.
        If Not FormDSP2monitor_runing Then
            Exit Sub

        End If

        My.Settings.DSP2minitorConfigSplit = SplitContainer1.SplitterDistance
        My.Settings.Save()
    End Sub
End Class
End Namespace
