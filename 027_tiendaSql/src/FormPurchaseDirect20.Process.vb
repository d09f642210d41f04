' Runs a bulk add of the products listed in the entry grid, stores each product's picture, and
' then posts the lines as stock. 执行添加 refuses to start during an open cell edit, scales the images
' in batch, calls Process, and afterwards shows any errors that were collected. Process walks
' dataService._itemList in step with the grid rows through a shared index j. Each item is added,
' then its JPEG, found by PhotoPath, user code or barcode, is written into its Products row. If
' PidCount is above zero after the loop, the lines become a sale order, direct UnitsInStock
' updates or a purchase document, chosen by the check boxes and settings.
Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20
    Inherits Form


    ''' <summary>
    ''' Entry point for the add. step1 starts at 1 and stop1 is cleared, so an earlier stop request
    ''' does not end this run at once.
    ''' </summary>
    Friend Sub 执行添加()
        noAskRepeat = False
        step1 = 1
        stop1 = False
        ' An open cell edit blocks the run, so nothing is scaled or added.
        If EditIng Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Por favor,finalizar de la entrada de datos", vbInformation, msg_1)
            Else
                MsgBox("请完成数据输入", vbInformation, msg_1)
            End If
            Exit Sub
        End If
        ButtonStop.Visible = True
        buttonStop1.Enabled = False
        ScaleImageBatch()
        Process()
        ' Errors gathered during the run go to the error window, and the builder is replaced so
        ' the next run starts empty.
        If ErrsBuilder.ToString.Length > 0 Then
            FormErr.Show()
            FormErr.RichTextBox1.Text = ErrsBuilder.ToString
            ErrsBuilder = New Text.StringBuilder
        End If
        If CheckBoxR1.Checked Then
            FormCategories.Activate()
            FormCategories.Show()
        End If
    End Sub

    Private Sub Process()
        Dim i As String
        Dim j As Integer
        ' A grid with one row or none counts as empty and returns before any state below is reset.
        If dgv录入.RowCount = 1 Or dgv录入.RowCount = 0 Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Lista vaviar，fin de importar．", MsgBoxStyle.Information, "importar")
            Else
                MsgBox("目前列表为空，终止．", MsgBoxStyle.Information, "处理提示")
            End If
            Exit Sub
        End If
        If dgv录入.RowCount > 20000 Then CheckBox4.Checked = True
        watch.Reset()
        watch.Start()
        ' Each array gets one slot per grid row, since the upper bound is RowCount - 1. PidCount,
        ' reset below, is how many of them the stock step reads.
        ReDim PidI(dgv录入.RowCount - 1)
        ReDim PidC(dgv录入.RowCount - 1)
        ReDim PidJSON(dgv录入.RowCount - 1)
        procceing = True
        PidCount = 0
        ProgressBar1.Visible = True
        ' The maximum matches j, which runs from 0 to RowCount - 1.
        ProgressBar1.Maximum = dgv录入.RowCount - 1
        real_Recores = 0
        Add_Recores = 0
        Update_Recores = 0
        delimiter = CRLF2
        allupdate = False
        AllStone = False
        isLive = ""
        Try
            i = ""
            For Each item1 In dataService._itemList
                step1 += 1
                ' step1 is raised before this test and reset to 0, so with ProgressBarStep = 10 the
                ' refresh fires every 10 items. A setting below 1 never matches, so the label is
                ' never refreshed.
                If step1 = My.Settings.ProgressBarStep Then
                    ProgressBar1.Value = j
                    If My.Settings.Language = "es-ES" Then
                        ' With j = 49 and 200 rows the label reads 50/200 and 25 %. CInt rounds
                        ' the percentage to a whole number.
                        LabelMsg.Text = (j + 1) & "/" & dgv录入.RowCount & " Hecho " & CInt((j + 1) / dgv录入.RowCount * 100) & " %"
                    Else
                        LabelMsg.Text = "添加 总记录" & dgv录入.RowCount & "中的第" & (j + 1) & "条,完成度" & CInt((j + 1) / dgv录入.RowCount * 100) & " %  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟"
                    End If

                    Application.DoEvents()
                    step1 = 0
                End If

                添加商品New(item1)

                ' j is the grid row for the current item, so the item list and the grid rows are
                ' taken to be in the same order.
                With dgv录入.Rows.Item(j).Cells
                    Try
                        Dim isup = False
                        ' Images are skipped when the setting is on or the cloud check returns
                        ' true, unless the row names its own PhotoPath below.
                        If My.Settings.ProductNoInportImage Or ClassDDNS.云检查() Then
                            isup = True
                        End If
                        Dim ProPath As String = picpath & .Item("UserCode").Value & ".jpg"
                        Try
                            ' A missing PhotoPath value becomes an empty string so the length test
                            ' works, and any failure here also clears the cell.
                            If .Item("PhotoPath").Value Is Nothing Then .Item("PhotoPath").Value = ""
                            If Not .Item("PhotoPath").Value.ToString.Length = 0 Then
                                isup = False
                                ProPath = picpath & .Item("PhotoPath").Value.ToString
                            End If
                        Catch ex As Exception
                            .Item("PhotoPath").Value = ""
                        End Try
                        ' Exit Try leaves only this row's image step, and the loop goes on with j
                        ' += 1.
                        If isup Then Exit Try

                        Dim ProPathBar As String = picpath & .Item("BarCode").Value & ".jpg"
                        Dim FileExistPic = System.IO.File.Exists(ProPath)
                        Dim Md5Pic = "xxx"
                        ' The PhotoPath or UserCode file is tried first, then the file named after
                        ' the barcode.
                        If FileExistPic Then
                        ElseIf System.IO.File.Exists(ProPathBar) Then
                            FileExistPic = True
                            ProPath = ProPathBar
                        Else
                            FileExistPic = False
                        End If
                        If FileExistPic Then
                            Md5Pic = DORVOLIO.Tools.GetFileMd5Hash(ProPath)
                            PicturePictureBox.Visible = True
                            ' FileShare.Delete lets the file be deleted while it is open. The
                            ' Finally below closes it on every way out of this Try.
                            Dim myFile As New IO.FileStream(ProPath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                            Try
                                Dim oldImage = PicturePictureBox.Image
                                Using srcImage = System.Drawing.Image.FromStream(myFile)
                                    ' The image is copied into a new Bitmap so the picture box no
                                    ' longer needs the stream, and the previous image is disposed
                                    ' after the swap.
                                    PicturePictureBox.Image = New System.Drawing.Bitmap(srcImage)
                                End Using
                                If oldImage IsNot Nothing Then oldImage.Dispose()
                                Dim mstream As New System.IO.MemoryStream
                                ' Saving is tried up to three times, 500 ms apart. A third failure
                                ' drops to the Catch below, and this row's image is not written.
                                Try
                                    PicturePictureBox.Image.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                                Catch ex As Exception
                                    Try
                                        Threading.Thread.Sleep(500)
                                        PicturePictureBox.Image.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)

                                    Catch ex1 As Exception
                                        Threading.Thread.Sleep(500)
                                        PicturePictureBox.Image.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)

                                    End Try

                                End Try

                                mstream.Flush()
                                Dim arrImage() As Byte = mstream.ToArray()
                                If arrImage.Length = 0 Then
                                    Exit Sub
                                End If
                                Try
                                    Using con41 As SqlClient.SqlConnection = New SqlClient.SqlConnection(ConPublic.ConnectionString)
                                    ' An open failure is passed on here, and its message goes
                                    ' to the window title.
                                    Try
                                        con41.Open()
                                    Catch ex As Exception
                                        Throw
                                    End Try
                                    Dim time_1 = CStr(Now.Ticks)
                                    Dim str1 As New SqlClient.SqlCommand With {
                                        .Connection = con41,
                                        .CommandTimeout = 600000,
                                        .CommandText = "UPDATE Products  SET Image =  @bytes , Picture = @picture,Timestamp=@timestamp WHERE UserCode = @usercode "}
                                    ' The JPEG bytes, their MD5 hash and a Now.Ticks stamp go to
                                    ' the row whose UserCode matches. Adding "" turns a missing
                                    ' code into an empty string.
                                    str1.Parameters.Add("@bytes", SqlDbType.Binary).Value = arrImage
                                    str1.Parameters.AddWithValue("@picture", Md5Pic)
                                    str1.Parameters.AddWithValue("@timestamp", time_1)
                                    str1.Parameters.AddWithValue("@usercode", CStr(.Item("UserCode").Value & ""))
                                    ' ExecuteScalar runs the UPDATE, and its result is not read.
                                    str1.ExecuteScalar()
                                    con41.Close()
                                    End Using
                                Catch ex As Exception
                                    Me.Text = "商品[带图片]   " & UserCodeLabel1.Text & " 更新出错Ex3：" & ex.Message
                                End Try
                            Catch ex As Exception
                            Finally
                                myFile.Close()
                                myFile.Dispose()
                            End Try
                        End If
                    Catch ex As Exception
                        ' Any other failure in this row's image step is shown, and the loop moves
                        ' on to the next item.
                        MsgBox(ex.Message)
                    End Try
                End With
                j += 1
                ' stop1 is read only after an item has been fully handled, so a stop takes effect
                ' between items.
                If stop1 Then
                    Exit For
                End If
            Next
            watch.Stop()
            If My.Settings.Language = "es-ES" Then
                ' j is the number of items the loop went through.
                LabelMsg.Text = "Process  Finido。" & Chr(13) & Chr(10) & " Hecho /" & j & " records.  Duración: " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟"
            Else
                LabelMsg.Text = "添加处理 完成。" & Chr(13) & Chr(10) & "成功处理/" & j & "条记录。  处理时间: " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟"
            End If
        Catch ex As Exception
            ' A failure outside the per-row handlers ends the loop, but the steps after this Try
            ' still run.
            If My.Settings.Language = "es-ES" Then
                MsgBox("Error")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
            ProgressBar1.Visible = False
        End Try
        ProgressBar1.Visible = False
        ' The supplier chosen in the box, else the rows' (the last row's, as the add stored it).
        SupplierInfoID = If(SupplierIDComboBox.SelectedValue, AddProduct_Suppelier)
        procceing = False
        ButtonStop.Visible = False
        buttonStop1.Enabled = False
        ' Nothing is posted unless PidCount rose during the loop.
        If PidCount = 0 Then Exit Sub
        Dim ToSale = CheckBoxSale.Checked
        If Not CheckBoxNoAddStock.Checked Then
            Try
                If ToSale Then
                    ' With CheckBoxSale ticked the lines go out as a quick-entry sale order, and
                    ' no stock step below runs.
                    ClassOrders.NewExport2Orders("快速录入-销售", "快速录入-销售", False, CID, True, Nothing)
                Else
                    ' Both settings must be on to overwrite UnitsInStock directly. Otherwise a
                    ' purchase document is made and passed to Purchase_Stock_CalcNew with "ADD".
                    If My.Settings.PucharseDirectUpdateStock And My.Settings.StockEdit Then
                        Try
                            Dim KSql As New Text.StringBuilder
                            For i1 = 0 To PidCount - 1
                                Try
                                    If Not PidI(i1) Is Nothing Then
                                        ' Each statement begins with "; " so the batch is a single
                                        ' multi-statement string. Quotes in the barcode are
                                        ' doubled, so 12'3 becomes N'12''3', and PidC goes in
                                        ' unquoted.
                                        KSql.Append("; UPDATE Products SET [UnitsInStock] =" & PidC(i1) & " where  Barcode=N'" & Replace(PidI(i1), "'", "''") & "'")
                                    End If
                                    ' Once the text passes 50000 characters it is sent and a new
                                    ' batch is begun. The call after the loop sends whatever
                                    ' remains.
                                    If KSql.Length > 50000 Then
                                        Application.DoEvents()
                                        SQL_quiry1(KSql.ToString, False, False)
                                        KSql = New Text.StringBuilder
                                    End If
                                Catch ex As Exception
                                End Try
                            Next
                            SQL_quiry1(KSql.ToString, False, False)
                            MsgBox("直接修改库存完毕")
                        Catch ex As Exception
                            MsgBox("直接修改库存步骤有错误：" & Chr(13) & Chr(10) & ex.Message)
                        End Try
                    Else
                        ClassPurchase.Purchase_Stock_CalcNew(ClassPurchase.NewExport2Pucherse("快速录入-进货", "快速录入-进货", False, Nothing), "ADD")
                    End If
                End If
                ' Sent on: the next purchase does not take the lines again.
                PidCount = 0
            Catch ex As Exception
                ' A failure in any branch skips the reset of PidCount, so those lines stay
                ' counted.
                MsgBox("发送单据步骤有错误：" & Chr(13) & Chr(10) & ex.Message)
            End Try
        End If
        ' The preview is hidden whether or not a stock step ran.
        PicturePictureBox.Visible = False
    End Sub



End Class
End Namespace
