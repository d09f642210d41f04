' Two handlers load product rows copied to the clipboard from a supplier export into
' ProductsDataGridView. Each one runs the reset button, strips every double quote from the text
' and splits it into lines and fields. It checks the field count of the first data line, then adds
' one grid row per line and copies fixed field positions into named cells. The form fields text2,
' step1, stop1, watch and procceing are shared with the rest of the form. A failure in a single
' cell is swallowed, so a short or malformed line still lets the loop move on to the next one.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Data.SQLite
Imports CashlogyConnectorDLL
Imports DORVOLIO.Extensions
Imports TinyPinyin
Imports FreeSql
Imports DSMF.DbCoreLib.Entitys
Imports DSMF.DbCoreLib
Namespace tienda_Sql
Partial Public Class FormPurchaseDirect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports the BOSON layout, where column 5 is the code, 4 the barcode, 6 and 7 the name, and
    ''' 11 the price.
    ''' </summary>
    Private Sub 意大利BOSONToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Pressing No cancels before the grid is reset.
        If MsgBox("意大利BOSON，从BOSON系统导出商品资料：登录----销售-------详细查询----产品批量操作---仓 库选择'101主仓 库'---产品导出 ", MsgBoxStyle.YesNo, "导出帮助" & vbCrLf & "用记事本打开下载的csv文件，全选，复制") = MsgBoxResult.No Then Exit Sub
        ' The reset runs before the clipboard is checked, so the grid is reset even when the
        ' clipboard holds no text and the import stops.
        ButtonReset.PerformClick()
        If My.Computer.Clipboard.ContainsText = False Then Exit Sub
        Dim rowstr() As String
        Dim colstr() As String
        Dim CRLF2 As String = ","
        text2 = My.Computer.Clipboard.GetText.ToString
        ' Quotes are removed rather than parsed, so a comma inside a quoted value starts a new
        ' column and shifts every later index.
        text2 = text2.Replace("""", "")
        If text2.Length > 0 Then
            rowstr = text2.Split(vbCrLf)
            ' Row 1 is used because row 0 is the header. Text without a line break has no data
            ' row, so the import ends there.
            If rowstr.Length < 2 Then Exit Sub
            Dim colCount = rowstr(1).Split(CRLF2).Length
            If colCount < 20 Then
                ' The prompt appears only below 20 fields. Yes aborts, and No continues, after
                ' which any missing column just raises an exception that the per-cell Try blocks
                ' swallow.
                If MsgBox("不是预料之中的格式.请检查源数据. 预期字段 21,数据字段 " & colCount & vbCrLf & vbCrLf & vbCrLf & "按[否]强制使用数据", vbYesNo, "格式检查") = vbYes Then
                    Exit Sub
                End If
            End If
            Dim i As Integer
            Me.CheckBoxSQLBeta.Checked = True
            Me.CheckBoxDtoRemark.Checked = True
            Try
                ' Adds rowstr.Length - 1 rows modelled on row 0, so the loop can address rows 0 to
                ' rowstr.Length - 1 by index without adding rows itself.
                ProductsDataGridView.Rows.AddCopies(0, rowstr.Length - 1)
                Application.DoEvents()
            Catch ex As Exception
                ' Leaves before the progress bar is shown or the watch is stopped.
                Exit Sub
            End Try
            Me.ProgressBar1.Maximum = rowstr.Length - 1
            Me.ProgressBar1.Visible = True
            ' Starting at 0 writes the header line into grid row 0 like data; it is removed after
            ' the loop.
            For i = 0 To rowstr.Length - 1
                ' The loop ends early once stop1 is True, and the DoEvents calls inside the loop
                ' let other events run in between rows.
                If stop1 = True Then Exit For
                With ProductsDataGridView.Rows.Item(i).Cells
                    step1 += 1
                    ' step1 is reset to 0, so the label refreshes every ProgressBarStep rows.
                    ' For example, a step of 10 fires at rows 10, 20, 30 and so on.
                    If step1 = My.Settings.ProgressBarStep Then
                        Me.ProgressBar1.Value = i
                        If My.Settings.Language = "es-ES" Then
                            ' The & operator binds more loosely than -, so the total is computed
                            ' before joining. With 201 lines the total shows 200, and at i = 99
                            ' the percentage is CInt(100 / 200 * 100) = 50.
                            Me.LabelMsg.Text = (i + 1).ToString & "/" & rowstr.Length - 1 & " Hecho " & CInt((i + 1) / (rowstr.Length - 1) * 100) & " %"
                        Else
                            Me.LabelMsg.Text = "处理总记录" & rowstr.Length - 1 & "中的第" & (i + 1) & "条,完成度" & CInt((i + 1) / (rowstr.Length - 1) * 100) & " %  处理时间: " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟"
                        End If
                        Application.DoEvents()
                        step1 = 0
                    End If
                    colstr = rowstr(i).Split(CRLF2)
                    Try
                        ' Every match of the TxtFilterRule pattern is stripped from the code
                        ' before it is stored.
                        colstr(5) = System.Text.RegularExpressions.Regex.Replace(colstr(5), My.Settings.TxtFilterRule, "")
                        .Item("UserCode").Value = colstr(5).TrimEnd(vbCr)
                    Catch ex As Exception
                    End Try
                    Try
                        colstr(4) = System.Text.RegularExpressions.Regex.Replace(colstr(4), My.Settings.TxtFilterRule, "")
                        .Item("BarCode").Value = colstr(4)
                    Catch ex As Exception
                    End Try
                    Try
                        ' The Length > 1 guard does not cover index 7, so a line with fewer than 8
                        ' fields throws here and ProductName gets no value.
                        If colstr.Length > 1 Then .Item("ProductName").Value = colstr(6) & " * " & colstr(7)
                    Catch ex As Exception
                    End Try
                    Try
                        ' The purchase price and the sale price both take column 11.
                        .Item("PricePurchase").Value = colstr(11)
                    Catch ex As Exception
                    End Try
                    Try
                        .Item("UnitPrice").Value = colstr(11)
                    Catch ex As Exception
                    End Try
                    Try
                        ' The value is set only when column 10 is numeric and above zero, so "0"
                        ' or text leaves the cell as it was. A missing column throws, and the
                        ' catch writes 1.
                        If DORVOLIO.Tools.IsNumeric(colstr(10), False) Then
                            If CInt(colstr(10)) > 0 Then
                                .Item("QuantityPerUnit2nd").Value = (colstr(10))
                            End If
                        End If
                    Catch ex As Exception
                        .Item("QuantityPerUnit2nd").Value = 1
                    End Try
                    Try
                        If DORVOLIO.Tools.IsNumeric(colstr(9), False) Then
                            If CInt(colstr(9)) > 0 Then
                                .Item("QuantityPerUnit").Value = (colstr(9))
                            End If
                        End If
                    Catch ex As Exception
                        ' Same rule for column 9, with the fallback of 1 wrapped in its own Try.
                        Try
                            .Item("QuantityPerUnit").Value = 1
                        Catch ex2 As Exception

                        End Try

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    Try
                        If DORVOLIO.Tools.IsNumeric(colstr(12), False) Then
                            .Item("UnitPrice2").Value = (colstr(12))
                        End If
                    Catch ex As Exception

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    Try
                        ' Each assignment replaces the previous one, so the last one that succeeds
                        ' wins. With 3 to 9 fields only the category line stays; with 10 or more
                        ' the expiry, supplier (column 9, the same column as QuantityPerUnit) and
                        ' category all appear.
                        .Item("remark").Value = "类别     " & colstr(2) & vbCrLf
                        .Item("remark").Value = "供应商   " & colstr(9) & vbCrLf & "类别     " & colstr(2) & vbCrLf
                        .Item("remark").Value = "Caducado " & colstr(8) & vbCrLf & "供应商   " & colstr(9) & vbCrLf & "类别     " & colstr(2) & vbCrLf
                    Catch ex As Exception

                    End Try
                    ' Any non-empty category text is accepted here, unlike the numeric check in
                    ' the other import.
                    Try
                        If colstr(2).Length > 0 Then
                            .Item("Categoria").Value = colstr(2)
                        End If
                    Catch ex As Exception

                    End Try
                    ' Quantity comes from column 15 and the second name from column 19, and each
                    ' is set only when non-empty.
                    Try
                        If colstr(15).Length > 0 Then
                            .Item("Quantity").Value = colstr(15)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If colstr(19).Length > 0 Then
                            .Item("ProductName2").Value = colstr(19)
                        End If
                    Catch ex As Exception

                    End Try
                    ' With CheckBox4 unchecked the UI is pumped on every row; when it is checked,
                    ' only at the ProgressBarStep intervals.
                    If Not Me.CheckBox4.Checked Then
                        Application.DoEvents()
                    End If
                End With
            Next
        Else

        End If
        watch.Stop()
        Try
            ' Removes the header row only when its code cell reads "COD". Any other header text
            ' stays in the grid, and an empty grid throws into the empty Catch.
            If ProductsDataGridView.Rows(0).Cells("UserCode").Value = "COD" Then ProductsDataGridView.Rows.RemoveAt(0)
        Catch ex As Exception
        End Try
        Me.ProgressBar1.Visible = False
        Me.ButtonStop.Visible = False
        Me.buttonStop1.Enabled = False
        ' Cleared last, after the progress controls are hidden.
        procceing = False
    End Sub

    ''' <summary>
    ''' Same flow for a wider layout of at least 33 columns, without the help prompt and using the
    ''' form's CRLF2 field as the field separator.
    ''' </summary>
    Private Sub 正大新版ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ButtonReset.PerformClick()
        If My.Computer.Clipboard.ContainsText = False Then Exit Sub
        Dim rowstr() As String
        Dim colstr() As String
        ' The local copy of the form field is what every Split in this method uses.
        Dim CRLF2 As String = Me.CRLF2
        text2 = My.Computer.Clipboard.GetText.ToString
        text2 = text2.Replace("""", "")
        If text2.Length > 0 Then
            ' Splitting on the whole CR LF pair keeps a stray LF off the start of each line.
            rowstr = text2.Split(New String() {vbCrLf}, StringSplitOptions.None)
            If rowstr.Length < 2 Then Exit Sub
            Dim colCount = rowstr(1).Split(CRLF2).Length
            If colCount < 33 Then
                If MsgBox("不是预料之中的格式.请检查源数据. 预期字段 33,数据字段 " & colCount & vbCrLf & vbCrLf & vbCrLf & "按[否]强制使用数据", vbYesNo, "格式检查") = vbYes Then
                    Exit Sub
                End If
            End If
            Dim i As Integer
            Me.CheckBoxSQLBeta.Checked = True
            Me.CheckBoxDtoRemark.Checked = True
            Try
                ProductsDataGridView.Rows.AddCopies(0, rowstr.Length - 1)

                Application.DoEvents()
            Catch ex As Exception

                Exit Sub
            End Try
            Me.ProgressBar1.Maximum = rowstr.Length - 1
            Me.ProgressBar1.Visible = True
            For i = 0 To rowstr.Length - 1
                If stop1 = True Then Exit For
                With ProductsDataGridView.Rows.Item(i).Cells
                    step1 += 1
                    If step1 = My.Settings.ProgressBarStep Then
                        Me.ProgressBar1.Value = i
                        If My.Settings.Language = "es-ES" Then
                            Me.LabelMsg.Text = (i + 1).ToString & "/" & rowstr.Length - 1 & " Hecho " & CInt((i + 1) / (rowstr.Length - 1) * 100) & " %"
                        Else
                            Me.LabelMsg.Text = "处理总记录" & rowstr.Length - 1 & "中的第" & (i + 1) & "条,完成度" & CInt((i + 1) / (rowstr.Length - 1) * 100) & " %  处理时间: " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟"
                        End If
                        Application.DoEvents()
                        step1 = 0
                    End If
                    ' Column 0 holds the code here, and column 5 the barcode.
                    colstr = rowstr(i).Split(CRLF2)
                    Try
                        colstr(0) = System.Text.RegularExpressions.Regex.Replace(colstr(0), My.Settings.TxtFilterRule, "")
                        .Item("UserCode").Value = colstr(0).TrimEnd(vbCr)
                    Catch ex As Exception
                    End Try
                    Try
                        colstr(5) = System.Text.RegularExpressions.Regex.Replace(colstr(5), My.Settings.TxtFilterRule, "")
                        .Item("BarCode").Value = colstr(5)
                    Catch ex As Exception
                    End Try
                    Try
                        ' A non-empty column 2 is joined without spaces, so "Arroz" and "5kg" give
                        ' "Arroz*5kg"; an empty column 2 leaves just "Arroz".
                        If colstr.Length > 1 Then .Item("ProductName").Value = If(colstr(2).Length > 0, colstr(1) & "*" & colstr(2), colstr(1))
                    Catch ex As Exception
                    End Try
                    Try
                        ' The purchase price and sale price come from different columns, 9 and 14.
                        .Item("PricePurchase").Value = colstr(9)
                    Catch ex As Exception
                    End Try
                    Try
                        .Item("UnitPrice").Value = colstr(14)
                    Catch ex As Exception
                    End Try
                    Try
                        ' Column 22 feeds QuantityPerUnit2nd and column 21 feeds QuantityPerUnit,
                        ' with the same positive-number rule and fallback of 1 as in the BOSON
                        ' import.
                        If DORVOLIO.Tools.IsNumeric(colstr(22), False) Then
                            If CInt(colstr(22)) > 0 Then
                                .Item("QuantityPerUnit2nd").Value = (colstr(22))
                            End If

                        End If
                    Catch ex As Exception
                        .Item("QuantityPerUnit2nd").Value = 1
                    End Try
                    Try
                        If DORVOLIO.Tools.IsNumeric(colstr(21), False) Then
                            If CInt(colstr(21)) > 0 Then
                                .Item("QuantityPerUnit").Value = (colstr(21))
                            End If
                        End If
                    Catch ex As Exception
                        Try
                            .Item("QuantityPerUnit").Value = 1
                        Catch ex2 As Exception

                        End Try

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    Try
                        If DORVOLIO.Tools.IsNumeric(colstr(10), False) Then
                            .Item("UnitPrice2").Value = (colstr(10))
                        End If
                    Catch ex As Exception

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    Try
                        ' Built in one assignment, so if any of columns 32, 15 or 6 is missing,
                        ' the remark is not set at all.
                        .Item("remark").Value = "更新日期 " & colstr(32) & vbCrLf &
                            "供应商   " & colstr(15) & vbCrLf &
                            "类别     " & colstr(6) & vbCrLf
                    Catch ex As Exception

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    Try
                        'Iva
                        If DORVOLIO.Tools.IsNumeric(colstr(24), False) Then
                            ' A rate whose CInt is above 1 is treated as a percentage: "21"
                            ' becomes 0.21 before formatting. "0.21" rounds to 0, so it is stored
                            ' unchanged.
                            .Item("iva").Value = If(CInt(colstr(24)) > 1, FormatNumber_SaleDiamelBits2(colstr(24) / 100), colstr(24))
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        ' Category is copied only when column 6 is numeric, so text categories are
                        ' skipped.
                        If DORVOLIO.Tools.IsNumeric(colstr(6), False) Then .Item("Categoria").Value = (colstr(6))
                    Catch ex As Exception

                    End Try
                    Try

                    Catch ex As Exception

                    End Try
                    If Not Me.CheckBox4.Checked Then
                        Application.DoEvents()

                    End If
                End With
            Next
        Else

        End If
        watch.Stop()
        Try
            ' The header row is removed on the same "COD" test as in the BOSON import.
            If ProductsDataGridView.Rows(0).Cells("UserCode").Value = "COD" Then ProductsDataGridView.Rows.RemoveAt(0)
        Catch ex As Exception
        End Try
        Me.ProgressBar1.Visible = False
        Me.ButtonStop.Visible = False
        Me.buttonStop1.Enabled = False
        procceing = False
    End Sub

End Class
End Namespace
