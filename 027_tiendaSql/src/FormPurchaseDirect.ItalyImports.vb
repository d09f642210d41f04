' Fills the purchase grid from tab-like text copied to the clipboard, in two Italian supplier
' layouts, and adds four buttons that start helper programs kept in the application folder. Each
' importer runs the same path: clear the form, read and split the clipboard, check the field
' count, pre-create grid rows, then copy fields into cells by column name while a progress bar and
' label advance. Both importers share form-level state: text2 keeps the raw text, step1 paces the
' display refresh, stop1 can end the loop, and watch supplies the elapsed time. The rows must
' exist before the loop, which writes to them by index, and the closing steps drop a header row
' and restore the controls.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports FreeSql.DataAnnotations
Imports CSRedis

Namespace tienda_Sql
Partial Class FormPurchaseDirect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid column held WithEvents so handlers can attach to it; the importers reach cells through
    ''' the column name string instead.
    ''' </summary>
    Private WithEvents ProductName As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Maps each line as: field 0 name, 1 user code, 2 barcode, 3 remark, 5 category, 9 both
    ''' prices; pack quantities are always 1.
    ''' </summary>
    Private Sub 意大利云销ToolStripMenuItem_Click(sender As Object, e As EventArgs)

        ' Runs the form's reset before anything is read, so the grid starts from the state that
        ' handler leaves.
        ButtonReset.PerformClick()

        Dim line As String
        If My.Computer.Clipboard.ContainsText Then        '  并判断里面是否有文本数据
            ' Every double quote is stripped from the whole text before splitting, so quoted
            ' values arrive without their quotes.
            Dim dqreg As String = """"
            text2 = My.Computer.Clipboard.GetText.ToString.Replace(dqreg, "") '从剪贴板中读取内容并赋值
            Dim aa As String() '声明一个数组（关键是：这里特么的没有指明下标，也就是尺寸，就相当于这个数组时动态的，到底能装多少数据，根本就不晓得）
            Dim bstr As String() '声明一个数组（关键是：这里特么的没有指明下标，也就是尺寸，就相当于这个数组时动态的，到底能装多少数据，根本就不晓得）
            Dim vbNewLine1 = CRLF2 '用户选择的换行符头文件保存下来，要与excel 文件不兼容

            If text2.Length > 0 Then

                ' Split here receives vbCrLf as a whole string, so lines break at the CR LF
                ' pair and no line keeps a leading LF in its first field.
                aa = text2.Split(New String() {vbCrLf}, StringSplitOptions.None) '以换行符分割为数组
                ' The field count comes from the second line, the first data line after a header,
                ' or from the only line when just one exists.
                Dim tests1 = aa(If(aa.Length > 1, 1, 0)).Split(vbNewLine1).Length
                ' A data line with 10 fields gives tests1 = 10, below 13, so the user is asked;
                ' Yes stops the import, No goes on with the short lines.
                If tests1 < 13 Then
                    If (MsgBox($"不是预料之中的格式.请检查源数据. 预期字段 14,数据字段 {tests1}{vbNewLine}{vbNewLine}{vbNewLine}按[否]强制使用数据", MsgBoxStyle.YesNo, "格式检查") = MsgBoxResult.Yes) Then
                        Exit Sub
                    End If
                End If
                CheckBoxSQLBeta.Checked = True
                CheckBoxDtoRemark.Checked = True
                Dim variablea As Integer
                Try
                    ' One copy of row 0 is added for each line after the first, in a single call,
                    ' so the loop can fill Rows(variablea) directly; if row 0 does not exist the
                    ' call throws and the import ends with no message.
                    ProductsDataGridView.Rows.AddCopies(0, aa.Length - 1)  '直接添加行，可以减少显示代码占用时间
                    Application.DoEvents()
                Catch ex As Exception
                    Exit Sub
                End Try

                ' Maximum is the line count minus one; with 101 lines the label shows 50/100 and
                ' 50 % when variablea is 49.
                ProgressBar1.Maximum = aa.Length - 1
                ProgressBar1.Visible = True

                For variablea = 0 To aa.Length - 1
                    ' Tested before each row, so the import can end part way and rows already
                    ' filled keep their values.
                    If stop1 = True Then Exit For
                    With ProductsDataGridView.Rows(variablea).Cells
                        step1 += 1
                        ' The refresh fires when step1 equals the setting, and the reset to 0
                        ' keeps the gaps even: with a step of 10, refreshes fall on rows 10, 20, 30.
                        If step1 = (My.Settings.ProgressBarStep) Then '这样可以减少刷新当前处理进度显示的频率，加快处理效率，减少处理时间
                            ProgressBar1.Value = variablea
                            If My.Settings.Language = "es-ES" Then
                                LabelMsg.Text = $"{variablea + 1}/{aa.Length - 1} Hecho {(CInt((variablea + 1) / (aa.Length - 1) * 100))} %"
                            Else
                                LabelMsg.Text = $"处理总记录{aa.Length - 1}中的第{variablea + 1}条,完成度{(CInt((variablea + 1) / (aa.Length - 1) * 100))} %  处理时间: {watch.Elapsed.Minutes}'{watch.Elapsed.Seconds}分钟"
                            End If

                            Application.DoEvents()
                            step1 = 0
                        End If


                        ' A blank trailing line gives a one-element array, so every indexed field
                        ' below throws and is skipped, leaving that row empty except for the
                        ' quantities of 1.
                        bstr = aa(variablea).Split(vbNewLine1) '以制表符分割字段为数组
                        Try
                            ' Any text matching the TxtFilterRule pattern is removed from the code
                            ' before it is stored.
                            bstr(1) = Regex.Replace(bstr(1), My.Settings.TxtFilterRule, "")
                            .Item("UserCode").Value = bstr(1).TrimEnd(vbCr)
                        Catch ex As Exception

                        End Try
                        ' Each field sits in its own Try, so a line with too few fields only loses
                        ' the cells past its end and the loop carries on.
                        Try
                            bstr(2) = Regex.Replace(bstr(2), My.Settings.TxtFilterRule, "")
                            .Item("BarCode").Value = bstr(2)
                        Catch ex As Exception

                        End Try
                        Try

                            ' The name is only written when the line split into at least two
                            ' fields.
                            If bstr.Length > 1 Then
                                .Item("ProductName").Value = bstr(0).TrimEnd(vbCr)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            .Item("PricePurchase").Value = bstr(9)
                        Catch ex As Exception

                        End Try

                        Try
                            .Item("UnitPrice").Value = bstr(9)
                        Catch ex2 As Exception

                        End Try


                        ' Both pack quantities get 1 on every row, whatever the source line holds.
                        Try
                            .Item("QuantityPerUnit2nd").Value = 1
                        Catch exCode As Exception
                            .Item("QuantityPerUnit2nd").Value = 1
                        End Try

                        Try
                            .Item("QuantityPerUnit").Value = 1
                        Catch exCode As Exception

                            Try
                                .Item("QuantityPerUnit").Value = 1

                            Catch ex As Exception

                            End Try

                        End Try
                        Try


                        Catch ex As Exception

                        End Try
                        Try

                        Catch ex As Exception

                        End Try
                        Try

                        Catch ex As Exception

                        End Try

                        Try
                            .Item("remark").Value = bstr(3).TrimEnd(vbCr)
                        Catch ex As Exception

                        End Try
                        ' An empty category field leaves the Categoria cell as it was.
                        Try
                            If bstr(5).Length > 0 Then
                                .Item("Categoria").Value = bstr(5)
                            End If
                        Catch ex As Exception

                        End Try


                        Try

                        Catch ex As Exception

                        End Try
                        Try

                        Catch ex As Exception

                        End Try


                        ' With CheckBox4 unchecked, messages are pumped after every row, keeping
                        ' the window responsive at the cost of speed; checked, only the step
                        ' refresh pumps them.
                        If CheckBox4.Checked = False Then
                            Application.DoEvents()
                        End If

                    End With
                Next variablea

            Else

            End If


            watch.Stop()
            Try
                ' A first row whose user code reads COD is taken as the copied header line and
                ' removed; the Try covers an empty grid or an empty cell.
                If ProductsDataGridView.Rows(0).Cells("UserCode").Value = "COD" Then
                    ProductsDataGridView.Rows.RemoveAt(0)
                End If
            Catch ex As Exception

            End Try


            ' Hides the progress and stop controls and clears the processing flag once the loop
            ' ends, whether it finished or was stopped.
            ProgressBar1.Visible = False
            ButtonStop.Visible = False
            buttonStop1.Enabled = False
            procceing = False
        End If
    End Sub

    ''' <summary>
    ''' Maps each line as: field 1 barcode, 4 user code, 2 and 3 name, 5 and 6 prices, 7 and 8 pack
    ''' quantities, 10 quantity; the outer Try reports any error that escapes.
    ''' </summary>
    Private Sub 意大利欧华商品ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try

            ' Pressing No cancels before the grid is reset.
            If MsgBox("意大利欧华，按类别选择，单独每个类别输出到 Excel，文件名称为类别名 ", MsgBoxStyle.YesNo, "导出帮助") = MsgBoxResult.No Then Exit Sub
            ButtonReset.PerformClick()

            Dim line As String
            If My.Computer.Clipboard.ContainsText Then        '  并判断里面是否有文本数据
                Dim dqreg As String = """"
                text2 = My.Computer.Clipboard.GetText.ToString.Replace(dqreg, "") '从剪贴板中读取内容并赋值
                Dim aa As String() '声明一个数组（关键是：这里特么的没有指明下标，也就是尺寸，就相当于这个数组时动态的，到底能装多少数据，根本就不晓得）
                Dim bstr As String() '声明一个数组（关键是：这里特么的没有指明下标，也就是尺寸，就相当于这个数组时动态的，到底能装多少数据，根本就不晓得）
                Dim vbNewLine1 = CRLF2 '用户选择的换行符头文件保存下来，要与excel 文件不兼容

                If text2.Length > 0 Then

                    aa = text2.Split(vbCrLf) '以换行符分割为数组
                    ' Unlike the first importer, this reads aa(1) directly, so a single-line
                    ' clipboard throws here and the outer Catch shows the message.
                    Dim tests1 = aa(1).Split(vbNewLine1).Length
                    If tests1 < 11 Then
                        If (MsgBox($"不是预料之中的格式.请检查源数据. 预期字段 12,数据字段 {tests1}{vbNewLine}{vbNewLine}{vbNewLine}按[否]强制使用数据", MsgBoxStyle.YesNo, "格式检查") = MsgBoxResult.Yes) Then
                            Exit Sub
                        End If
                    End If
                    CheckBoxSQLBeta.Checked = True
                    CheckBoxDtoRemark.Checked = True
                    Dim variablea As Integer

                    Try
                        ProductsDataGridView.Rows.AddCopies(0, aa.Length - 1)  '直接添加行，可以减少显示代码占用时间
                        Application.DoEvents()
                    Catch ex As Exception
                        Exit Sub
                    End Try

                    ProgressBar1.Maximum = aa.Length - 1
                    ProgressBar1.Visible = True

                    For variablea = 0 To aa.Length - 1
                        If stop1 = True Then Exit For
                        With ProductsDataGridView.Rows(variablea).Cells
                            step1 += 1
                            If step1 = (My.Settings.ProgressBarStep) Then '这样可以减少刷新当前处理进度显示的频率，加快处理效率，减少处理时间
                                ProgressBar1.Value = variablea
                                If My.Settings.Language = "es-ES" Then
                                    LabelMsg.Text = $"{variablea + 1}/{aa.Length - 1} Hecho {(CInt((variablea + 1) / (aa.Length - 1) * 100))} %"
                                Else
                                    LabelMsg.Text = $"处理总记录{aa.Length - 1}中的第{variablea + 1}条,完成度{(CInt((variablea + 1) / (aa.Length - 1) * 100))} %  处理时间: {watch.Elapsed.Minutes}'{watch.Elapsed.Seconds}分钟"
                                End If

                                Application.DoEvents()
                                step1 = 0
                            End If


                            bstr = aa(variablea).Split(vbNewLine1) '以制表符分割字段为数组
                            Try
                                bstr(1) = Regex.Replace(bstr(1), My.Settings.TxtFilterRule, "")
                                .Item("BarCode").Value = bstr(1)
                            Catch ex As Exception

                            End Try
                            Try
                                ' An empty code field falls back to the barcode just stored; a
                                ' line with fewer than five fields throws here and leaves UserCode
                                ' empty.
                                If bstr(4).Length = 0 Then
                                    .Item("UserCode").Value = .Item("BarCode").Value
                                Else
                                    bstr(4) = Regex.Replace(bstr(4), My.Settings.TxtFilterRule, "")
                                    .Item("UserCode").Value = bstr(4).TrimEnd(vbCr)
                                End If


                            Catch ex As Exception

                            End Try
                            Try

                                If bstr.Length > 1 Then
                                    ' Joins fields 2 and 3 with two spaces, so "PASTA" and "500G"
                                    ' become "PASTA  500G".
                                    .Item("ProductName").Value = bstr(2) & "  " & bstr(3)
                                End If
                            Catch ex As Exception

                            End Try
                            Try
                                ' Strips the euro sign with its space, then a trailing CR and
                                ' spaces, so "€ 12,50 " is stored as "12,50".
                                .Item("PricePurchase").Value = bstr(5).Replace("€ ", "").TrimEnd(vbCr).Trim(" ")
                            Catch ex As Exception

                            End Try

                            Try
                                .Item("UnitPrice").Value = bstr(6).Replace("€ ", "").TrimEnd(vbCr).Trim(" ")
                            Catch ex2 As Exception

                            End Try


                            Try
                                ' A value is written only when the tool accepts it as numeric and
                                ' it converts to more than zero; otherwise the cell is left
                                ' untouched, and only a failed conversion or missing field sets 1.
                                If DORVOLIO.Tools.IsNumeric(bstr(7), False) = True Then
                                    If CInt(bstr(7)) > 0 Then
                                        .Item("QuantityPerUnit2nd").Value = bstr(7)
                                    End If
                                End If
                            Catch exCode As Exception
                                .Item("QuantityPerUnit2nd").Value = 1
                            End Try


                            Try
                                If DORVOLIO.Tools.IsNumeric(bstr(8), False) = True Then
                                    If CInt(bstr(8)) > 0 Then
                                        .Item("QuantityPerUnit").Value = bstr(8)
                                    End If
                                End If

                            Catch exCode As Exception
                                Try
                                    .Item("QuantityPerUnit").Value = 1

                                Catch ex As Exception

                                End Try

                            End Try
                            Try
                                ' Quantity is copied only when numeric, with no lower limit, and
                                ' is otherwise left as it was.
                                If DORVOLIO.Tools.IsNumeric(bstr(10), False) = True Then
                                    .Item("Quantity").Value = bstr(10)
                                End If
                            Catch ex As Exception

                            End Try
                            Try

                            Catch ex As Exception

                            End Try
                            Try

                            Catch ex As Exception

                            End Try


                            If CheckBox4.Checked = False Then
                                Application.DoEvents()
                            End If
                        End With
                    Next variablea

                Else

                End If


                watch.Stop()
                Try
                    ' Here the user code came from field 4 or the barcode, so the header row is
                    ' recognised only when that value reads COD.
                    If ProductsDataGridView.Rows(0).Cells("UserCode").Value = "COD" Then
                        ProductsDataGridView.Rows.RemoveAt(0)
                    End If
                Catch ex As Exception

                End Try

                ProgressBar1.Visible = False
                ButtonStop.Visible = False
                buttonStop1.Enabled = False
                procceing = False
            End If

        Catch ex As Exception
            MsgBox($"导入格式出错！{vbCrLf}{ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Starts the converter from the application folder when the file exists, otherwise says it was
    ''' not found; a failed start shows the exception text.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        Try
            If System.IO.File.Exists(AppPath & "\TORBELIX.exe") Then
                Process.Start(AppPath & "\TORBELIX.exe")

            Else
                MsgBox("GWPOS转换程序没找到")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the button above, for the menu entry.
    ''' </summary>
    Private Sub GWPOS单文件ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            If System.IO.File.Exists(AppPath & "\TORBELIX.exe") Then
                Process.Start(AppPath & "\TORBELIX.exe")

            Else
                MsgBox("GWPOS转换程序没找到")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the database browser from the application folder when present; a missing file or
    ''' failed start is reported in a message box.
    ''' </summary>
    Private Sub ButtonBH_Click(sender As Object, e As EventArgs)
        Try

            If System.IO.File.Exists(AppPath & "\GarneTia.exe") Then
                Process.Start(AppPath & "\GarneTia.exe")

            Else
                MsgBox("数据库浏览程序没找到")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Menu twin of the button above, with the same check and messages.
    ''' </summary>
    Private Sub BaihuiToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try

            If System.IO.File.Exists(AppPath & "\GarneTia.exe") Then
                Process.Start(AppPath & "\GarneTia.exe")

            Else
                MsgBox("数据库浏览程序没找到")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
End Namespace
