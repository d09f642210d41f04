' Pushes store settings and pictures out to the sync area and links home-screen rows to catalog
' records. syncConfig gathers stored settings and form fields into key;value lines, writes them to
' config.txt under ftpPath and uploads that file as sync/config.txt. Clicking column 5 of the home
' grid opens a category, supplier or product picker chosen by the row's ID range; the choice is
' written to the home table, and for products the name and picture can be copied too. The loading
' background picked with ButtonSetIPhoneBG is saved to the loadingbg path, and syncCatalogPhoto
' later uploads it with the iPad variant on a worker thread.
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Data.SqlClient

Namespace tienda_Sql
Partial Public Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

#Region "产品图片同步"

    ''' <summary>
    ''' Builds config.txt as CRLF-separated key;value lines and uploads it. Each stored setting is
    ''' read in its own Try, so a missing or unconvertible value leaves the default from the Dim
    ''' lines, and a reading of "XXXX" also keeps the default.
    ''' </summary>
    Private Sub syncConfig()
        Dim about As String
        Dim isAuthDel As Boolean = False
        Dim content As String
        Dim isSyncClientWithEMpID As Boolean = False
        Dim BaleVolume As String = "0.24"
        Try
            content = ModuleMain.GetSettings("AuthDel", "TransString")
            ' CType accepts "True"/"False" text, so "False" gives False; text such as "yes"
            ' throws, and isAuthDel stays False.
            If content <> "XXXX" Then isAuthDel = CType(content, Boolean)

        Catch ex As Exception

        End Try


        Try
            content = ModuleMain.GetSettings("isSyncClientWithEMpID", "TransString")
            If content <> "XXXX" Then isSyncClientWithEMpID = CType(content, Boolean)

        Catch ex As Exception

        End Try

        Try

            content = ModuleMain.GetSettings("BaleVolume", "TransString")
            If content <> "XXXX" Then BaleVolume = content

        Catch ex As Exception

        End Try
        ' The first key is written as True on every run. Booleans become "True" or "False" text,
        ' so with the defaults the file starts "productPhotoSyncNameMd5;True" followed by
        ' "AuthDel;False".
        content = "productPhotoSyncNameMd5;True" & vbCrLf & "AuthDel;" & CType(isAuthDel, String) & vbCrLf & "isSyncClientWithEMpID;" & CType(isSyncClientWithEMpID, String) & vbCrLf & "BaleVolume;" & BaleVolume & vbCrLf & "JxEmpSetPW;" & DianHuoJxEmpSetPW.Text & vbCrLf & "IndexNewCount;" & TextBoxIndexNewCount.Text & vbCrLf & "VerticalIndustry;" & CType(CheckBoxVerticalIndustry.Checked, String)
        ' Each of the ten freight fields that is not numeric is reset to 0 on the form before it
        ' is written, so config.txt carries a number for each of them; TextBoxYunS is written as
        ' typed.
        If Not IsNumeric(TextBoxYunA0.Text) Then
            TextBoxYunA0.Text = 0
        End If


        If Not IsNumeric(TextBoxYunA01.Text) Then
            TextBoxYunA01.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA1.Text) Then
            TextBoxYunA1.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA11.Text) Then
            TextBoxYunA11.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA2.Text) Then
            TextBoxYunA2.Text = 0
        End If

        If Not IsNumeric(TextBoxYunA21.Text) Then
            TextBoxYunA21.Text = 0
        End If
        If Not IsNumeric(TextBoxYunA3.Text) Then
            TextBoxYunA3.Text = 0
        End If

        If Not IsNumeric(TextBoxYunA31.Text) Then
            TextBoxYunA31.Text = 0
        End If

        If Not IsNumeric(TextBoxYunS0.Text) Then
            TextBoxYunS0.Text = 0
        End If

        If Not IsNumeric(TextBoxYunS01.Text) Then
            TextBoxYunS01.Text = 0
        End If
        ' Pairs go threshold first, then its freight value, matching how LinkLabel5 reads them:
        ' TextBoxYunAn is the amount bound and TextBoxYunAn1 the freight shown for it.
        content = content & vbCrLf & "TextBoxYunA0;" & TextBoxYunA0.Text & vbCrLf & "TextBoxYunA01;" & TextBoxYunA01.Text

        content = content & vbCrLf & "TextBoxYunA1;" & TextBoxYunA1.Text & vbCrLf & "TextBoxYunA11;" & TextBoxYunA11.Text
        content = content & vbCrLf & "TextBoxYunA2;" & TextBoxYunA2.Text & vbCrLf & "TextBoxYunA21;" & TextBoxYunA21.Text
        content = content & vbCrLf & "TextBoxYunA3;" & TextBoxYunA3.Text & vbCrLf & "TextBoxYunA31;" & TextBoxYunA31.Text
        content = content & vbCrLf & "TextBoxYunS0;" & TextBoxYunS0.Text & vbCrLf & "TextBoxYunS01;" & TextBoxYunS01.Text

        content = content & vbCrLf & "TextBoxYunS;" & TextBoxYunS.Text
        ' Turns line breaks into a literal "/n" so the text stays on one line of the file. vbCrLf is
        ' replaced before vbCr and vbLf, so a CRLF becomes one marker: "a" & vbCrLf & "b" gives
        ' "a/nb".
        about = TextBoxAbout.Text.Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n")
        content = content & vbCrLf & "about;" & about
        'SyncPollInterval
        content = content & vbCrLf & "SyncPollInterval;" & My.Settings.dhSyncPollInterval
        content = content & vbCrLf & "DianHuoPublicShow;" & My.Settings.DianHuoPublicShow
        content = content & vbCrLf & "DianHuoEmpID;" & My.Settings.DianHuoEmpID
        content = content & vbCrLf & "DianHuotextWebEmailAddress;" & My.Settings.DianHuotextWebEmailAddress
        content = content & vbCrLf & "DianHuoFtpOrder;" & My.Settings.DianHuoFtpOrder


        ' Ticks change between runs, so the content differs each time even when no setting
        ' changed.
        content = content & vbCrLf & "timestamp;" & Now.Ticks  'timestamp
        If Not My.Computer.FileSystem.DirectoryExists(Me.ftpPath) Then
            My.Computer.FileSystem.CreateDirectory(Me.ftpPath)
        End If
        ' The file is emptied first, then rewritten until reading it back returns text equal to
        ' content.
        My.Computer.FileSystem.WriteAllText(Me.ftpPath & "\" & "config.txt", "", False)
        While My.Computer.FileSystem.ReadAllText(Me.ftpPath & "\" & "config.txt") <> content
            My.Computer.FileSystem.WriteAllText(Me.ftpPath & "\" & "config.txt", content, False)
        End While

        ' Upload's result is converted with CBool. A False result shows the cancel-or-error
        ' notice, but the local config.txt stays written.
        If Not CBool(ModuleMain.Upload("sync/config.txt", Me.ftpPath & "\config.txt", True)) Then
            MsgBox("用户取消或者出现错误！", vbInformation, "提示")
        End If
    End Sub

    ''' <summary>
    ''' Only clicks in column 5 act. The home row's ID chooses the picker: 2–9 category, 11–14 and
    ''' 16–23 product, 25–30 supplier. IDs 10, 15 and 24, and any ID outside 2–30, do nothing. For
    ''' example, ID 12 goes to updatePicHomeFromProductInfo.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim getHomeId As Integer
        Dim crow As Integer
        Dim tmpProperty As String
        If e.ColumnIndex = 5 Then 'Copy to Products
            getHomeId = DataGridView1.CurrentRow.Cells("ColumnID").Value
            crow = DataGridView1.CurrentRow.Index

            Select Case getHomeId
                Case 2 To 9  '商品目录
                    Try
                        If FormSelectCategory.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                            tmpProperty = CType(FormSelectCategory.CategoryIDComboBox.SelectedValue, String)
                            ' The picked ID goes both into the grid cell and into home.ProductID.
                            ' Single quotes are doubled for the SQL literal, so a'b is sent as
                            ' 'a''b'.
                            DataGridView1.CurrentRow.Cells("ProductIDDataGridViewTextBoxColumn").Value = tmpProperty
                            ModuleMain.SQL_quiry1("UPDATE   home  SET ProductID ='" &
                                                  Replace(tmpProperty, "'", "''") & "' where ID=" & getHomeId, False)
                            ' The picker is disposed only after a Yes; other results leave the
                            ' form instance as it is.
                            FormSelectCategory.Dispose()
                        End If

                    Catch ex As Exception
                    End Try


                Case 11 To 14 '设置照片
                    Try
                        updatePicHomeFromProductInfo(getHomeId, crow)

                    Catch ex As Exception
                    End Try

                Case 16 To 23 ' 商品
                    Try
                        updatePicHomeFromProductInfo(getHomeId, crow)
                    Catch ex As Exception
                    End Try

                Case 25 To 30 '供货商
                    Try
                        If FormSelectSupplier.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                            tmpProperty = CType(FormSelectSupplier.SupplierIDComboBox.SelectedValue, String)
                            DataGridView1.CurrentRow.Cells("ProductIDDataGridViewTextBoxColumn").Value = tmpProperty
                            ModuleMain.SQL_quiry1("UPDATE   home  SET ProductID ='" &
                                                  Replace(tmpProperty, "'", "''") & "' where ID=" & getHomeId, False)
                            FormSelectSupplier.Dispose()
                        End If

                    Catch ex As Exception
                    End Try


            End Select
        End If
    End Sub


    ''' <summary>
    ''' Opens FormProduct in "home" format. On Yes it copies the selected product's BarCode, not its
    ''' ProductID, into home.ProductID, and it can also copy the product's name and picture.
    ''' ProductsID is kept only to look up the Products image. crow is the grid row index, used for
    ''' the Description file name and for the picture cell. refresh_home reloads the grid at the
    ''' end.
    ''' </summary>
    Private Sub updatePicHomeFromProductInfo(id As Integer, crow As Integer)
        Dim getProductsImage As String
        Dim ProductsID As String
        Try
            ' Closing first keeps the default instance from being visible, since ShowDialog throws
            ' on a form that is already shown.
            FormProduct.Close()
            ModuleMain.FormProduct_Orders_Format = "home"
            If FormProduct.ShowDialog() = Windows.Forms.DialogResult.Yes Then 'default 0
                Dim content As String
                content = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells("BarCode").Value.ToString
                ProductsID = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells("ProductID").Value.ToString
                DataGridView1.CurrentRow.Cells("ProductIDDataGridViewTextBoxColumn").Value =
                    content
                ' An empty Name1 (DBNull or Nothing) is filled from ProductName without asking. A
                ' filled Name1 is replaced only if the user answers Yes.
                If IsDBNull(DataGridView1.CurrentRow.Cells("Name1").Value) OrElse DataGridView1.CurrentRow.Cells("Name1").Value = Nothing Then
                    Dim content1 As String
                    content1 = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells("ProductName").Value.ToString
                    DataGridView1.CurrentRow.Cells("Name1").Value =
                    content1
                    ModuleMain.SQL_quiry1("UPDATE   home  SET Name ='" & Replace(content1, "'", "''") & "' where ID=" & id, False)
                Else
                    If MsgBox("使用商品名称吗？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        Dim content1 As String
                        content1 = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells("ProductName").Value.ToString
                        DataGridView1.CurrentRow.Cells("Name1").Value =
                            content1

                        ModuleMain.SQL_quiry1("UPDATE   home  SET Name ='" & Replace(content1, "'", "''") & "' where ID=" & id, False)
                    End If
                End If
                ' FormProduct is disposed right after this, so every read from its grid has to
                ' happen above this point.
                ModuleMain.SQL_quiry1("UPDATE   home  SET ProductID ='" & Replace(content, "'", "''") & "' where ID=" & id, False)
                FormProduct.Dispose()

                ' DATALENGTH gives the stored image size in bytes. An empty result is treated as
                ' 0, so only a product with a non-empty image offers the copy: "0" or "" skips it,
                ' "2048" asks.
                getProductsImage = ModuleMain.SQL_quiry1("SELECT DATALENGTH([Image]) as ImageLength  FROM Products where  ProductID=" & ProductsID, True)
                If getProductsImage = "" Then getProductsImage = 0
                If getProductsImage > 0 Then
                    If MsgBox("使用商品图片吗？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        Dim resultPIC As Object = (ModuleMain.SQL_quiryIMG(ProductsID))
                        If resultPIC IsNot Nothing Then

                            Try
                                Dim strCategoryLogo As String

                                ' Reads Description from the clicked grid row.
                                strCategoryLogo = ModuleMain.AppPath & "\" & "Bakup\Photo\home" & "\" & DataGridView1.Rows(crow).Cells("Description").Value.ToString
                                Dim picture As Byte()
                                picture = CType(resultPIC, Byte())
                                ' The bytes read from Products, not the re-encoded JPEG, go into
                                ' home.Picture. The JPEG file and the grid bitmap are both made
                                ' from this stream.
                                Dim ms As MemoryStream = New MemoryStream(picture, True)
                                Dim img As Image = Image.FromStream(ms)
                                ' The file is saved under Bakup\Photo\home with the row's
                                ' Description as its name, in JPEG encoding whatever extension
                                ' that name has.
                                img.Save(strCategoryLogo, ImageFormat.Jpeg)
                                ' New Bitmap copies the pixels, so the grid cell does not depend
                                ' on img or ms.
                                DataGridView1(2, crow).Value = New Bitmap(img)
                                Dim conn As New SqlConnection(My.Settings.ConnectionString)
                                Try
                                    ' A failed Open is swallowed here. ExecuteScalar then throws,
                                    ' and the outer Catch ends this block.
                                    conn.Open()
                                Catch ex As Exception
                                End Try

                                Try
                                    Dim cmd As New SqlCommand
                                    cmd.Connection = conn
                                    ' CommandTimeout is in seconds, so 120 * 5000 gives 600000
                                    ' seconds.
                                    cmd.CommandTimeout = 120 * 5000
                                    cmd.CommandText = "UPDATE   home  SET Picture =  @bytes where ID=" & id
                                    ' The image bytes travel as a parameter; only the integer id
                                    ' is concatenated into this statement.
                                    cmd.Parameters.Add("@bytes", SqlDbType.Binary).Value = picture
                                    cmd.ExecuteScalar()
                                Finally
                                    conn.Close()
                                End Try
                                ms.Dispose()
                            Catch ex As Exception
                            End Try
                            ' LastUpdate is stamped with Now.Ticks once a picture was fetched,
                            ' whether or not the save and update above succeeded, because their
                            ' errors are caught inside.
                            ModuleMain.SetSettings("LastUpdate", Now.Ticks.ToString, "最后更新资料时间")
                        End If
                    End If
                End If
                ' The home grid is reloaded only after a Yes from the product dialog.
                Me.refresh_home()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub MD5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MD5ToolStripMenuItem.Click
        Try
            ' Fills ProductsRemote through the FillBySYNC query, then relabels the QUnitPrice
            ' header as 售价 (sale price). Errors are ignored.
            Me.ProductsRemoteTableAdapter.FillBySYNC(Me.JalvitiaDataSet.ProductsRemote)
            Me.ProductsRemoteDataGridView.Columns("QUnitPrice").HeaderText = "售价"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub CheckBoxproductPhotoSyncNameMd5_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim Clientips As String
        ' Sample text for the about box, with each section ending in "$". When syncConfig saves
        ' it, its line breaks become "/n".
        Clientips = "数据下载:写数据下载相关说明$" & vbCrLf &
        "运费减免:   写运费减免相关说明1." & vbCrLf &
        "   写运费减免相关说明2$" & vbCrLf &
        "用户须知:   写用户须知相关说明, 用户须知, 用户须知 用户须知2$" & vbCrLf &
         "积分规则:写积分规则相关说明." & vbCrLf & vbCrLf &
               "积分规则hang$ "

        If MsgBox(Clientips, MsgBoxStyle.YesNo, "是否使用示例说明") = MsgBoxResult.Yes Then


            Me.TextBoxAbout.Text = Clientips
        End If
    End Sub

    Private Sub 上传数据文件ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 上传数据文件ToolStripMenuItem.Click
        Me.updatos()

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
                ' Tiers are tested from the highest threshold down, and the first strict match
                ' wins. With A0..A3 set to 0, 50, 100 and 200, an amount of 150 fails >200, passes
                ' >100 and shows A21. Val turns non-numeric or empty text into 0. An amount not
                ' above A0 shows nothing.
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

    ''' <summary>
    ''' Zips dsorder2013.db3 from ftpPath into db.zip beside it, passing an empty third argument to
    ''' SevenZip, then opens the folder. An exception from any step, including SevenZip or
    ''' Process.Start, shows the file-missing message in the current language.
    ''' </summary>
    Private Sub 压缩数据文件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 压缩数据文件ToolStripMenuItem.Click
        Try
            Me.Text = " 压缩 dsorder2013.db3"

            Dim zip_path As String = Me.ftpPath & "\db.zip"
            Dim SourcePath As String = Me.ftpPath & "\dsorder2013.db3"
            ToolStripStatusLabel1.Text = ModuleMain.getshortname(SourcePath)
            ModuleMain.SevenZip(zip_path, SourcePath, "")
            Me.Text = "压缩 dsorder2013.db3 完毕。数据导出完毕"
            If My.Settings.Language = "es-ES" Then
                MsgBox("fin")
            Else
                MsgBox("完成")
            End If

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

    ''' <summary>
    ''' Loads a picked image into PictureBoxBG and saves it as PNG at loadingbg, replacing any
    ''' existing file. A load failure is rethrown to the outer Catch, which shows the format
    ''' message, and the inner Finally closes myStream once it has been opened.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetIPhoneBG.Click

        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Image.FromStream needs its stream for as long as the image is used, so the picture
                ' is copied into a new bitmap and the stream is closed after the save below.
                myStream = CType(New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete), FileStream)
                Try
                    Try
                        Using img As Image = Image.FromStream(myStream)
                            PictureBoxBG.Image = New Bitmap(img)
                        End Using
                    Catch ex As Exception
                        Throw
                    Finally

                    End Try
                    Dim filename = Me.loadingbg
                    ' The old file is deleted before saving. PictureBoxBG holds a bitmap copy, so
                    ' the saved file does not depend on the source file.
                    If My.Computer.FileSystem.FileExists(filename) Then My.Computer.FileSystem.DeleteFile(filename)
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

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUploadIPhoneBG.Click
        Me.syncCatalogPhoto()
    End Sub

    ''' <summary>
    ''' Runs the upload on a new thread so the form stays responsive. This is why
    ''' syncCatalogPhotoProcess sends its status-label updates through Invoke.
    ''' </summary>
    Public Sub syncCatalogPhoto()
        Try
            Dim thrSyncCar As New Threading.Thread(AddressOf syncCatalogPhotoProcess)
            thrSyncCar.Start()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' A result of "F" from GetFtpInfo stops with a network message in the status bar. Both uploads
    ''' run before either result is checked, so one can succeed while the other fails. Either
    ''' failure shows the error notice and skips the log and the flag reset.
    ''' </summary>
    Public Sub syncCatalogPhotoProcess()
        Try
            If ModuleMain.GetFtpInfo() = "F" Then
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.ToolStripStatusLabel3.Text = "网络连接故障，请检查是否连接上internet。"))
                Exit Sub
            End If


            Dim uploadedB As Boolean = CBool(ModuleMain.Upload("sync/loadingBG-b.png", Me.loadingbg, True))
            Dim uploadedIpad As Boolean = CBool(ModuleMain.Upload("sync/loadingBG-ipad.png", Me.loadingbgipad, True))
            If Not uploadedB OrElse Not uploadedIpad Then
                MsgBox("用户取消或者出现错误！", vbInformation, "提示")
                Exit Sub
            End If

            Try
                Dim id As String = "0"
                ' The entry is logged with id "0" and code 9999. A logging failure is caught and
                ' does not stop the success message.
                ModuleMain.Set_log_sale(id, "--------------" & "(" & My.Computer.Name & ")" & "[" & ModuleMain.EmployeID & "]" & "[同步系统] " & "上传数据文件loadingBG.png/loadingBG-ipad.png", 9999)
            Catch ex As Exception
            End Try

            MsgBox("成功上传loadingBG.png资料", vbInformation, "提示")
            ' isSyncingCatalogPhotoPic is cleared only on this success path; the early exits above
            ' leave it unchanged.
            ModuleMain.isSyncingCatalogPhotoPic = False
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() ToolStripStatusLabel1.Text = "成功上传CatalogPhoto资料"))


        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
End Namespace
