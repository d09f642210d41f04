' Walks every row of the remote product grid, finds a JPEG in the picture folder named after the
' row's user code or bar code, and fills the row's Column1 cell with that file's MD5 hash. Before
' hashing, a mixed-case extension (.jpeg, .JPG, .JPEG) is renamed to .jpg so that only lowercase
' .jpg paths are checked. Hashing runs on background tasks whose results are posted back to the UI
' thread, so hashes can land after the loop ends and in any order. Form state shared with the rest
' of the class includes picpath, watch and Percent.
Imports System.Data.SqlClient
Imports System.IO
Imports DORVOLIO
Imports DORVOLIO.vb
Imports NLog
Imports SaleSystemCashlogyV4
Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

    Private Delegate Sub Delegate_sql_tb()
    Private Delegate Sub SavingCfgDelegate()
    Private Delegate Sub calc_sizeDelegate()
    Private Delegate Sub initDelegate()
    Private Sub 读本地文件MD5ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim r = 0
        Try

            ' picpath changes only when the setting is non-empty, so an empty setting keeps
            ' whatever folder was set before; the trailing backslash lets file names be appended
            ' directly.
            If My.Settings.ProductsPicPath.Length > 0 Then
                picpath = My.Settings.ProductsPicPath & "\"
            End If

            ' Any failure here is swallowed, so the import still runs without the temp folder.
            If Not Directory.Exists(AppTempPath & "\temp") Then
                Directory.CreateDirectory(AppTempPath & "\temp")
            End If
        Catch ex As Exception

        End Try
        watch.Reset()
        watch.Start()

        Try
            Dim enableInportImage = False
            If My.Settings.ProductNoInportImage Then
                enableInportImage = True
            Else
                ' The prompt appears only when the setting is off and the cloud check passes; Yes
                ' aborts before any file is touched, while No and Cancel both continue.
                If ClassDDNS.云检查() Then
                    Select Case MsgBox("使用云服务器不建议使用导入图片，按【否】强制导入,按【取消】更新时间戳,", vbYesNoCancel)
                        Case vbYes
                            Return
                        Case vbCancel
                            enableInportImage = True
                    End Select


                End If
            End If
            ScaleImageBatch()

            If Not CheckBox2.Checked Then
                BindingNavigatorMoveFirstItem.PerformClick()
                ProgressBar1.Maximum = BindingNavigatorCountItem.Text
            Else
                ProgressBar1.Maximum = CInt(CInt(BindingNavigatorCountItem.Text) - BindingNavigatorPositionItem.Text)
            End If
            ProgressBar1.Maximum = CInt(BindingNavigatorCountItem.Text)

            Dim CurTime As DateTime = Now()

            Dim picnames As New List(Of String) From {"*.jpg", "*.jpeg"}

            Try
                Dim i As Integer
                For i = 0 To ProgressBar1.Maximum - 1

                    ' The bar follows the navigator's position text, not the loop index.
                    ProgressBar1.Value = BindingNavigatorPositionItem.Text
                    Try
                        ' Example: i = 25 with Maximum = 200 gives 0.125, shown as "12.50%".
                        Text = "导入" & Format(i / ProgressBar1.Maximum, "Percent")
                        Dim path1 As String = picpath & ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value
                        Dim path2 As String = picpath & ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value
                        Try  '忽略大小的jpg, 有需求则 改成 再找找

                            ' Only the first existing candidate is renamed, because of Exit For;
                            ' if a .jpg of that name already exists, File.Move throws and the
                            ' empty catch ignores it.
                            Dim Diff_Cases As New List(Of String) From {path1 & ".jpeg", path1 & ".JPG", path1 & ".JPEG",
                                                     path2 & ".jpeg", path2 & ".JPG", path2 & ".JPEG"}

                            For Each Case_Item As String In Diff_Cases
                                If File.Exists(Case_Item) Then

                                    File.Move(Case_Item, Path.ChangeExtension(Case_Item, ".jpg"))
                                    Exit For
                                End If


                            Next


                        Catch ex As Exception

                        End Try
                        Dim v1 As String


                        ' In debug mode every row tests the same picpath\1.jpg file.
                        v1 = picpath & If(CheckBoxDebug.Checked, "1.jpg", ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value & ".jpg")
                        Dim v2 = path2 & ".jpg"
                        Dim exist1 = File.Exists(v1)
                        ' The user-code file is preferred, and the bar-code file is tried only
                        ' when it is absent.
                        If exist1 Then

                            If CheckBoxSkipDbexitpic.Checked Then
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "数据库图片存在,跳过"


                                ' The user code is embedded with doubled single quotes inside the
                                ' N'' literal. A non-zero count jumps past hashing and leaves the
                                ' skip text in place; a zero count falls through, and the hash
                                ' later overwrites the text.
                                If SQL_quiry1("select count(*) from products where DATALENGTH([Image]) > 0 and   UserCode = N'" & Convert.ToString(ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value).Replace("'", "''") & "'", False, False) <> 0 Then
                                    GoTo continuefor
                                End If
                            Else


                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = v1


                            End If

                            r += 1
                            ' The lambda captures this copy because i is declared outside the loop
                            ' and will have moved on before the task runs.
                            Dim rowIndex = i
                            ' The MD5 is computed off the UI thread, and BeginInvoke queues the
                            ' cell write onto the grid's own thread.
                            Task.Run(Sub()
                                         Dim hash = DORVOLIO.Tools.GetFileMd5Hash(v1)
                                         ProductsRemoteDataGridView.BeginInvoke(Sub() ProductsRemoteDataGridView.Rows(rowIndex).Cells("Column1").Value = hash)
                                     End Sub)


                        ElseIf File.Exists(v2) Then
                            If CheckBoxSkipDbexitpic.Checked Then
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "数据库图片存在,跳过"


                                If SQL_quiry1("select count(*) from products where DATALENGTH([Image]) > 0 and   UserCode = N'" & Convert.ToString(ProductsRemoteDataGridView.Rows(i).Cells("QUserCode").Value).Replace("'", "''") & "'", False, False) <> 0 Then
                                    GoTo continuefor
                                End If
                            Else
                                ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = v2

                            End If

                            r += 1
                            Dim rowIndex = i
                            Task.Run(Sub()
                                         Dim hash = DORVOLIO.Tools.GetFileMd5Hash(v2)
                                         ProductsRemoteDataGridView.BeginInvoke(Sub() ProductsRemoteDataGridView.Rows(rowIndex).Cells("Column1").Value = hash)
                                     End Sub)
                        Else
                            ' Rows with no matching file are marked "False". In debug mode, the
                            ' ProductID of a bar-code product with no image, no Picture and no
                            ' Timestamp is passed to ProductUpLog.
                            ProductsRemoteDataGridView.Rows(i).Cells("Column1").Value = "False"
                            If CheckBoxDebug.Checked Then
                                Dim id = SQL_quiry1("SELECT  ProductID FROM Products Where DATALENGTH([Image]) = 0 and Picture is null and Timestamp is null and BarCode=N'" & Convert.ToString(ProductsRemoteDataGridView.Rows(i).Cells("QBarCode").Value).Replace("'", "''") & "'", True, False)
                                If id.Length > 0 Then
                                    DORVOLIO.vb.ProductOld.ProductUpLog(id, True)
                                End If
                            End If



                        End If

                    Catch ex As Exception

                    End Try
' Reached both by the skip jumps and by normal flow, so the exit check and DoEvents pacing apply
' to every row.
continuefor:


                    If CheckBoxDoEvent.Checked Then
                        Application.DoEvents()
                    End If


                    ' This is a string comparison; if the navigator already sits on its last
                    ' record, for example position "50" of "50", the loop stops after row 0.
                    If BindingNavigatorCountItem.Text = BindingNavigatorPositionItem.Text Then
                        Exit For
                    End If


                    ' A step of 0 turns this pacing off. With step 3 and Percent starting at 0,
                    ' Percent goes 0, 1, 2, 3, so DoEvents runs every fourth row.
                    If My.Settings.ProgressBarStep <> 0 Then

                        If Percent = My.Settings.ProgressBarStep Then
                            Application.DoEvents()
                            Percent = 0

                        Else
                            Percent += 1


                        End If
                    End If



                Next
            Catch ex As Exception

            End Try

            watch.Stop()
        Catch ex As Exception
            ' Only errors outside the inner try blocks reach this message, for example CInt
            ' failing on non-numeric count text.
            MsgBox(ex.Message & vbCrLf & "建议重启程序重试", MsgBoxStyle.Information, "导入导出")

        End Try
    End Sub
End Class
End Namespace
