' Checks product pictures against the server's list of cached picture hashes and stages the ones
' not found for upload. Network checks come first: a failed GetFtpInfo, or a reply of "F" from the
' hash list or the version page, ends the scan before anything changes. Past 3000 products
' (pcount) the rows are read straight from SQL and each uncached picture goes to mythreadrun.
' Otherwise the rows of ProductsRemoteDataGridView are walked, and pictures are copied or exported
' into ftpPath under their hash name. Picture UPDATE statements gather in builderScanfile and run
' as one batch at the end, and the counters upload_skip, Recores1 and Percent drive the progress
' text.
Imports System.Data.SqlClient
Imports System.IO
Namespace tienda_Sql
Partial Public Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

#Region "扫描SERVER端文件"

#Region "参数"
#End Region
    '主函数
    Private Sub scanfiles()
        ' Renewed on each scan, so statements queued by an earlier run are not executed again in
        ' the final batch.
        builderScanfile = New System.Text.StringBuilder
        Me.Text = "扫描文件 "
        Try
            ' Any error from the log write is swallowed so that logging can't stop the scan.
            Set_log_sale("0", "--------------(" + My.Computer.Name + ")[" + EmployeID + "][同步系统] 扫描文件", 9999)
        Catch ex As Exception
        End Try

        If GetFtpInfo() = "F" Then
            ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
            Return
        End If

        Dim md5List As String

        ' A reply of "F" ends the scan as a failed connection does. Only the first ten
        ' characters are shown, and shorter replies are shown whole.
        md5List = getReg(My.Settings.URL_upload_to_web_HttpPath & "/md5list.php", "")
        ToolStripStatusLabel1.Text = "下载缓存时间戳..."
        ToolStripStatusLabel2.Text = md5List.Substring(0, IIf(md5List.Length > 10, 10, md5List.Length))

        Dim httpstr As String = My.Settings.URL_upload_to_web_HttpPath
        ' serverVer keeps the reply after this method ends, and the check below aborts on a reply
        ' of "F" just as it does for md5List.
        serverVer = getReg(httpstr & "/ver", "")
        ToolStripStatusLabel1.Text = "检查服务器版本..."
        If md5List = "F" OrElse serverVer = "F" Then
            ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
            Return
        End If

        ToolStripStatusLabel3.Text = serverVer

        ToolStripStatusLabel1.Text = "比对时间戳..."

        ' While the button reads as a stop button, a click sets StopUpload and resets the
        ' countdown instead of starting a new scan.
        If ButtonSync.Text = "停止上传" Then
            StopUpload = True
            ButtonSync.Text = "发送点货版数据"
            remindSecounds = 0
            Exit Sub
        Else
            ButtonSync.Text = "扫描文件"
        End If

        Try
            Dim IsUpdate As Boolean = False
            ' These two optional updates set the MarketingNO status from stock before the products
            ' are read, so the status filter below sees the new values.
            If CheckBoxOutOfStock2Status.Checked Then
                SQL_quiry1("update [Products]   set  [MarketingNO]=3   where [UnitsInStock]<=0", False)
                IsUpdate = True
            End If

            If CheckBoxStock2StatusNormal.Checked Then
                SQL_quiry1("update [Products]   set  [MarketingNO]=0   where [UnitsInStock]>0", False)
                IsUpdate = True
            End If

            ' The grid is filled only for 3000 products or fewer; larger catalogues skip it and
            ' use the streaming reader further down.
            If pcount <= 3000 Then
                Me.ProductsRemoteTableAdapter.FillBySYNC(Me.JalvitiaDataSet.ProductsRemote)
            End If
        Catch ex As Exception
            ToolStripStatusLabel3.Text = ex.Message
            Return
        End Try
        ' Counters are zeroed only after the checks above pass, so an aborted scan leaves the
        ' previous run's figures shown.
        isSyncingHomePic = True
        remindSecounds = 0
        upload_skip = 0
        uploadsucess = 0
        upload_bigPic = 0
        Recores1 = 0
        Application.DoEvents()


        Dim executetimes As Integer = 0
        ' The stopwatch times the whole comparison, and its value is printed and logged when the
        ' scan finishes.
        watch.Reset()
        watch.Start()
        Me.BindingNavigatorMoveFirstItem.PerformClick()
        ' ftpPath is emptied by deleting and recreating it, so only files staged by this scan
        ' remain; a failure while deleting is ignored.
        If My.Computer.FileSystem.DirectoryExists(ftpPath) = False Then
            My.Computer.FileSystem.CreateDirectory(ftpPath)
        Else
            Try
                My.Computer.FileSystem.DeleteDirectory(ftpPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(ftpPath)
            Catch ex As Exception

            End Try
        End If

        Application.DoEvents()
        Try
            If pcount > 3000 Then
                Console.WriteLine(Now.ToLongTimeString & "线程开始!")
                Dim sqlcmds As String = ""
                ' Column order matters: the reader below takes Picture, UserCode, BarCode and
                ' ProductID by position 0 to 3.
                If DBver > 51 Then
                    sqlcmds = " SELECT " & _
                      "  Products.Picture , Products.UserCode, Products.BarCode,Products.ProductID" & _
                     " FROM   " & _
                     "      Products "
                End If
                ' Each filter adds " and ..." after "where", and the leading "where and" is
                ' collapsed later. For example, stock plus price filters give "where and
                ' Products.UnitsInStock >0 and Products.UnitPrice>0", which becomes "where
                ' Products.UnitsInStock >0 and Products.UnitPrice>0".
                Dim coditional As String = "where"

                If CheckBoxsyncNoPhoto.Checked = True Then
                    If My.Settings.ProductNoInportImage = True Then
                        coditional = coditional & " and convert(nvarchar(max), Products.Picture)<>'xxx' and convert(nvarchar(max), Products.Picture)<>'' "
                    Else
                        coditional = coditional & " and DATALENGTH(Products.Image)>0 "
                    End If
                End If

                If CheckBoxSyncOutOfStock.Checked = True Then
                    coditional = coditional & " and Products.UnitsInStock >0 "
                End If

                If CheckBoxSyncPrice0.Checked = True Then
                    If CheckBoxSyncPrice2.Checked = True Then
                        coditional = coditional & " and Products.UnitPrice2>0 "
                    Else
                        coditional = coditional & " and Products.UnitPrice>0 "
                    End If
                End If

                ' Index 4 and no selection (-1) both mean any status; otherwise the list index is
                ' used directly as the MarketingNO value.
                If CheckBoxSyncStatus.Checked AndAlso (ComboBoxStatus.SelectedIndex <> 4 And ComboBoxStatus.SelectedIndex <> -1) Then
                    coditional = coditional & " and Products.MarketingNO= " & CStr(ComboBoxStatus.SelectedIndex)
                End If
                coditional = coditional.Replace("where and", "where")
                ' With no filter chosen, coditional is still the bare "where" and is left out, so
                ' every product is read.
                If coditional <> "where" Then
                    sqlcmds = sqlcmds & coditional
                End If

                ' The count uses the same filter as the reader, so the progress bar's maximum
                ' matches the number of rows read.
                Dim recordcount As Integer = SQL_quiry1("SELECT count(*) FROM Products " & IIf(coditional = "where", "", coditional), True)
                ProgressBar1.Maximum = recordcount
                Dim i As Integer = 0
                Using conn As SqlConnection = New SqlConnection(My.Settings.ConnectionString)
                conn.Open()
                Dim cmd As SqlCommand = New SqlCommand(sqlcmds, conn)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read()
                    i = i + 1

                    Dim userCode As String = ""

                    Dim md5 As String = ""

                    Dim fullpath As String = ""

                    Dim DBphotoMd5MacBase64 As String = ""
                    Dim msg As String = ""

                    Dim productID As String = ""
                    ' A NULL column leaves its variable empty; a product with an empty Picture is
                    ' marked as having no picture and is not compared.
                    If Not reader.IsDBNull(0) Then fullpath = reader.GetString(0)
                    If Not reader.IsDBNull(1) Then userCode = reader.GetString(1)
                    If Not reader.IsDBNull(2) Then md5 = reader.GetString(2)
                    If Not reader.IsDBNull(3) Then productID = reader.GetInt32(3)

                    ' Local-picture mode holds when ProductNoInportImage is set, or when the
                    ' remote connection is "tpv,1200" or "c" and SQLDDNS is on (And binds tighter
                    ' than Or).
                    If My.Settings.ProductNoInportImage = True Or _
                    (My.Settings.Net_Remote_Connecting1 = "tpv,1200" Or My.Settings.Net_Remote_Connecting1 = "c") And My.Settings.SQLDDNS = True Then
                        ToolStripStatusLabel6.Text = "使用本地图片"
                    End If
                    If fullpath = "" Then
                        DBphotoMd5MacBase64 = "无图片"
                    Else
                        executetimes = executetimes + 1
                        ' Percent counts rows between refreshes, so with ProgressBarStep 10 the
                        ' screen updates on every eleventh picture row; a step of 0 turns the
                        ' updates off.
                        If My.Settings.ProgressBarStep <> 0 Then
                            If Percent = My.Settings.ProgressBarStep Then
                                ProgressBar1.Value = i
                                Dim barSTR As String = ""
                                Try
                                    ' The rounded percentage picks the bar glyph. For example, 120
                                    ' of 400 rows is 30, which falls under 50 and shows the second
                                    ' glyph; 90 and above share the last one.
                                    Dim dd As Integer = Math.Round((i / ProgressBar1.Maximum) * 100)
                                    Select Case dd
                                        Case Is < 25
                                            barSTR = "|▁| "
                                        Case Is < 50
                                            barSTR = "|▃| "
                                        Case Is < 75
                                            barSTR = "|▅| "
                                        Case Is < 90
                                            barSTR = "|▇| "
                                        Case Else
                                            barSTR = "|▇| "
                                    End Select
                                Catch ex As Exception

                                End Try

                                Me.Text = barSTR & Format((i) / (recordcount), "##.#%") & "扫描/" & i & "/" & recordcount & "/有图片/" & executetimes & "/需上传" & Recores1 & "/跳过" & upload_skip
                                Application.DoEvents()
                                Percent = 0
                            Else
                                Percent = Percent + 1
                            End If
                        End If

                        Dim currenRealpath As String = BarCodeLabel1.Text.Replace("/", "-").Replace("\", "-") + ".jpg"

                        ' Outside local mode the stored Picture text itself is the key searched in
                        ' md5List.
                        Dim mLength As String = fullpath

                        Dim realUploadpath As String = ""
                        If My.Settings.ProductNoInportImage = True Or _
                            (My.Settings.Net_Remote_Connecting1 = "tpv,1200" Or My.Settings.Net_Remote_Connecting1 = "c") And My.Settings.SQLDDNS = True Then

                            Dim imagename2 As String = picpath + userCode + ".jpg"
                            Dim imagename As String = picpath + md5 + ".jpg"

                            ' The file named by UserCode takes precedence over the one named by
                            ' BarCode, and the MD5 of whichever is found becomes the key.
                            If My.Computer.FileSystem.FileExists(imagename2) Then
                                realUploadpath = imagename2
                                DBphotoMd5MacBase64 = getFileMd5Hash(realUploadpath)
                            ElseIf My.Computer.FileSystem.FileExists(imagename) Then
                                realUploadpath = imagename
                                DBphotoMd5MacBase64 = getFileMd5Hash(realUploadpath)
                            Else
                                DBphotoMd5MacBase64 = "本地图片不存在"
                            End If

                            mLength = DBphotoMd5MacBase64
                        End If

                        ' A product whose local file is missing is skipped completely and is
                        ' counted neither as an upload nor as a skip.
                        If DBphotoMd5MacBase64 = "本地图片不存在" Then
                            Continue Do
                        End If

                        Dim codeindex As Integer = md5List.IndexOf(mLength)
                        If codeindex = -1 Then
                            Try
                                ' Uncached pictures are handed to mythreadrun with the local path
                                ' (empty outside local mode), the stored Picture value and the
                                ' row's identifiers; Continue Do skips the cached bookkeeping
                                ' below.
                                mythreadrun(New String() {realUploadpath, fullpath, msg, productID, md5, userCode, Nothing})
                                Continue Do
                            Catch ex As Exception
                            End Try

                        Else
                            msg = "已缓存"
                            upload_skip = upload_skip + 1
                        End If
                    End If


                Loop
                End Using
                End Using
                Debug.Print("对比E2 耗时" & watch.Elapsed.Minutes & "分" & watch.Elapsed.Seconds & "秒" & vbNewLine & vbNewLine)
                ' Statements queued in builderScanfile during the read are executed here as one
                ' batch after the reader and connection are closed.
                If Not builderScanfile Is Nothing Then
                    SQL_quiry1(builderScanfile.ToString, False)
                End If

                Console.WriteLine(Now.ToLongTimeString & "线程执行完毕!")
                Me.Text = "检查云端文件完毕"
                Try
                    Set_log_sale("0", "--------------(" + My.Computer.Name + ")[" + EmployeID + "][同步系统] 检查云端文件完毕。" & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)
                Catch ex As Exception
                End Try
                ' The streaming path returns here, so the grid walk below runs only for 3000
                ' products or fewer.
                Return
            End If

        Catch ex As Exception
            ToolStripStatusLabel3.Text = ex.Message
            Return
        End Try

        ' An empty grid ends the scan without the completion log.
        If CInt(BindingNavigatorCountItem.Text) = 0 Then
            Return
        End If
        ' The maximum is the last row index. For example, a count of 5 gives 4, and the loop
        ' visits rows 0 to 4.
        ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - 1

        If My.Settings.ProductNoInportImage = True Or _
       (My.Settings.Net_Remote_Connecting1 = "tpv,1200" Or My.Settings.Net_Remote_Connecting1 = "c") And My.Settings.SQLDDNS = True Then
            ToolStripStatusLabel6.Text = "使用本地图片"

        End If
        For index As Integer = 0 To ProgressBar1.Maximum
            ' QProductName is treated here as the row's stored picture hash; an empty value means
            ' the product has no picture.
            If ProductsRemoteDataGridView.Rows(index).Cells("QProductName").Value.ToString = "" Then
                ProductsRemoteDataGridView.Rows(index).Cells("Column1").Value = "无图片"
            Else
                executetimes = executetimes + 1
                If My.Settings.ProgressBarStep <> 0 Then
                    If Percent = My.Settings.ProgressBarStep Then
                        ProgressBar1.Value = index
                        Dim barSTR As String = ""
                        Try
                            Dim dd As Integer = Math.Round((index / ProgressBar1.Maximum) * 100)
                            Select Case dd
                                Case Is < 25
                                    barSTR = "|▁| "
                                Case Is < 50
                                    barSTR = "|▃| "
                                Case Is < 75
                                    barSTR = "|▅| "
                                Case Is < 90
                                    barSTR = "|▇| "
                                Case Else
                                    barSTR = "|▇| "
                            End Select
                        Catch ex As Exception

                        End Try

                        Me.Text = barSTR & Format((index) / (ProgressBar1.Maximum), "##%") & "扫描/有图片/" & executetimes & "/需上传" & Recores1 & "/跳过" & upload_skip
                        Application.DoEvents()
                        Percent = 0
                    Else
                        Percent = Percent + 1
                    End If
                End If
                Dim userCode As String = ProductsRemoteDataGridView.Rows(index).Cells("QUserCode").Value.ToString
                Dim md5 As String = ProductsRemoteDataGridView.Rows(index).Cells("QBarCode").Value.ToString
                Dim productname As String = ProductsRemoteDataGridView.Rows(index).Cells("QProductName").Value.ToString
                Dim DBphotoMd5MacBase64 As String = ProductsRemoteDataGridView.Rows(index).Cells("Column1").Value
                Dim msg As String = ProductsRemoteDataGridView.Rows(index).Cells("ColumnDBPic").Value
                Dim productID As String = ProductsRemoteDataGridView.Rows(index).Cells("ProductID1").Value


                Dim currenRealpath As String = md5.Replace("/", "-").Replace("\", "-") + ".jpg"

                ' Keys in md5List are searched as "<split>" followed by the hash, so a match must
                ' sit right after a "<split>" marker, whatever file name comes before it.
                Dim mLength As String = "<split>" + productname

                Dim realUploadpath As String = ""
                ' Same local-picture lookup as the streaming path: UserCode file first, then
                ' BarCode file, and the hash replaces the key.
                If My.Settings.ProductNoInportImage = True Or _
                    (My.Settings.Net_Remote_Connecting1 = "tpv,1200" Or My.Settings.Net_Remote_Connecting1 = "c") And My.Settings.SQLDDNS = True Then

                    Dim imagename2 As String = picpath + userCode + ".jpg"
                    Dim imagename As String = picpath + md5 + ".jpg"

                    If My.Computer.FileSystem.FileExists(imagename2) Then
                        realUploadpath = imagename2
                        DBphotoMd5MacBase64 = getFileMd5Hash(realUploadpath)
                    ElseIf My.Computer.FileSystem.FileExists(imagename) Then
                        realUploadpath = imagename
                        DBphotoMd5MacBase64 = getFileMd5Hash(realUploadpath)
                    Else
                        DBphotoMd5MacBase64 = "本地图片不存在"
                    End If
                    mLength = "<split>" + DBphotoMd5MacBase64
                End If

                If DBphotoMd5MacBase64 = "本地图片不存在" Then
                Else
                    Dim codeindex As Integer = md5List.IndexOf(mLength)
                    If codeindex = -1 Then

                        ' The lengths are kept in a String and compared as numbers through
                        ' implicit conversion; a non-zero value means some picture source exists.
                        Dim fullpath As String = realUploadpath.Length

                        ' With SyncSkipDBphoto set, the non-empty stored hash stands in for the
                        ' length, so the database image size is never queried.
                        If fullpath = 0 And My.Settings.SyncSkipDBphoto = True Then
                            fullpath = productname.Length
                        ElseIf fullpath = 0 Then
                            ' Otherwise the Image column's byte size is read; a NULL image comes
                            ' back empty and is turned into 0 below, giving "数据库无图片".
                            fullpath = SQL_quiry1("SELECT DATALENGTH([Image]) as ImageLength  FROM Products where  ProductID=" & ProductsRemoteDataGridView.Rows(index).Cells("ProductID1").Value, True)
                        End If
                        If fullpath = "" Then
                            fullpath = 0
                        End If
                        If fullpath > 0 Then
                            ProductsRemoteDataGridView.Rows(index).Cells("ColumnDBPic").Value = IIf(realUploadpath.Length > 0, "数据库有图片", "时间戳")

                            Try


                                ' The staged file is named after the barcode with slashes turned
                                ' into dashes, the same form currenRealpath uses for the recheck
                                ' below.
                                Dim desFilename As String = ftpPath & "\" & md5.Replace("/", "-").Replace("\", "-") + ".jpg"
                                If realUploadpath.Length > 0 Then

                                    My.Computer.FileSystem.CopyFile(realUploadpath, desFilename, True)
                                Else
                                    ' Without a local file the picture is read as a BLOB, decoded
                                    ' and saved again as JPEG, so the staged file's hash can
                                    ' differ from the stored one.
                                    Dim ResultBLOB As Object = SQL_quiryIMG(productID)

                                    If Not ResultBLOB Is Nothing Then
                                        Dim imageBytes As Byte() = DirectCast(ResultBLOB, Byte())
                                        Using stream As New System.IO.MemoryStream(imageBytes, True)
                                            Using img As Image = Image.FromStream(stream)
                                                img.Save(desFilename, System.Drawing.Imaging.ImageFormat.Jpeg)
                                            End Using
                                        End Using
                                    End If

                                    Dim DBphotoMd5MacBase64Q As String = getFileMd5Hash(desFilename)
                                    Try
                                        ' A stored value longer than 20 characters that differs
                                        ' from the new hash is cleared, which forces an UPDATE; a
                                        ' shorter non-empty value is left alone and gets no
                                        ' UPDATE.
                                        If productname.Length > 20 And DBphotoMd5MacBase64Q <> productname Then


                                            productname = ""

                                        End If

                                        If productname.Length = 0 Then
                                            ' Quotes in the barcode are doubled for the SQL
                                            ' literal, and Timestamp takes the current tick count;
                                            ' the statement runs only in the batch at the end.
                                            builderScanfile.Append("UPDATE   Products  SET Picture = N'" + DBphotoMd5MacBase64Q + "',Timestamp='" & Now.Ticks & "' WHERE BarCode = N'" + md5.Replace("'", "''") + "'; ")
                                            productname = DBphotoMd5MacBase64Q
                                        End If

                                    Catch
                                    End Try
                                End If


                                Try
                                    ' The recheck needs both the file name and the hash, as
                                    ' "name.jpg<split>hash", to be present in md5List.
                                    Dim DBphotoMd5MacBase64Q As String = currenRealpath + "<split>" + getFileMd5Hash(desFilename)
                                    codeindex = md5List.IndexOf(DBphotoMd5MacBase64Q)
                                    If codeindex <> -1 Then
                                        ' A file that is already cached is set aside as
                                        ' ".isOldFile" rather than deleted, and Exit Try skips the
                                        ' upload count.
                                        My.Computer.FileSystem.MoveFile(desFilename, desFilename + ".isOldFile", True)
                                        msg = "复查已缓存"
                                        upload_skip = upload_skip + 1
                                        Exit Try
                                    End If
                                    msg = "需要上传"
                                    If realUploadpath.Length > 0 Then
                                        ' Only local files are written back with saveDB; exported
                                        ' database images are handled by the queued UPDATE
                                        ' instead.
                                        saveDB(realUploadpath, userCode, True)
                                    End If
                                    Recores1 = Recores1 + 1
                                Catch
                                End Try

                                Try
                                    ' The staged file is renamed to its hash, and if that name
                                    ' already exists in ftpPath the new copy goes to the recycle
                                    ' bin, so each hash is staged once.
                                    Dim reanameF As String = getFileMd5Hash(desFilename) & ".jpg"
                                    If My.Computer.FileSystem.FileExists(ftpPath & "\" & reanameF) Then
                                        My.Computer.FileSystem.DeleteFile(desFilename, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
                                    Else
                                        My.Computer.FileSystem.RenameFile(desFilename, reanameF)
                                    End If
                                Catch
                                End Try
                            Catch ex As Exception
                                msg = "数据库有图片.ERR: " & ex.Message
                            End Try
                        Else
                            msg = "数据库无图片"
                        End If

                    Else
                        ' Long lists drop the matched key to shorten later searches; Replace
                        ' removes every occurrence, so a later row with the same hash no longer
                        ' matches it.
                        If md5List.Length > 1000 Then
                            md5List = md5List.Replace(mLength, "")
                        End If


                        msg = "已缓存"
                        upload_skip = upload_skip + 1
                    End If
                End If

                ' The cells are written back so the grid shows the new hash, the status text and
                ' any refreshed stored value.
                ProductsRemoteDataGridView.Rows(index).Cells("Column1").Value = DBphotoMd5MacBase64
                ProductsRemoteDataGridView.Rows(index).Cells("ColumnDBPic").Value = msg
                ProductsRemoteDataGridView.Rows(index).Cells("QProductName").Value = productname
                ' The loop stops early once the navigator's position text equals its count text;
                ' this check is reached only for rows with a picture.
                If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then
                    Exit For
                End If

            End If
        Next

        Debug.Print("对比E2 耗时" & watch.Elapsed.Minutes & "分" & watch.Elapsed.Seconds & "秒" & vbNewLine & vbNewLine)
        ' The batch of picture UPDATEs built during the walk runs once here, before the completion
        ' message and log.
        If Not builderScanfile Is Nothing Then
            SQL_quiry1(builderScanfile.ToString, False)
        End If
        Me.Text = "检查云端文件完毕"
        Try
            Set_log_sale("0", "--------------(" + My.Computer.Name + ")[" + EmployeID + "][同步系统] 检查云端文件完毕。" & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)
        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
End Namespace
