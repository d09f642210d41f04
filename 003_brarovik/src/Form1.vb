''' <summary>
''' Lets the user reset, restore or migrate a per-user settings file, then relaunch whichever
''' companion program sits beside this executable. Load resolves two folders under the local
''' application-data root: the current settings folder (kept in LinkLabel1.Text, with nowpath
''' narrowed to its first user.config) and an older folder whose user.config files fill ListBox1 and
''' the parallel oldini array. Button1, Button2 and Button3 each change the settings and then start
''' TimerClose, whose countdown in CloseTimes ends by launching the companion program and closing
''' the form.
''' </summary>
Public Class Form1
    Dim CloseTimes As Integer = 3
    Dim oldini(10) As String
    Dim oldinipath As String
    Dim nowpath As String = ""

    Private Sub ButtonAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAlmacen.Click
        Try
            Process.Start(LinkLabel1.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When the countdown has reached zero it has already launched the companion program, so
        ' closing skips the prompt.
        If CloseTimes = 0 Then Exit Sub
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\tienda_Sql.exe") Then
            If MsgBox("启动商业管理程序吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Process.Start(Application.StartupPath + "\tienda_Sql.exe")
            End If
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath + "\RestauranteSQL.exe") Then
            If MsgBox("启动餐饮管理程序吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Process.Start(Application.StartupPath + "\RestauranteSQL.exe")
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = 172
        Me.Button2.Enabled = False
        Me.Text = Me.Text + "    JALVITIA"

        Try
            ' LocalUserAppDataPath ends in company, product and version folders, so three
            ' GetDirectoryName calls climb back to the local application-data root.
            Dim path As String = Application.LocalUserAppDataPath
            path = IO.Path.GetDirectoryName(path)
            path = IO.Path.GetDirectoryName(path)
            path = IO.Path.GetDirectoryName(path)
            oldinipath = IO.Path.Combine(path, "quarelix_Rennono_Informatica,C")
            nowpath = IO.Path.Combine(path, "RennonoInformatica")
            ' The label keeps the folder path for Button1, Button3 and the link, because nowpath
            ' is replaced next by a file path.
            Me.LinkLabel1.Text = nowpath
            ' Only the first user.config found is used; if there is none, nowpath stays the folder
            ' path, so Button2 stays disabled.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(nowpath, FileIO.SearchOption.SearchAllSubDirectories, "user.config")
                nowpath = foundFile
                Exit For
            Next
            ' GetFiles throws if the folder is missing, which skips this line, so the form only
            ' grows when the current folder exists.
            Me.Height = 435
            Me.Button2.Enabled = My.Computer.FileSystem.FileExists(nowpath)
            Dim u As Integer = 0
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(oldinipath, FileIO.SearchOption.SearchAllSubDirectories, "user.config")
                Dim tempstring As String
                tempstring = "[" & My.Computer.FileSystem.GetFileInfo(foundFile).LastWriteTime & "] "
                tempstring = tempstring & foundFile.Remove(0, Len(oldinipath) + 1).Replace("\4.0.0.0\user.config", "")
                Me.ListBox1.Items.Add(tempstring)
                ' oldini stays index-aligned with ListBox1 items. Its 11 initial slots only grow
                ' once u passes the upper bound.
                If u > UBound(oldini) Then ReDim Preserve oldini(u)
                oldini(u) = foundFile
                u = u + 1
            Next
            ' With no old files this throws, and the empty catch leaves nothing selected.
            Me.ListBox1.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("删除设置吗?" + vbCrLf + "Seguro borrar fichero de configuracion?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' The folder is renamed rather than deleted. For example, on March 5 the new name
                ' ends "FixBak_3-5".
                My.Computer.FileSystem.RenameDirectory(Me.LinkLabel1.Text, "RennonoInformatica  FixBak_" & Now.Month & "-" & Now.Day)
                Me.TimerClose.Enabled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("从旧版升级吗?" + vbCrLf + "Seguro restauración fichero de configuracion?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' The selected old file is staged under the startup folder first. If that fails,
                ' the live settings are never touched.
                My.Computer.FileSystem.CopyFile(Me.oldini(Me.ListBox1.SelectedIndex), Application.StartupPath + "\bakup\ini.old\user.config", True)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            Try
                ' This runs only after the staging copy succeeded, using the file just
                ' staged.
                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\bakup\ini.old\user.config", nowpath, True)
                ' The countdown starts only if the live copy succeeded; a failure is swallowed
                ' silently.
                Me.TimerClose.Enabled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        ' CloseTimes starts at 3, so two ticks update the title with 2 and 1, and the third
        ' launches the program.
        CloseTimes = CloseTimes - 1
        If CloseTimes = 0 Then
            Me.TimerClose.Enabled = False
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\tienda_Sql.exe") Then
                Process.Start(Application.StartupPath + "\tienda_Sql.exe")
            ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath + "\RestauranteSQL.exe") Then
                Process.Start(Application.StartupPath + "\RestauranteSQL.exe")
            End If
            Me.Close()
            Exit Sub
        End If
        ' The title defaults to the retail text, then matches whichever executable is found.
        Me.Text = CloseTimes & " 秒后启动商业管理程序."
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\tienda_Sql.exe") Then
            Me.Text = CloseTimes & " 秒后启动商业管理程序."
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath + "\RestauranteSQL.exe") Then
            Me.Text = CloseTimes & " 秒后启动餐饮管理程序."
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start(LinkLabel1.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("恢复设置吗?" + vbCrLf + "Seguro restauración fichero de configuracion?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' The backup folder's contents are merged over the current settings folder,
                ' overwriting files with the same name.
                My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\bakup\ini.bak", Me.LinkLabel1.Text, True)
                Me.TimerClose.Enabled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ListBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseClick
        Try
            ' SelectedIndex reads oldini directly, which relies on the alignment kept in Load.
            Me.TextBox1.Text = My.Computer.FileSystem.ReadAllText(Me.oldini(Me.ListBox1.SelectedIndex))
            Me.TextBox1.Visible = True
            Me.ButtonC.Visible = Me.TextBox1.Visible
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        Me.TextBox1.Visible = False
        ' The close button is shown and hidden together with the text box.
        Me.ButtonC.Visible = Me.TextBox1.Visible
    End Sub
End Class
