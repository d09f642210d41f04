Imports System.IO
Imports System.Text
Imports System.Data.SqlClient
Imports tienda_Sql.jalvitiaDataSetTableAdapters
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.IO.Compression

Namespace tienda_Sql
Partial Class FormSyncApp

    ' The handlers of this form, as its other version FormProductPhotoImp has them.

    Private Sub 点货数据时间戳ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 点货数据时间戳ToolStripMenuItem.Click


        Dim md5_sqlite3_db As String = ""
        Try
            md5_sqlite3_db = getFileMd5Hash(ftpPath & "\dsorder2013.db3")
        Catch ex As Exception
            ' On failure the status label shows this text instead of a hash.
            md5_sqlite3_db = "获取dsorder2013.db3 MD5码出错"
        End Try
        ToolStripStatusLabel2.Text = md5_sqlite3_db


    End Sub

    Private Sub ButtonSetIPadBG_Click(sender As Object, e As EventArgs) Handles ButtonSetIPadBG.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' FileShare.Delete lets the delete below remove the file while this stream is
                ' still open. That matters when the picked file is the destination itself.
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                ' Image.FromStream needs its stream open for the life of the image, so the picture
                ' is copied into a new bitmap and the stream is closed right after decoding.
                Try
                    Using img As Image = Image.FromStream(myStream)
                        PictureBoxBGiPad.Image = New Bitmap(img)
                    End Using
                Catch ex As Exception
                    Throw
                Finally
                    myStream.Close()
                End Try

                ' If loadingbgipad is empty or Nothing, the delete or save throws and ends in the
                ' format message.
                Dim dest As String = loadingbgipad
                If My.Computer.FileSystem.FileExists(dest) Then
                    My.Computer.FileSystem.DeleteFile(dest)
                End If
                ' Always written as PNG, whatever the format of the picked file. If decoding
                ' failed above, the outer catch has already shown the format message and nothing
                ' was deleted.
                PictureBoxBGiPad.Image.Save(dest, Imaging.ImageFormat.Png)

                myStream.Close()
            End If
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If

        End Try
    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        FormProductPhotoImp.LinkLabel11_LinkClicked(sender, e)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Forms.FormProductPhotoImp.Button7_Click(sender, e)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Tab 1 reloads the supplier name from settings every time it is selected.
        If TabControl1.SelectedIndex = 1 Then
            ComboBox4.Text = My.Settings.DianHuoOnlyDownloadOneSupName
        End If
    End Sub

    Private Sub MD5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MD5ToolStripMenuItem.Click
        Try
            ' The header is renamed after the fill because the column is only populated then.
            Me.ProductsRemoteTableAdapter.FillBySYNC(Me.JalvitiaDataSet.ProductsRemote)
            Me.ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim Clientips As String
        Clientips = "数据下载:写数据下载相关说明$" & vbCrLf &
        "运费减免:   写运费减免相关说明1." & vbCrLf &
        "   写运费减免相关说明2$" & vbCrLf &
        "用户须知:   写用户须知相关说明, 用户须知, 用户须知 用户须知2$" & vbCrLf &
         "积分规则:写积分规则相关说明." & vbCrLf & vbCrLf &
               "积分规则hang$ "

        ' The sample text replaces the About box only on Yes.
        If MsgBox(Clientips, MsgBoxStyle.YesNo, "是否使用示例说明") = MsgBoxResult.Yes Then


            Me.TextBoxAbout.Text = Clientips
        End If
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        FormProductCatalogPhotoAdmin.Show()

    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        FormCategories.Show()

    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Try
            Dim Amount As Object = InputBox("金额", "输入测试金额", "100")
            If IsNumeric(Amount) Then
                ' Tiers are checked from the highest threshold down, and the first one the amount
                ' exceeds sets the fee. An amount equal to a threshold falls to the tier below,
                ' and an amount not above A0 shows nothing. With A0=0, A1=50, A2=100, A3=200: 150
                ' shows A21's fee and 100 shows A11's fee.
                Select Case CDbl(Amount)
                    Case Is > Val(TextBoxYunA3.Text)
                        MsgBox("运费:" & TextBoxYunA31.Text)
                    Case Is > Val(TextBoxYunA2.Text)
                        MsgBox("运费:" & TextBoxYunA21.Text)
                    Case Is > Val(TextBoxYunA1.Text)
                        MsgBox("运费:" & TextBoxYunA11.Text)
                    Case Is > Val(TextBoxYunA0.Text)
                        MsgBox("运费:" & TextBoxYunA01.Text)

                End Select


            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub 压缩数据文件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 压缩数据文件ToolStripMenuItem.Click
        Try
            Me.Text = " 压缩 dsorder2013.db3"

            Dim zip_path As String = Me.ftpPath & "\db.zip"
            Dim SourcePath As String = Me.ftpPath & "\dsorder2013.db3"
            ToolStripStatusLabel1.Text = ModuleMain.getshortname(SourcePath)
            ' Packs the exported database into db.zip in the same folder. Any failure, including a
            ' missing source, lands in the Catch message.
            ModuleMain.SevenZip(zip_path, SourcePath, "")
            Me.Text = "压缩 dsorder2013.db3 完毕。数据导出完毕"
            If My.Settings.Language = "es-ES" Then
                MsgBox("fin")
            Else
                MsgBox("完成")
            End If

            ' Opens the output folder in the shell so the zip can be found.
            Process.Start(Me.ftpPath)
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Archivo no esta valido")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If

        End Try
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonDianHuoPublicShowStatus.CheckedChanged

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetIPhoneBG.Click

        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Image.FromStream needs its stream for as long as the image is used, so the picture
                ' is copied into a new bitmap and the stream is closed after the save below.
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Try
                    Using img As Image = Image.FromStream(myStream)
                        PictureBoxBG.Image = New Bitmap(img)
                    End Using
                    Dim filename = Me.loadingbg
                    ' Any existing file is deleted before saving, so the old background is always
                    ' replaced.
                    If My.Computer.FileSystem.FileExists(filename) Then My.Computer.FileSystem.DeleteFile(filename)
                    ' Saved as PNG whatever format was picked, matching the .png name it is uploaded
                    ' under.
                    PictureBoxBG.Image.Save(filename, System.Drawing.Imaging.ImageFormat.Png)
                Finally
                    myStream.Close()
                End Try

            End If
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If

        End Try
    End Sub

    Private Sub 临时文件夹ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 临时文件夹ToolStripMenuItem.Click
        System.Diagnostics.Process.Start(ftpPath)
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        System.Diagnostics.Process.Start(ftpPath)
    End Sub

    ''' <summary>The product list as shown (its filters applied) to an Excel file.</summary>
    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, ProductsRemoteDataGridView, "Products", 1, False, False, False, False, "", Nothing)
    End Sub

    Private Sub ButtonUploadIPhoneBG_Click(sender As Object, e As EventArgs) Handles ButtonUploadIPhoneBG.Click, ButtonUploadIPadBG.Click
        Me.syncCatalogPhoto()
    End Sub

    ''' <summary>While the sync folder is being sent: what went and what did not, until the send ends.</summary>
    Private Sub TimerRefreshUpload_Tick(sender As Object, e As EventArgs) Handles TimerRefreshUpload.Tick
        ToolStripStatusLabel1.Text = String.Format("上传 {0}  跳过 {1}", uploadsucess, upload_skip)
        If 上传线程 Is Nothing OrElse Not 上传线程.IsAlive Then TimerRefreshUpload.Enabled = False
    End Sub

    Private Sub 上传数据文件ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 上传数据文件ToolStripMenuItem.Click
        Me.Updatos()
    End Sub

    ''' <summary>The data file the app reads (dsorder2013.db3, zipped when dhZIP) into the sync folder.</summary>
    Private Sub 导出数据文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出数据文件ToolStripMenuItem.Click
        ResetUI()
        Makefile()
        watch.Stop()
        ToolStripStatusLabel1.Text = "导出数据文件完成"
    End Sub

    ''' <summary>Builds the data file and shows its MD5, as the app compares it.</summary>
    Private Sub 测试DBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 测试DBToolStripMenuItem.Click
        Makefile()
        点货数据时间戳ToolStripMenuItem.PerformClick()
    End Sub

End Class
End Namespace
