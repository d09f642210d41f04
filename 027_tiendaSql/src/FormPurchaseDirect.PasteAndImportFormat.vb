' Imports product rows into ProductsDataGridView from the clipboard, from Excel, CSV or text
' files, or from the visible cells of DataGridViewOrgIMP, and manages the column-mapping and
' text-filter settings used on the way. The clipboard and grid paths build text2, pre-size the
' product grid with AddCopies, and start a background thread running 粘贴; Button6 instead maps a
' fixed 33-field layout on the UI thread. Before each threaded run the shared fields stop1,
' procceing and step1 are reset, and ProgressBarStep sets how often progress is redrawn.
' Twenty-one NUpDown spinners round-trip with TextBoxAlbformat as two-digit pairs: 提取格式 writes
' them and 还原格式 reads them back by the number at the end of each control's name.
Imports System.Text
Imports System.Text.RegularExpressions
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.EstablishConnection
Imports DORVOLIO.uc.nf
Imports DORVOLIO.win.Util
Imports FreeSql.DataAnnotations

Namespace tienda_Sql
Partial Class FormPurchaseDirect
    Inherits Form

    ''' <summary>
    ''' Does nothing when the clipboard holds no text; otherwise it resets the stop flag and step
    ''' counter before any rows are touched.
    ''' </summary>
    Private Sub ButtonCusPaste_Click(sender As Object, e As EventArgs)
        If My.Computer.Clipboard.ContainsText Then
            stop1 = False
            procceing = True
            step1 = 1
            TabControl1.SelectTab(0)
            CheckBoxDirectImportFormatCheck.Checked = True
            CheckBoxSQLBeta.Checked = True
            Dim aChar As String = ControlChars.Quote
            ButtonStop.Visible = True
            buttonStop1.Enabled = True
            ' Double quotes are stripped so quoted spreadsheet cells arrive as plain values.
            text2 = My.Computer.Clipboard.GetText.ToString.Replace(aChar, "")
            ' Splitting on carriage return alone means a single line without CR gives Length 1,
            ' which is treated as no usable data.
            Dim lines As String() = text2.Split(ControlChars.Cr)
            If lines.Length > 1 Then
                Try
                    ' Adds lines.Length - 1 copies of row 0, so row 0 must already exist; with 5
                    ' lines the grid grows by 4 rows.
                    Me.ProductsDataGridView.Rows.AddCopies(0, lines.Length - 1)
                    Application.DoEvents()
                Catch ex As Exception
                    ' An exit here resets procceing and hides the stop buttons.
                    procceing = False
                    ButtonStop.Visible = False
                    buttonStop1.Enabled = False
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                ' text2 is assigned before the thread starts, so 粘贴 begins with this clipboard
                ' text.
                mythread0 = New System.Threading.Thread(AddressOf 粘贴)
                mythread0.Start()
            Else
                procceing = False
                ButtonStop.Visible = False
                buttonStop1.Enabled = False
                MsgBox("剪贴板没有有效数据")
            End If


        End If
    End Sub

    ''' <summary>
    ''' The picture path is passed to the shell; a missing file or missing association is ignored
    ''' silently.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) '打开示例图片
        Try
            Process.Start(picpath)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) '数据处理
        ' The grid is reset before mapping, because the loop below writes rows by index from 0.
        ButtonReset.PerformClick()
        If My.Computer.Clipboard.ContainsText Then
            Dim aChar As String = ControlChars.Quote
            text2 = My.Computer.Clipboard.GetText.ToString.Replace(aChar, "")
            Dim lines As String() = Nothing
            Dim separator As String = CRLF2
            Dim columns As String()
            If text2.Length > 0 Then
                ' Unlike the threaded paste, this path splits on CRLF, so each element is one full
                ' record.
                lines = text2.Split(New String() {vbCrLf}, StringSplitOptions.None)

                '检查第一条是否符合格式
                If lines(If(lines.Length > 1, 1, 0)).Split(separator).Length < 33 Then
                    ' Yes aborts; No continues and maps whatever fields exist, with missing ones
                    ' skipped by the per-field Try blocks.
                    If MsgBox("不是预料之中的格式.请检查源数据. 预期字段 33,数据字段 " & lines(If(lines.Length > 1, 1, 0)).Split(separator).Length & vbCrLf & vbCrLf & vbCrLf & "按[否]强制使用数据", vbYesNo, "格式检查") = vbYes Then
                        Exit Sub
                    End If
                End If

                CheckBoxSQLBeta.Checked = True '避免格式转换
                CheckBoxDtoRemark.Checked = True
                Dim i As Integer
                Try
                    ' The loop writes Rows(i) for every i up to lines.Length - 1, so this copy
                    ' step must give the grid at least lines.Length rows.
                    Me.ProductsDataGridView.Rows.AddCopies(0, lines.Length - 1)
                    Application.DoEvents()
                Catch ex As Exception
                    Exit Sub
                End Try

                ProgressBar1.Maximum = lines.Length - 1
                ProgressBar1.Visible = True
                For i = 0 To lines.Length - 1
                    ' stop1 is read once per record, so a stop request ends the loop between rows,
                    ' never in the middle of one.
                    If stop1 Then Exit For
                    With Me.ProductsDataGridView.Rows(i).Cells
                        step1 += 1
                        ' The UI is refreshed every ProgressBarStep rows, then the counter
                        ' restarts at 0. With 101 elements and i = 49, the label shows 50 %.
                        If step1 = My.MySettings.Default.ProgressBarStep Then
                            ProgressBar1.Value = i
                            If My.Settings.Language = "es-ES" Then
                                LabelMsg.Text = i + 1 & "/" & lines.Length - 1 & " Hecho " & CInt((i + 1) / (lines.Length - 1) * 100) & " %"
                            Else
                                LabelMsg.Text = "处理总记录" & lines.Length - 1 & "中的第" & i + 1 & "条,完成度" & CInt((i + 1) / (lines.Length - 1) * 100) & " %  处理时间: " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟"
                            End If
                            Application.DoEvents()
                            step1 = 0
                        End If
                        ' Each record is split into fields; any field index beyond the last one
                        ' throws, and the matching Catch leaves that cell unchanged.
                        columns = lines(i).Split(separator)
                        '导入开始
                        Try
                            ' The filter rule from the settings removes every character it
                            ' matches, and the trailing CR is trimmed before the value is stored.
                            columns(0) = System.Text.RegularExpressions.Regex.Replace(columns(0), My.Settings.TxtFilterRule, "") '1.C.Producto (USERCODE)
                            .Item("UserCode").Value = columns(0).TrimEnd(ControlChars.Cr)
                        Catch
                        End Try

                        Try
                            columns(5) = System.Text.RegularExpressions.Regex.Replace(columns(5), My.Settings.TxtFilterRule, "")
                            .Item("BarCode").Value = columns(5) '2.Codigo de Barras
                        Catch
                        End Try
                        Try
                            ' Fields 1 and 2 are joined with an asterisk when field 2 is
                            ' non-empty, so "Leche" and "1L" give "Leche*1L"; otherwise field 1
                            ' alone is used.
                            If columns.Length > 1 Then .Item("ProductName").Value = If(columns.Length > 2 AndAlso columns(2).Length > 0, columns(1) & "*" & columns(2), columns(1)) '3.名称
                        Catch

                        End Try
                        Try
                            .Item("PricePurchase").Value = columns(9) '6.Precio coste
                        Catch

                        End Try
                        Try
                            .Item("UnitPrice").Value = columns(14) '7.Precio Venta
                        Catch

                        End Try
                        Try
                            ' Only a positive numeric field 22 is stored; with fewer than 23
                            ' fields the index throws and the Catch sets the multiple to 1.
                            If Tools.IsNumeric(columns(22), False) Then
                                If CInt(columns(22)) > 0 Then
                                    .Item("QuantityPerUnit2nd").Value = columns(22) '8.Multiplo y tipo de multiplo
                                End If
                            End If
                        Catch ex As Exception
                            .Item("QuantityPerUnit2nd").Value = 1
                        End Try
                        Try
                            ' Same rule as field 22: a positive numeric field 21 is stored, and an
                            ' exception falls back to 1 in a nested Try so a second failure stays
                            ' silent.
                            If Tools.IsNumeric(columns(21), False) Then
                                If CInt(columns(21)) > 0 Then
                                    .Item("QuantityPerUnit").Value = columns(21) '8.1 默认数量
                                End If
                            End If
                        Catch

                            Try
                                .Item("QuantityPerUnit").Value = 1
                            Catch
                            End Try
                        End Try
                        Try
                        Catch
                        End Try
                        Try
                            ' Field 10 fills the second sale price only when it is numeric;
                            ' otherwise the cell keeps its copied value.
                            If Tools.IsNumeric(columns(10), False) Then

                                .Item("UnitPrice2").Value = columns(10) '8.2 售价2
                            End If

                        Catch
                        End Try
                        Try
                        Catch
                        End Try
                        '备注
                        Try
                            ' The whole string is built before assignment, so a record with fewer
                            ' than 33 fields gets no remark at all.
                            .Item("remark").Value = "更新日期 " & columns(32) & vbCrLf & "供应商   " & columns(15) & vbCrLf & "类别     " & columns(6) & vbCrLf
                        Catch
                        End Try
                        Try
                        Catch
                        End Try
                        Try
                        Catch
                        End Try

                        Try
                            If Tools.IsNumeric(columns(24), False) Then
                                ' Whole-number rates above 1 are treated as percentages: "21"
                                ' becomes 21 / 100 = 0.21 before formatting, while "1" or "0" is
                                ' stored unchanged.
                                .Item("iva").Value = If(CInt(columns(24)) > 1, FormatNumber_SaleDiamelBits2(CDbl(columns(24)) / 100), columns(24)) '18.Iva compra
                            End If

                        Catch
                        End Try
                        Try
                            If Tools.IsNumeric(columns(6), False) Then
                                ' Field 6 goes to Categoria only when numeric; a category name is
                                ' used only in the remark.
                                .Item("Categoria").Value = columns(6) '19.Categoria
                            End If
                        Catch
                        End Try

                        Try
                        Catch
                        End Try

                    End With
                    ' With CheckBox4 unchecked the UI is pumped after every row, which keeps it
                    ' responsive but slows large imports; checked, it refreshes only every
                    ' ProgressBarStep rows.
                    If Not CheckBox4.Checked Then
                        Application.DoEvents()
                    End If
                Next
            Else
            End If
            ' watch is only stopped here; its start lies outside this method.
            watch.Stop()
            Try
                ' A first row whose UserCode is "COD" is a header line and is dropped; an empty
                ' grid or null cell is absorbed by the Catch.
                If ProductsDataGridView.Rows(0).Cells("UserCode").Value = "COD" Then
                    ProductsDataGridView.Rows.RemoveAt(0)
                End If
            Catch
            End Try

            ' These resets run only when the clipboard held text, which is the only case where the
            ' stop buttons were shown.
            ProgressBar1.Visible = False
            ButtonStop.Visible = False
            buttonStop1.Enabled = False
            procceing = False
        End If


    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) '过滤
        Try
            ' Previews the rule on sample text; an invalid pattern raises an exception whose
            ' message is shown instead of a result.
            TextBoxEND.Text = System.Text.RegularExpressions.Regex.Replace(TextBoxORG.Text, TextBoxRule.Text, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) '还原默认过滤规则
        ' The negated class removes every character except ASCII letters, digits, the CJK
        ' ideograph range and the listed symbols.
        TextBoxRule.Text = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
    End Sub
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) '过滤规则切换
        ' Any change to one of the filter check boxes rebuilds the rule.
        fiter()
    End Sub
    Private Sub fiter() '过滤规则切换
        ' Starting from the default each time keeps repeated toggles from piling up edits on an
        ' already changed rule.
        TextBoxRule.Text = "[^a-zA-Z\d\u4e00-\u9fa5.\-(){}\[\]<>@#$%*/\\]"
        If CheckBoxFchn.Checked Then
            ' Removing the CJK range and the dot from the kept set makes the rule strip those
            ' characters too.
            TextBoxRule.Text = TextBoxRule.Text.Replace("\u4e00-\u9fa5.", "")
        End If
        If CheckBoxFsimplo.Checked Then
            ' Dropping the symbol list from the class makes those symbols removable.
            TextBoxRule.Text = TextBoxRule.Text.Replace("\-(){}\[\]<>@#$%*/\\", "")
        End If
        If CheckBoxFano.Checked Then
            ' Inside the negated class, \W keeps every non-word character, so letters and
            ' underscore become removable: with only this box checked, "Ab1-" filters to "1-".
            TextBoxRule.Text = TextBoxRule.Text.Replace("a-zA-Z", "\W")
        End If


        'Note: A control character cannot be matched

        '\u4e00-\u9fa5 中国汉字
        '\u00a2-\u00a5 货币￠-￥
        '\p{S} 任何货币符号	   
        '\p{Sm} 数学符号
        'Symbolic Other 	\p{So} 其它符号	￦

        '\W+ 任何非文字
        '\W  任何字符，不属于a-zA-Z0-9或下划线的字符 ,请使用 '\W'
        '[\W1]+|[\W2]+ 只能接受字符1或者字符2，不能接受它们以外的字符。
        '[\W1[数量]|\W2[数量]|\W3[数量]]
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) '打开正则介绍
        Try
            ' Any failure to open the page is ignored.
            Process.Start("http://regex-tutorial.example/")
        Catch ex As Exception
        End Try
        '\x有关单个字符的帮助x 空格	\x20   ? 	\x3F

    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        FormImportSupplie.Show()
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        MsgBox("可以添加类别名称，系统会自动检测使用已经存在类别或者添加新类别")
    End Sub


    Private Sub ButtonImpOther_Click(sender As Object, e As EventArgs)
        ContextMenuStrip1.Show()
        ' Position is set after Show, from half of the form's height and width.
        ContextMenuStrip1.Top = Me.Height / 2
        ContextMenuStrip1.Left = Me.Width / 2
    End Sub


    Private Sub TabPage2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBoxQ1_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ButtonDefecto_Click(sender As Object, e As EventArgs)
        ' Holds 21 two-digit pairs, one per spinner in the order NUpDown01 to NUpDown21, and
        ' resetDirectImportFormat applies it at once.
        TextBoxAlbformat.Text = "010203170414100509121308070611151618192021" '主税率对齐
        resetDirectImportFormat()
    End Sub

    Private Sub ButtonApply_Click(sender As Object, e As EventArgs)
        ' Saves first, then reapplies; with no argument, 还原格式 reads TextBoxAlbformat when it is
        ' non-empty and the saved setting otherwise.
        My.Settings.Save()
        resetDirectImportFormat()
        ButtonApply.Enabled = False
    End Sub

    ''' <summary>
    ''' The order of calls has no effect, because each control finds its own slice by name; the
    ''' first failure skips the remaining controls, and those already set keep their new values.
    ''' </summary>
    Private Sub resetDirectImportFormat(Optional format As String = Nothing)
        Try
            还原格式(NUpDown01, format)
            还原格式(NUpDown02, format)
            还原格式(NUpDown03, format)
            还原格式(NUpDown17, format)
            还原格式(NUpDown04, format)
            还原格式(NUpDown14, format)
            还原格式(NUpDown10, format)
            还原格式(NUpDown05, format)
            还原格式(NUpDown09, format)
            还原格式(NUpDown12, format)
            还原格式(NUpDown13, format)
            还原格式(NUpDown08, format)
            还原格式(NUpDown07, format)
            还原格式(NUpDown06, format)
            还原格式(NUpDown11, format)
            还原格式(NUpDown15, format)
            还原格式(NUpDown16, format)
            还原格式(NUpDown18, format)
            还原格式(NUpDown19, format)
            还原格式(NUpDown20, format)
            还原格式(NUpDown21, format)
        Catch ex As Exception
            ' A slice that is not a number, lies outside a spinner's range or runs past the end of
            ' the string lands here.
            MsgBoxDS("格式不正确", "POS", "Formato no corecto", "", False, "", "", "Format no corect", "", eTipoDato.TituloVentanaVerde, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
        End Try

    End Sub

    Public Sub 还原格式(ByRef ctrl As NumericUpDown, Optional format As String = Nothing)
        ' The last two characters of the control name give the slot, so NUpDown14 gives i = 14 and
        ' reads characters 26 and 27.
        Dim i = CInt(ctrl.Name.Substring(ctrl.Name.Length - 2, 2))
        ' An explicit format argument wins over the text box, and the text box wins over the saved
        ' setting.
        ctrl.Value = If(format, If(String.IsNullOrEmpty(TextBoxAlbformat.Text), My.Settings.DirectImportFormat, TextBoxAlbformat.Text)).Substring((i - 1) * 2, 2)

    End Sub

    Private Sub creatDirectImportFormat()
        Try
            ' Clearing first and appending in ascending order 01 to 21 places each value at the
            ' slot 还原格式 expects.
            TextBoxAlbformat.Text = String.Empty
            提取格式(NUpDown01)
            提取格式(NUpDown02)
            提取格式(NUpDown03)
            提取格式(NUpDown04)
            提取格式(NUpDown05)
            提取格式(NUpDown06)
            提取格式(NUpDown07)
            提取格式(NUpDown08)
            提取格式(NUpDown09)
            提取格式(NUpDown10)
            提取格式(NUpDown11)
            提取格式(NUpDown12)
            提取格式(NUpDown13)
            提取格式(NUpDown14)
            提取格式(NUpDown15)
            提取格式(NUpDown16)
            提取格式(NUpDown17)
            提取格式(NUpDown18)
            提取格式(NUpDown19)
            提取格式(NUpDown20)
            提取格式(NUpDown21)
        Catch ex As Exception
            MsgBoxDS("格式不正确", "POS", "Formato no corecto", "", False, "", "", "Format no corect", "", eTipoDato.TituloVentanaVerde, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
        End Try

    End Sub

    Public Sub 提取格式(ByRef ctrl As NumericUpDown) '从控件读取数据到TextBoxAlbformat
        ' Values are padded to two digits, so 7 becomes "07"; a value of 100 or more would take
        ' three characters and shift every later slot.
        TextBoxAlbformat.Text += ctrl.Value.ToString.PadLeft(2, "0")

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
        creatDirectImportFormat()
    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            FormRemoteSQLStr.Show()
            FormRemoteConStrAgente.Show()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button自定义数据连接导入_Click(sender As Object, e As EventArgs)

        ' Runs only when a source connection string is saved; impSQLFormat is set before
        ' downloadDatas is called.
        If My.Settings.ConnectionStringORG.Length > 0 Then
            impSQLFormat = My.Settings.ConnectionStringORG
            downloadDatas()
        End If

    End Sub

    ''' <summary>
    ''' 5 自定义SQL连接
    '''     1   1.C.Producto
    '''     2   2.Codigo de Barras
    '''     3   3.Descripcion Producto
    '''     4   4.Descripcion Corta
    '''     5   5.Cod. Departamento
    '''     6   6.Nombre del departamento
    '''     7   7.Cod. Sección
    '''     8   8.Nombre de Sección
    '''     9   9.Cod. Familia
    '''     10  10.Nombre de Familia
    '''     11  11.Cod. Subfamilia
    '''     12  12.Nombre de Subfamilia
    '''     13  13.Precio coste
    '''     14  14.Precio Venta
    '''     15  15.Multiplo y tipo de multiplo
    '''     16  16.Precio venta por mulplo
    '''     17  17.Plu Báscula
    '''     18  18.Caract. 1
    '''     19  19.Caract. 2
    '''     20  20.Caract. 3
    '''     21  21.Fecha expiración
    '''     22  22.C.Proveedor
    '''     23  23.Nombre Proveedor
    '''     24  24.Iva compra
    '''     25  25.Iva venta
    '''     26  26.Cod. Categoria
    '''     27  27.Nombre Categoria
    '''     28  28.Cod. Tarifa
    '''     29  29.Nombre de Tarifa
    '''     30  30.Estado 0 Activo 1 Desac
    '''     31  31.Fecha ult. compra
    '''     32  32.Fecha ult. venta
    '''     33  33.Fecha actualización
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs)
        ' Flags are reset and the stop buttons shown before the grid text is built, as in the
        ' clipboard path.
        stop1 = False
        procceing = True
        step1 = 1
        CheckBoxDirectImportFormatCheck.Checked = True
        CheckBoxSQLBeta.Checked = True
        Dim aChar As String = ControlChars.Quote
        ButtonStop.Visible = True
        buttonStop1.Enabled = True
        Dim sb As New StringBuilder

        Dim columns As String = ""
        Dim column2 As String = ""
        For j As Integer = 0 To Me.DataGridViewOrgIMP.Rows.Count - 1
            For i As Integer = 0 To Me.DataGridViewOrgIMP.Columns.Count - 1
                ' Only visible columns are exported, so hiding a column removes it from the field
                ' order the import sees.
                If Me.DataGridViewOrgIMP.Columns(i).Visible Then
                    ' Null cells become empty strings so field positions stay aligned; every
                    ' value, including the last in a row, is followed by CRLF2.
                    columns = If(DataGridViewOrgIMP.IsNull(DataGridViewOrgIMP(i, j)), "", Me.DataGridViewOrgIMP(i, j).Value)
                    sb.Append(columns & CRLF2)
                End If
            Next
            ' Each grid row ends with CRLF, which gives text2 the same record layout as pasted
            ' text.
            sb.Append(ControlChars.Cr & ControlChars.Lf)
        Next

        text2 = sb.ToString
        TabControl1.SelectTab(0)
        Try
            ' Adds RowCount copies of row 0 to the product grid before the worker thread fills it.
            Me.ProductsDataGridView.Rows.AddCopies(0, DataGridViewOrgIMP.RowCount)
            Application.DoEvents()
        Catch ex As Exception
            Exit Sub
        End Try
        mythread0 = New System.Threading.Thread(AddressOf 粘贴)
        mythread0.Start()
    End Sub

    Private Sub Button4_Click_2(sender As Object, e As EventArgs)
        ' Uses the saved custom connection string and does nothing when it is empty.
        If My.Settings.ConnectionStringORGcusStr.Length > 0 Then
            impSQLFormat = My.Settings.ConnectionStringORGcusStr
            downloadDatas()
        End If
    End Sub

    Private Sub Button3_Click_3(sender As Object, e As EventArgs)

        Try
            ' Strips every character in the CJK ideograph range from the sample text.
            TextBoxEND.Text = System.Text.RegularExpressions.Regex.Replace(TextBoxORG.Text, "[\u4e00-\u9fa5]", "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click_2(sender As Object, e As EventArgs) '去掉中文 导入前
        去除中文()
    End Sub

    Private Sub 去除中文()
        Dim i As Integer
        For i = 0 To Me.ProductsDataGridView.RowCount - 1
            Try
                ' Column index 2 is cleaned in every row; a failure on one row is ignored and the
                ' loop moves on.
                Dim c = CStr(Me.ProductsDataGridView.Item(2, i).Value)
                Me.ProductsDataGridView.Item(2, i).Value = System.Text.RegularExpressions.Regex.Replace(c, "[\u4e00-\u9fa5]", "")
            Catch ex As Exception
            End Try

        Next
    End Sub

    Friend Sub openExcelFile()
        ' Only a return value of 1 from the dialog goes on to the file picker.
        If MsgBoxDS2("打开Excel文件导入吗？", "Importe con archivo Excel?", "", "确定", "取消", "") = 1 Then
            Try
                Dim f2 As New OpenFileDialog()
                With f2
                    .DefaultExt = "xls"
                    .Filter = "Excel文件|*.xls;*.xlsx|csv文件|*.csv|txt文件|*.txt"
                    .Title = "打开Excel文件导入"
                    If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        Dim fileName = .FileName
                        ' No sheet names, or an empty list, is reported as an unreadable or empty
                        ' file.
                        Dim names = ClassFiles.ExcelSheetName(fileName, False)
                        If names Is Nothing OrElse names.Count = 0 Then
                            MsgBox("系统异常：导入文件格式错误/文件不能识别/数据为空。")
                        Else
                            ' On the first tab the product grid is cleared, along with 单据, and
                            ' rebound to the file; on any other tab the data goes to
                            ' DataGridViewOrgIMP and the second tab is selected.
                            If TabControl1.SelectedIndex = 0 Then
                                Try
                                    ProductsDataGridView.DataSource = Nothing
                                    ProductsDataGridView.Rows.Clear()
                                    单据.Clear()
                                Catch : End Try

                                ' Only the first table of the returned data set is shown.
                                ProductsDataGridView.DataSource = ClassFiles.ExcelDataSource(fileName, names, False).Tables(0)
                                ProductsDataGridView.Refresh()
                            Else
                                TabControl1.SelectedIndex = 1
                                DataGridViewOrgIMP.DataSource = ClassFiles.ExcelDataSource(fileName, names, False).Tables(0)
                                DataGridViewOrgIMP.Refresh()

                            End If
                        End If

                    End If
                    ' Disposed after use, whether or not a file was chosen.
                    .Dispose()
                End With
                f2 = Nothing
            Catch ex As Exception
                MsgBoxDS2(ex.Message, "", "", "确定", "取消", "")
            End Try
        Else

        End If
    End Sub

    Private Sub ButtonImportExcel_Click(sender As Object, e As EventArgs)
        openExcelFile()
    End Sub

    Private Sub ButtonImportExcel_ButtonClick(sender As Object, e As EventArgs)

    End Sub

    Private Sub ButtonImportFromCopy_Click(sender As Object, e As EventArgs)
        粘贴功能入口()
    End Sub

    Private Sub Button执行添加_ButtonClick(sender As Object, e As EventArgs)
        执行添加()
    End Sub

    Private Sub 预处理数据ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        预处理数据()
    End Sub

    Private Sub buttonRemoveChn_Click(sender As Object, e As EventArgs)
        去除中文()
    End Sub

    Private Sub buttonClear_Click(sender As Object, e As EventArgs)
        清空()
    End Sub

    Private Sub buttonStop1_Click(sender As Object, e As EventArgs)
        停止()
    End Sub

    Private Sub 名字为空自动复制编号ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        名字为空自动复制编号ToolStripMenuItem.Checked = Not 名字为空自动复制编号ToolStripMenuItem.Checked
        ' The menu check and the setting are each flipped on their own, so they stay in step only
        ' while they start out equal.
        My.Settings.DirectImportAutoCopyNameFromUserCode = Not My.Settings.DirectImportAutoCopyNameFromUserCode
        My.Settings.Save()
    End Sub

    Private Sub 自由编辑模式ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        自由编辑模式ToolStripMenuItem.Checked = Not 自由编辑模式ToolStripMenuItem.Checked
        ' Same toggle pattern: the menu check and the saved setting are inverted separately, and
        ' the setting is saved at once.
        My.Settings.DirectImportFreeStyleEdit = Not My.Settings.DirectImportFreeStyleEdit
        My.Settings.Save()
    End Sub
End Class
End Namespace
