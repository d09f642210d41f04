Imports System.IO
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection
Imports Newtonsoft.Json

Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20

    ' The handlers of the direct entry, as its older version FormPurchaseDirect names them: the
    ' imports, the add, stop and clear buttons, the options kept in the settings.

    Private Sub ButtonImportExcel_Click(sender As Object, e As EventArgs) Handles ButtonImportExcel.Click
        openExcelFile()
    End Sub

    Private Sub ButtonImportFromCopy_Click(sender As Object, e As EventArgs) Handles ButtonImportFromCopy.Click
        粘贴功能入口()
    End Sub

    Private Sub Button执行添加_ButtonClick(sender As Object, e As EventArgs) Handles Button执行添加.ButtonClick, 测试执行添加ToolStripMenuItem.Click
        执行添加()
    End Sub

    Private Sub buttonClear_Click(sender As Object, e As EventArgs) Handles buttonClear.Click, ButtonReset.Click
        清空()
    End Sub

    ''' <summary>The add or the paste that runs stops after the row it is on.</summary>
    Private Sub ButtonStop_Click(sender As Object, e As EventArgs) Handles ButtonStop.Click, buttonStop1.Click
        stop1 = True
    End Sub

    ''' <summary>The Chinese characters are taken out of the names (the third column) before the add.</summary>
    Private Sub buttonRemoveChn_Click(sender As Object, e As EventArgs) Handles buttonRemoveChn.Click
        For i = 0 To dgv录入.RowCount - 1
            Try
                dgv录入.Item(2, i).Value = System.Text.RegularExpressions.Regex.Replace(CStr(dgv录入.Item(2, i).Value), "[\u4e00-\u9fa5]", "")
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>Ten thousand numbered lines, pasted as the clipboard's would be: a trial of the add.</summary>
    Private Sub 一万测试ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 一万测试ToolStripMenuItem.Click
        清空()
        text2 = String.Join(vbCr, Enumerable.Range(1, 10000).Select(Function(i) String.Join(CRLF2, {"T" & i.ToString("00000"), "", "TEST " & i})))
        If dgv录入.RowCount = 0 Then 新添一行并光标移到新行第一列()
        dgv录入.Rows.AddCopies(0, 9999)
        粘贴()
    End Sub

    Private Sub 供应商信息导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 供应商信息导入ToolStripMenuItem.Click
        FormImportSupplie.Show()
    End Sub

    Private Sub 客户信息导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 客户信息导入ToolStripMenuItem.Click
        FormImpCustomer.Show()
    End Sub

    Private Sub 测试版客户导入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 测试版客户导入ToolStripMenuItem.Click, LinkLabel5.LinkClicked
        App.serviceProvider.GetService(Of FormImportDatas)()?.Show()
    End Sub

    Private Sub 名字为空自动复制编号ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 名字为空自动复制编号ToolStripMenuItem.Click
        名字为空自动复制编号ToolStripMenuItem.Checked = Not 名字为空自动复制编号ToolStripMenuItem.Checked
        My.Settings.DirectImportAutoCopyNameFromUserCode = 名字为空自动复制编号ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 自由编辑模式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 自由编辑模式ToolStripMenuItem.Click
        自由编辑模式ToolStripMenuItem.Checked = Not 自由编辑模式ToolStripMenuItem.Checked
        My.Settings.DirectImportFreeStyleEdit = 自由编辑模式ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 使用自定义格式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 使用自定义格式ToolStripMenuItem.Click
        使用自定义格式ToolStripMenuItem.Checked = Not 使用自定义格式ToolStripMenuItem.Checked
        My.Settings.DirectImportFormatCheck = 使用自定义格式ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    ' The options bound to a setting are kept when they change.
    Private Sub 设置选项_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged, CheckBoxSQLBeta.CheckedChanged
        If load_ok Then My.Settings.Save()
    End Sub

    ''' <summary>The remark column (where the discount is written) shows with the option.</summary>
    Private Sub CheckBoxDtoRemark_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxDtoRemark.CheckedChanged
        If dgv录入.Columns.Contains("remark") Then dgv录入.Columns("remark").Visible = CheckBoxDtoRemark.Checked
    End Sub

    ''' <summary>The supplier chosen gives its sales margin (SupplierFjson.Sales_profit_rate) to the prices the add works out.</summary>
    Private Sub LabelSupJSON_TextChanged(sender As Object, e As EventArgs) Handles LabelSupJSON.TextChanged
        Try
            Sales_profit_rate = If(JsonConvert.DeserializeObject(Of SupplierFjson)(LabelSupJSON.Text)?.Sales_profit_rate, "")
        Catch ex As Exception
            Sales_profit_rate = ""
        End Try
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        MsgBox("可以添加类别名称，系统会自动检测使用已经存在类别或者添加新类别")
    End Sub

    ''' <summary>The folder of the products' pictures.</summary>
    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Try
            System.Diagnostics.Process.Start(picpath)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The pictures of a folder and of its subfolders (two levels) into the products' picture
    ''' folder, each under its own file name (the product's code).
    ''' </summary>
    Private Sub ButtonImp2LaysPhoto_Click(sender As Object, e As EventArgs) Handles ButtonImp2LaysPhoto.Click
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Return
        Directory.CreateDirectory(picpath)
        Dim n = 0
        For Each d In {FolderBrowserDialog1.SelectedPath}.Concat(Directory.GetDirectories(FolderBrowserDialog1.SelectedPath))
            For Each f In Directory.GetFiles(d).Where(Function(x) {".jpg", ".jpeg", ".png", ".bmp"}.Contains(Path.GetExtension(x).ToLowerInvariant()))
                File.Copy(f, Path.Combine(picpath, Path.GetFileName(f)), True)
                n += 1
            Next
        Next
        MsgBox(n & " OK")
    End Sub

    ''' <summary>The time the add or the paste has been running, while it runs.</summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Not procceing Then
            Timer1.Stop()
            Return
        End If
        ProgressBar1.ToolTipText = watch.Elapsed.ToString("hh\:mm\:ss")
    End Sub

    ''' <summary>Ctrl+V pastes lines; Delete takes the selected rows out.</summary>
    Private Sub dgv录入_KeyDown(sender As Object, e As KeyEventArgs) Handles dgv录入.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.V Then
            粘贴功能入口()
            e.Handled = True
        ElseIf e.KeyCode = Keys.Delete AndAlso Not dgv录入.IsCurrentCellInEditMode Then
            For Each row As DataGridViewRow In dgv录入.SelectedRows
                If Not row.IsNewRow Then dgv录入.Rows.Remove(row)
            Next
            e.Handled = True
        End If
    End Sub

    ''' <summary>Escape stops the add or the paste.</summary>
    Private Sub dgv录入_KeyUp(sender As Object, e As KeyEventArgs) Handles dgv录入.KeyUp
        If e.KeyCode = Keys.Escape Then stop1 = True
    End Sub

End Class
End Namespace
