' Scans the product catalogue against a hash list downloaded from the configured web path, marks
' each product's picture as cached or needing upload, and stages files for upload in the ftpPath
' folder. After the settings, network, list and version checks pass, it may rewrite product status
' codes in the database and then empties the staging folder. It then takes one of two paths: when
' pcount exceeds 50 it streams products from SQL Server and hands misses to Mythreadrun, otherwise
' it walks the bound grid row by row, taking images from disk or the database. Both paths update
' counters held in form fields, show progress in the window title, and finish by running the
' statements gathered in builderScanfile as one batch.
Imports DORVOLIO.Tools

Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits Form

    ''' <summary>
    ''' Errors not caught by an inner block reach the outer Catch and show a message box, while most
    ''' file and log steps swallow their own errors so one bad product does not stop the loop.
    ''' </summary>
    Private Sub Scanfiles()
        Try
            ' A fresh builder for each scan collects the picture-hash UPDATE statements that are
            ' executed together at the end, so statements from an earlier run are not replayed.
            builderScanfile = New System.Text.StringBuilder
            Me.Text = "扫描文件 "
            Try
                ' Logging failures are ignored so the scan runs even when the sales log cannot be
                ' written.
                _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 扫描文件", 9999)
            Catch ex As Exception

            End Try
            Dim result As String = ""
            ' An empty upload path leaves nothing to compare against; the method stops after
            ' showing a status message.
            If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then
                Me.ToolStripStatusLabel3.Text = "未正确设置"
                Return
            End If
            ' GetFtpInfo and GetHttpFile report failure by returning "F", which is checked before
            ' any download is used.
            If GetFtpInfo("") = "F" Then
                Me.ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Return
            End If

            ' "F" marks a failed request: it holds no separator, so the scan ends below.
            result = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/md5list.php", "")
            Me.ToolStripStatusLabel1.Text = "下载缓存时间戳..."
            ' Shows at most the first 10 characters of the reply; for a 3-character reply the
            ' whole string is shown, and the If keeps Substring within range.
            Me.ToolStripStatusLabel2.Text = result.Substring(0, If(result.Length > 10, 10, result.Length))

            ' A usable list contains "<split>" between each file name and its hash; a reply
            ' without one is treated as a network error.
            If result.IndexOf("<split>") = -1 Then
                Me.ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。 Err:02"
                Return
            End If
            Dim pathftp As String = My.Settings.URL_upload_to_web_HttpPath

            ' serverVer is a form field, so the version read here stays available to the rest of
            ' the form after the scan.
            serverVer = GetHttpFile(pathftp & "/ver", "")
            Me.ToolStripStatusLabel1.Text = "检查服务器版本..."
            If serverVer = "F" Then
                Me.ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"
                Return
            End If

            Me.ToolStripStatusLabel3.Text = serverVer
            Me.ToolStripStatusLabel1.Text = "比对时间戳..."
            ' The sync button doubles as a stop switch: while it shows the stop caption, this call
            ' only raises StopUpload, restores the caption and exits without scanning.
            If ButtonSync.Text = "停止上传" Then
                StopUpload = True
                ButtonSync.Text = "发送点货版数据"
                remindSecounds = 0
                Exit Sub
            Else
                ButtonSync.Text = "扫描文件"
            End If

            ' A non-numeric count makes Integer.Parse throw here. The earlier updates have already
            ' run, and the error is shown, unless TimerRepeat runs the scan unattended.
            Try
                Dim isChanged As Boolean = False
                ' The optional updates run in order, each through its own call. Out-of-stock
                ' products get MarketingNO 3 and in-stock ones 0. The "new" option first returns
                ' every product with code 8 to 0, then gives code 8 to the N highest ProductIDs
                ' still at 0, so when the out-of-stock option is also set, only in-stock products
                ' can receive code 8.
                If CheckBoxOutOfStock2Status.Checked Then
                    SQL_quiry1("UPDATE Products   set  [MarketingNO]=3   where [UnitsInStock]<=0", False, False)
                    isChanged = True
                End If
                If CheckBoxStock2StatusNormal.Checked Then
                    SQL_quiry1("UPDATE Products   set  [MarketingNO]=0   where [UnitsInStock]>0", False, False)
                    isChanged = True
                End If
                If CheckBoxAutoStatusNew.Checked Then
                    ' The count is parsed to an Integer before it is concatenated, so only a
                    ' number reaches the TOP clause.
                    SQL_quiry1("UPDATE Products set [MarketingNO]=0 where [MarketingNO]=8;UPDATE Products set [MarketingNO]=8 where [ProductID] in (select top " & Integer.Parse(TextBoxIndexNewCount.Text) & " [ProductID] from [Products] where [MarketingNO]=0  order by [ProductID] desc)", False, False)
                    isChanged = True
                End If

            Catch ex As Exception
                If Me.TimerRepeat.Enabled = False Then MsgBox(ex.Message)
            End Try
            ' Counters shared with the rest of the form are zeroed here: upload_skip counts cached
            ' files and Recores1 counts files staged for upload, and both appear in the title
            ' during the scan.
            remindSecounds = 0
            upload_skip = 0
            uploadsucess = 0
            upload_bigPic = 0
            Recores1 = 0
            Application.DoEvents()

            Dim photoCount As Integer = 0
            ' The stopwatch times the whole comparison; its minutes and seconds go to the debug
            ' and sales logs at the end.
            watch.Reset()
            watch.Start()

            ' Moves the binding navigator to the first record; the grid loop below compares the
            ' navigator's position text with its count to decide when to stop.
            Me.BindingNavigatorMoveFirstItem.PerformClick()

            ' The staging folder is emptied by deleting and recreating it, so that it holds only
            ' what this scan stages. If the delete fails, the error is ignored and whatever
            ' remains stays in the folder.
            If Not System.IO.Directory.Exists(ftpPath) Then
                System.IO.Directory.CreateDirectory(ftpPath)
            Else

                Try
                    My.Computer.FileSystem.DeleteDirectory(ftpPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    System.IO.Directory.CreateDirectory(ftpPath)
                Catch ex As Exception

                End Try
            End If

            Application.DoEvents()

            Try
                ' With pcount above 50, the streaming path runs and ends the method with Exit Sub.
                ' An exception anywhere inside it is swallowed by the Catch below, and control
                ' then falls through to the grid-based scan.
                If pcount > 50 Then

                    全局调试.Log(Now.ToLongTimeString() & "线程开始!", "", 0)
                    Dim SQL1 As String = ""

                    ' The select list is filled in only when DBver is above 51; its Photo column
                    ' comes from the fjson2 JSON field through dbo.fn_parsejson.
                    If DBver > 51 Then
                        SQL1 = " SELECT   Products.Picture , Products.UserCode, Products.BarCode,Products.ProductID,dbo.fn_parsejson(fjson2, N'Photo') AS Photo FROM         Products "
                    End If

                    ' Filters are appended as " and ..." fragments after a bare "where", and a
                    ' later Replace removes the first "and". For example, with only the stock
                    ' filter, "where and Products.UnitsInStock >0 " becomes "where
                    ' Products.UnitsInStock >0 ".
                    Dim where = "where"
                    ' Products without a picture are filtered out by the Picture text (neither
                    ' 'xxx' nor empty) when images are not imported into the database, and
                    ' otherwise by a non-empty Image column.
                    If Me.CheckBoxsyncNoPhoto.Checked Then
                        If My.Settings.ProductNoInportImage Then
                            where &= " and convert(nvarchar(max), Products.Picture)<>'xxx' and convert(nvarchar(max), Products.Picture)<>'' "
                        Else
                            where &= " and DATALENGTH(Products.Image)>0 "
                        End If

                    End If

                    If Me.CheckBoxSyncOutOfStock.Checked Then
                        where &= " and Products.UnitsInStock >0 "
                    End If

                    If Me.CheckBoxSyncPrice0.Checked Then
                        ' The zero-price filter checks UnitPrice2 instead of UnitPrice when the
                        ' second-price box is also ticked.
                        If Me.CheckBoxSyncPrice2.Checked Then
                            where &= " and Products.UnitPrice2>0 "
                        Else
                            where &= " and Products.UnitPrice>0 "
                        End If

                    End If
                    If Me.CheckBoxSyncStatus.Checked Then
                        ' Status index 4 or no selection means no status filter; any other index
                        ' is used directly as the MarketingNO value, so index 2 adds "and
                        ' Products.MarketingNO= 2".
                        If Me.ComboBoxStatus.SelectedIndex <> 4 And Me.ComboBoxStatus.SelectedIndex <> -1 Then
                            where &= " and Products.MarketingNO= " & ComboBoxStatus.SelectedIndex
                        End If

                    End If

                    where = where.Replace("where and", "where")

                    ' With no filter chosen the string stays "where" and is not appended, giving
                    ' an unfiltered query.
                    If where <> "where" Then
                        SQL1 &= where
                    End If
                    SQL1 = AdvJSON(SQL1, True)

                    ' The count uses the same where clause as the main query, so the progress bar
                    ' maximum matches the number of rows the reader should return.
                    Dim countPhoto As Integer = SQL_quiry1("SELECT count(*) FROM Products " & If(where <> "where", where, ""), True, False)

                    ProgressBar1.Maximum = countPhoto

                    Dim Recores As Integer = 0

                    Using ConMysql As New SqlClient.SqlConnection(ConPublic.ConnectionString)
                    ConMysql.Open()
                    Dim Command As New SqlClient.SqlCommand(SQL1, ConMysql)
                    Dim Reader As SqlClient.SqlDataReader
                    Reader = Command.ExecuteReader()

                    While Reader.Read()
                        Recores += 1
                        Dim path As String = ""
                        Dim photoszie As String = ""
                        Dim photoMD5 As String = ""
                        Dim result2 As String = ""
                        Dim UserCode As String = ""
                        Dim photoMD5FormCloud As String = ""
                        Dim ProductID As String = ""

                        ' Columns are read by position: 0 (Picture) into path, 1 (UserCode) into
                        ' photoszie, 2 (BarCode) into photoMD5, 3 (ProductID, converted to text),
                        ' and 4 (the parsed Photo value) into UserCode. Later steps use these
                        ' variables under these names, not under their column names.
                        If Not Reader.IsDBNull(0) Then
                            path = Reader.GetString(0)
                        End If
                        If Not Reader.IsDBNull(1) Then
                            photoszie = Reader.GetString(1)
                        End If
                        If Not Reader.IsDBNull(2) Then
                            photoMD5 = Reader.GetString(2)
                        End If
                        If Not Reader.IsDBNull(3) Then
                            ProductID = Reader.GetInt32(3)
                        End If
                        If Not Reader.IsDBNull(4) Then
                            UserCode = Reader.GetString(4)
                        End If

                        ' In local-image mode the status label is set on every row; the same
                        ' condition below switches the comparison key from the database value to a
                        ' hash of the file on disk.
                        If My.Settings.ProductNoInportImage Or ClassDDNS.云检查() Then
                            ToolStripStatusLabel6.Text = "使用本地图片"
                        End If

                        ' Rows with no Picture value are skipped unless SyncForceFileInfo is set;
                        ' they still advance Recores but not photoCount.
                        If path = "" AndAlso Not My.Settings.SyncForceFileInfo Then
                            photoMD5FormCloud = "无图片"
                            Continue While
                        End If


                        photoCount += 1
                        ' Percent counts rows between refreshes: with ProgressBarStep 5 it climbs
                        ' from 0 to 5, the display updates on every sixth counted row, and Percent
                        ' resets. A step of 0 turns the refresh off. Percent is a form field that
                        ' is not reset at the start of a scan, so the first refresh may come
                        ' early.
                        If Not My.Settings.ProgressBarStep = 0 Then
                            If Percent = My.Settings.ProgressBarStep Then
                                ProgressBar1.Value = Recores
                                Dim logo1 = ""
                                Try
                                    ' The rounded percentage picks a bar glyph; for example 60 of
                                    ' 200 rows gives 30, which falls in the under-50 band. Values
                                    ' of 75 and above share the tallest glyph, and any conversion
                                    ' error leaves the glyph empty.
                                    Dim sync11 As Integer = Math.Round(Recores / ProgressBar1.Maximum * 100)

                                    Select Case sync11
                                        Case < 25
                                            logo1 = "|▁| "
                                        Case < 50
                                            logo1 = "|▃| "
                                        Case < 75
                                            logo1 = "|▅| "
                                        Case < 90
                                            logo1 = "|▇| "
                                        Case Else
                                            logo1 = "|▇| "
                                    End Select

                                Catch ex As Exception

                                End Try
                                Try
                                    ' The "##.#%" format scales the fraction by 100, so 456 of
                                    ' 1000 rows shows as "45.6%".
                                    Me.Text = logo1 & Format(Recores / countPhoto, "##.#%") & "扫描/" & Recores & "/" & countPhoto & "/有图片/" & photoCount & "/需上传" & Recores1 & "/跳过" & Me.upload_skip
                                Catch ex As Exception

                                End Try
                                ' DoEvents lets the window repaint and handle clicks during the
                                ' long loop, so the title and any button click take effect
                                ' mid-scan.
                                Application.DoEvents()
                                Percent = 0
                            Else
                                Percent += 1
                            End If
                        End If

                        Dim barcodephoto2 As String = Me.BarCodeLabel1.Text.Replace("/", "-").Replace("\", "-") & ".jpg"

                        ' The comparison key defaults to the Picture value itself; in local-image
                        ' mode it becomes the MD5 of the file found on disk, looked up first under
                        ' the photoszie name and then under the photoMD5 name.
                        Dim buy As String = path
                        Dim chk = ""
                        If My.Settings.ProductNoInportImage Or ClassDDNS.云检查() Then
                            Dim sPath2 As String = picpath & photoszie & ".jpg"
                            Dim sPath3 As String = picpath & photoMD5 & ".jpg"


                            If System.IO.File.Exists(sPath2) Then
                                chk = sPath2
                                photoMD5FormCloud = GetFileMd5Hash(chk)
                            ElseIf System.IO.File.Exists(sPath3) Then
                                chk = sPath3
                                photoMD5FormCloud = GetFileMd5Hash(chk)
                            Else
                                photoMD5FormCloud = "本地图片不存在"
                            End If
                            buy = photoMD5FormCloud
                        End If
                        ' A missing local file leaves the row out of the comparison entirely.
                        If photoMD5FormCloud <> "本地图片不存在" Then

                            ' IndexOf is a plain substring search over the whole downloaded list,
                            ' so a key that appears anywhere in it counts as cached.
                            Dim fileNameInDB As Integer = result.IndexOf(buy)

                            If fileNameInDB = -1 Then

                                '增量传上去
                                Try
                                    ' Misses are passed to Mythreadrun as an array. It holds the
                                    ' local file path (empty unless local mode found one), the
                                    ' Picture value, the status text, ProductID, photoMD5,
                                    ' photoszie and a final Nothing slot. Its errors are ignored.
                                    Mythreadrun({chk, path, result2, ProductID, photoMD5, photoszie, Nothing})

                                Catch ex As Exception

                                End Try

                            Else
                                result2 = "已缓存"
                                upload_skip += 1

                            End If
                        End If

                        ' The second photo comes from the Photo value, taken as a path relative to
                        ' picpath. If that value is empty, it comes from the 2ndPhoto subfolder,
                        ' named after photoMD5 with slashes turned into dashes.
                        If UserCode = "" Then
                            UserCode = "2ndPhoto\" & photoMD5.Replace("/", "-").Replace("\", "-") & ".jpg"

                        End If
                        UserCode = picpath & UserCode

                        If System.IO.File.Exists(UserCode) Then
                            ' The copy is staged as "<name>-2.jpg", overwriting any earlier copy,
                            ' and counts toward the files needing upload.
                            Dim newpath As String = ftpPath & "\" & photoMD5.Replace("/", "-").Replace("\", "-") & "-2.jpg"

                            System.IO.File.Copy(UserCode, newpath, True)

                            result2 = "需要上传"
                            Recores1 += 1
                        End If
                    End While
                    ConMysql.Close()
                    ConMysql.Dispose()
                    End Using
                    全局调试.Log("对比E2 耗时" & watch.Elapsed.Minutes & "分" & watch.Elapsed.Seconds & "秒" & vbCrLf & vbCrLf, "", 0)
                    If builderScanfile IsNot Nothing Then

                        ' The statements gathered in the shared builder during this scan are sent
                        ' as one batch.
                        SQL_quiry1(builderScanfile.ToString, False, False)
                    End If

                    全局调试.Log(Now.ToLongTimeString() & "线程执行完毕!", "", 0)
                    Try
                        _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 对比E2 耗时 :" & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)

                    Catch ex As Exception

                    End Try

                    Me.Text = "检查云端文件完毕"

                    Try
                        _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 检查云端文件完毕。" & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)

                    Catch ex As Exception

                    End Try
                    ' Leaving here stops the grid-based scan from also running after a completed
                    ' streaming pass.
                    Exit Sub
                End If
            Catch ex As Exception

            End Try


            ' The loop runs from 0 to the count minus 1, one pass per record shown by the
            ' navigator. A count of 0 makes Maximum -1, which ProgressBar rejects with an
            ' exception that ends in the outer message box.
            ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text) - 1

            If My.Settings.ProductNoInportImage Or ClassDDNS.云检查() Then
                ToolStripStatusLabel6.Text = "使用本地图片"
            End If


            For i As Integer = 0 To ProgressBar1.Maximum
                ' An empty QProductName cell marks a row without a picture; the row is labelled
                ' and skipped.
                If Me.ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString = "" Then
                    Me.ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "无图片"
                    Continue For
                End If
                photoCount += 1
                '比对
                If My.Settings.ProgressBarStep <> 0 Then
                    ' Uses the same refresh throttle as the streaming path, with the row index in
                    ' place of a record count.
                    If Percent = My.Settings.ProgressBarStep Then
                        ProgressBar1.Value = i
                        Dim logo1 = ""
                        Try
                            Dim sync11 As Integer = Math.Round(i / ProgressBar1.Maximum * 100)

                            Select Case sync11
                                Case < 25
                                    logo1 = "|▁| "
                                Case < 50
                                    logo1 = "|▃| "
                                Case < 75
                                    logo1 = "|▅| "
                                Case < 90
                                    logo1 = "|▇| "
                                Case Else
                                    logo1 = "|▇| "
                            End Select

                        Catch ex As Exception

                        End Try
                        Me.Text = logo1 & Format(i / ProgressBar1.Maximum, "##%") & "扫描II/有图片/" & photoCount & "/需上传" & Recores1 & "/跳过" & Me.upload_skip

                        Application.DoEvents()
                        Percent = 0
                    Else
                        Percent += 1
                    End If
                End If

                Dim UserCode As String = Me.ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value.ToString()
                Dim barcode As String = Me.ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value.ToString
                Dim BarCodeText As String = Me.ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value.ToString
                ' Cell values are read through implicit conversions. In this loop QProductName is
                ' treated as the stored picture hash: it is compared, used in the lookup key and
                ' possibly rewritten.
                Dim photoMD5FormCloud As String = Me.ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value
                Dim photoMD5FromDB As String = Me.ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value
                Dim ProductID As String = Me.ProductsRemoteDataGridView.Rows(i).Cells("ProductID1").Value
                Dim barcodephoto2 As String = barcode.Replace("/", "-").Replace("\", "-") & ".jpg"
                ' The lookup key is the separator followed by the stored hash, which matches the
                ' hash half of a "name<split>hash" entry in the list.
                Dim bufMD5byFile = "<split>" & BarCodeText
                Dim sPath1 As String = ""
                ' In local-image mode the file is looked up under picpath, first as UserCode.jpg
                ' and then as barcode.jpg, and its MD5 replaces the stored hash in the key.
                If My.Settings.ProductNoInportImage Or ClassDDNS.云检查() Then
                    Dim sPath2 As String = picpath & UserCode & ".jpg"
                    Dim sPath3 As String = picpath & barcode & ".jpg"

                    If System.IO.File.Exists(sPath2) Then
                        sPath1 = sPath2
                        photoMD5FormCloud = GetFileMd5Hash(sPath1)
                    ElseIf System.IO.File.Exists(sPath3) Then
                        sPath1 = sPath3
                        photoMD5FormCloud = GetFileMd5Hash(sPath1)
                    Else
                        photoMD5FormCloud = "本地图片不存在"
                    End If

                    bufMD5byFile = "<split>" & photoMD5FormCloud
                End If

                If photoMD5FormCloud <> "本地图片不存在" Then

                    Dim fileNameInDB As Integer = result.IndexOf(bufMD5byFile)

                    If fileNameInDB = -1 Then
                        ' ImageLength is a String holding a number and is compared with 0 through
                        ' implicit conversion. It starts as the local path length, so a found file
                        ' makes it positive without querying the database.
                        Dim ImageLength As String = sPath1.Length
                        If My.Settings.ProductNoInportImage Or ClassDDNS.云检查() Then
                        Else

                        End If


                        ' With no local file and SyncSkipDBphoto set, the stored hash length
                        ' stands in for the Image size; a 32-character hash gives 32, so the image
                        ' is still extracted. Otherwise DATALENGTH decides, and an empty reply
                        ' counts as 0.
                        If ImageLength = 0 And My.Settings.SyncSkipDBphoto Then
                            ImageLength = BarCodeText.Length
                        ElseIf ImageLength = 0 Then
                            ImageLength = SQL_quiry1("SELECT DATALENGTH([Image]) as ImageLength  FROM Products where  ProductID=" & Me.ProductsRemoteDataGridView.Rows(i).Cells("ProductID1").Value, True, False)
                        End If
                        If ImageLength = "" Then
                            ImageLength = 0
                        End If

                        If ImageLength > 0 Then
                            '获取数据库最新图片
                            Me.ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = If(sPath1.Length > 0, "数据库有图片", "时间戳")
                            Try

                                ' The image is staged under the barcode name with slashes replaced
                                ' by dashes and is renamed to its MD5 further down.
                                Dim pathn As String = ftpPath & "\" & barcode.Replace("/", "-").Replace("\", "-") & ".jpg"
                                If sPath1.Length > 0 Then
                                    System.IO.File.Copy(sPath1, pathn, True)
                                Else
                                    ' Without a local file the Image bytes are decoded and saved
                                    ' again as JPEG, so the staged file's hash is that of the
                                    ' re-encoded image, not of the stored bytes.
                                    Dim buf As Object = SQL_quiryIMG(ProductID)
                                    If buf IsNot Nothing Then
                                        Dim buf2 As Byte() = CType(buf, Byte())
                                        Using ms As New System.IO.MemoryStream(buf2, True)
                                            Using img As Image = Image.FromStream(ms)
                                                img.Save(pathn, System.Drawing.Imaging.ImageFormat.Jpeg)
                                            End Using
                                        End Using
                                    End If
                                    ' The staged file's hash becomes the row's picture hash when
                                    ' the stored one is missing or differs. A stored value longer
                                    ' than 20 characters that does not match is cleared. An empty
                                    ' value queues an UPDATE of Picture and Timestamp keyed by
                                    ' BarCode, with single quotes doubled.
                                    Dim md5 = GetFileMd5Hash(pathn)

                                    Try
                                        If BarCodeText.Length > 20 And md5 <> BarCodeText Then
                                            BarCodeText = ""

                                        End If

                                        If BarCodeText.Length = 0 Then
                                            builderScanfile.Append("UPDATE Products  SET Picture = N'" & md5 & "',Timestamp='" & Now.Ticks & "' WHERE BarCode = N'" & barcode.Replace("'", "''") & "'; ")
                                            BarCodeText = md5
                                        End If
                                    Catch ex As Exception

                                    End Try

                                End If

                                '比对
                                Try
                                    ' Re-check uses the row's file name, the separator and the
                                    ' fresh hash.
                                    Dim bufMD5byFile2 = barcodephoto2 & "<split>" & GetFileMd5Hash(pathn)
                                    fileNameInDB = result.IndexOf(bufMD5byFile2)

                                    ' A hit means the list already has this name and hash, so the
                                    ' staged copy is renamed with ".isOldFile" appended and
                                    ' counted as skipped. A miss counts as pending, and in local
                                    ' mode the file is also passed to SaveDB with UserCode.
                                    If fileNameInDB <> -1 Then
                                        My.Computer.FileSystem.MoveFile(pathn, pathn & ".isOldFile", True)
                                        photoMD5FromDB = "复查已缓存"
                                        upload_skip += 1
                                    Else

                                        photoMD5FromDB = "需要上传"
                                        If sPath1.Length > 0 Then
                                            SaveDB(sPath1, UserCode, True, False)
                                        End If

                                        Recores1 += 1
                                    End If

                                Catch ex As Exception
                                End Try
                                '改名md5
                                Try
                                    ' Staged files are renamed to "<md5>.jpg", so identical images
                                    ' from different products collapse into one file: if that name
                                    ' already exists, the new copy is deleted. Any error here,
                                    ' including one for a file already moved aside above, is
                                    ' swallowed.
                                    Dim newpath As String = GetFileMd5Hash(pathn) & ".jpg"

                                    If System.IO.File.Exists(ftpPath & "\" & newpath) Then
                                        System.IO.File.Delete(pathn)

                                    Else
                                        My.Computer.FileSystem.RenameFile(pathn, newpath)
                                    End If

                                Catch ex As Exception

                                End Try

                            Catch ex As Exception
                                ' An error while extracting the image is written into the row's
                                ' status instead of stopping the loop.
                                photoMD5FromDB = "数据库有图片.ERR: " & ex.Message
                            End Try
                        Else
                            photoMD5FromDB = "数据库无图片"

                        End If
                    Else
                        If result.Length > 1000 Then
                            Dim d = result.Replace(bufMD5byFile, "")
                        End If

                        ' When the key is found, the row is marked cached without touching the
                        ' file system.
                        photoMD5FromDB = "已缓存"
                        upload_skip += 1
                    End If
                End If
                ' The hash, the status and any newly computed hash are written back to the row, so
                ' the grid shows the result of this scan.
                Me.ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = photoMD5FormCloud
                Me.ProductsRemoteDataGridView.Rows(i).Cells("ColumnDBPic").Value = photoMD5FromDB
                Me.ProductsRemoteDataGridView.Rows(i).Cells("QProductName").Value = BarCodeText

                ' The loop also stops when the navigator's position text equals its count text;
                ' the navigator is not moved inside this loop.
                If Me.BindingNavigatorCountItem.Text = Me.BindingNavigatorPositionItem.Text Then

                    Exit For
                End If
            Next
            全局调试.Log("对比E2 耗时" & watch.Elapsed.Minutes & "分" & watch.Elapsed.Seconds & "秒" & vbCrLf & vbCrLf, "", 0)



            Try
                _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 对比E2 耗时 :" & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)

            Catch ex As Exception

            End Try

            ' The UPDATE statements queued for missing or mismatched picture hashes run as one
            ' batch after all rows are checked.
            If builderScanfile IsNot Nothing Then

                SQL_quiry1(builderScanfile.ToString, False, False)
            End If
            Me.Text = "检查云端文件完毕"

            Try
                _log.sale(0, $"--------------{PCNameAndUid()}[同步系统] 检查云端文件完毕。" & watch.Elapsed.Minutes & ":" & watch.Elapsed.Seconds & "分钟", 9999)

            Catch ex As Exception

            End Try
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub


End Class
End Namespace
