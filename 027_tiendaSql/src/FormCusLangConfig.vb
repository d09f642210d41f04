' Shows the language rows of the DSP_CONFIG table in a grid, one column per language, and lets the
' user edit them. The grid is filled through the table adapter's FillLANG or FillLANG_serch. Edits
' are written back with Validate, EndEdit and then Update, both when the search box changes and
' when the form closes. Other buttons export the grid to Excel, clear the String2 value of the
' LANG_Lang_ver row in TransString and rebuild multi_leng_str, or look up a text across the
' TransString columns and select the matching grid row.
Namespace tienda_Sql
Public Class FormCusLangConfig
    Private Sub DSP_CONFIGBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' EndEdit has to run before Update so that the row being edited is committed to the
        ' DataTable, or its change would not be sent.
        Me.Validate()
        Me.DSP_CONFIGBindingSource.EndEdit()
        Me.DSP_CONFIGTableAdapter.Update(Me.JalvitiaDataSet.DSP_CONFIG)

    End Sub

    ''' <summary>
    ''' Edits are saved here and before the filter reloads the grid. If Update throws, the message is shown and closing is cancelled,
    ''' so the window stays open with the edits still in the grid.
    ''' </summary>
    Private Sub FormCusLangConfig_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Validate()
            Me.DSP_CONFIGBindingSource.EndEdit()
            Me.DSP_CONFIGTableAdapter.Update(Me.JalvitiaDataSet.DSP_CONFIG)
        Catch ex As Exception
            MsgBox("数据格式错误。" + vbNewLine + ex.Message)
            e.Cancel = True
        End Try
    End Sub


    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormCusLangConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is filled before the headers are renamed, and the headers are then set by
        ' position. Column 0 keeps its own header.
        Me.DSP_CONFIGTableAdapter.FillLANG(Me.JalvitiaDataSet.DSP_CONFIG)
        ' If the grid has fewer columns than expected, the exception is swallowed and the
        ' remaining headers keep their designer text.
        Try
            Me.Lang_CONFIGDataGridView.Columns(1).HeaderText = "0 西班牙语(Español)"
            ' The left-to-right mark keeps the closing parenthesis directly after the Latin text.
            Me.Lang_CONFIGDataGridView.Columns(2).HeaderText = "1 法语(Français" & ChrW(&H200E) & ")"
            Me.Lang_CONFIGDataGridView.Columns(3).HeaderText = "2 简体中文(Simple Chinese)"
            Me.Lang_CONFIGDataGridView.Columns(4).HeaderText = "3 波兰语"
            Me.Lang_CONFIGDataGridView.Columns(5).HeaderText = "4 加泰罗尼亚语(Català)"
            Me.Lang_CONFIGDataGridView.Columns(6).HeaderText = "5 德语(Deutsch)"
            Me.Lang_CONFIGDataGridView.Columns(7).HeaderText = "6 意大利语(Italiana)"
            Me.Lang_CONFIGDataGridView.Columns(8).HeaderText = "7 英文(English)"
            Me.Lang_CONFIGDataGridView.Columns(9).HeaderText = "8 葡萄牙语(Português)"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        ' The file name gets the current date and time appended, so repeated exports get distinct
        ' names.
        DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.Lang_CONFIGDataGridView, "Lang_ " & Now, 1, False, False, False, False, "", Nothing)
    End Sub

    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Only Retry resets. Abort and Ignore leave everything as it is.
        If MsgBox("Click Retry to Reset to default", MsgBoxStyle.AbortRetryIgnore) = MsgBoxResult.Retry Then
            SQL_quiry1("update TransString set String2=''  WHERE String1 like N'LANG_Lang_ver'", False, False)
            ' An empty PrintTicketLang1 setting is treated as 0, so "7" gives 7 and "" gives 0. A
            ' non-numeric setting makes CInt throw.
            multi_leng_str = New ClassTicketStr(CInt(If(My.Settings.PrintTicketLang1.Length = 0, "0", My.Settings.PrintTicketLang1)))
            ' The grid is reloaded so it shows the values after the reset.
            Me.DSP_CONFIGTableAdapter.FillLANG(Me.JalvitiaDataSet.DSP_CONFIG)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim strbarcode As String
        Dim retCount As Integer

        Try
            strbarcode = InputBox("条码", "查找号码", "")
            ' InputBox returns an empty string on Cancel as well, so Cancel also exits here.
            If (strbarcode.Length = 0) Then Exit Sub
            ' Every strIndex placeholder is replaced with the input, and single quotes are doubled
            ' first. For example, O'Hara becomes O''Hara, which stays inside the N'...' literal.
            ' The String1 value returned replaces strbarcode.
            strbarcode = SQL_quiry1(("SELECT     String1  FROM         TransString  WHERE     (String1 LIKE N'LANG_%') and (" _
                                      + vbTab + "(String2 LIKE N'%strIndex%') or " _
                                      + " (String3 LIKE N'%strIndex%') or " _
                                      + " (String4 LIKE N'%strIndex%') or " _
                                      + " (String5 LIKE N'%strIndex%') or " _
                                      + " (String6 LIKE N'%strIndex%') or  " _
                                      + " (String7 LIKE N'%strIndex%') or " _
                                      + " (String8 LIKE N'%strIndex%') or " _
                                      + " (String9 LIKE N'%strIndex%') or " _
                                      + " (String10 LIKE N'%strIndex%') or " _
                                      + " (String11 LIKE N'%strIndex%') or  " _
                                      + " (String12 LIKE N'%strIndex%') or " _
                                      + " (String13 LIKE N'%strIndex%')) ").Replace("strIndex", strbarcode.Replace("'", "''")), True, False)
            For Each row As DataGridViewRow In Lang_CONFIGDataGridView.Rows

                ' The returned key is compared with each grid row's key column. A match moves the
                ' current cell to that row and reports its 1-based number, so index 4 shows row 5.
                If row.Cells("DataGridViewTextBoxColumn2").Value = strbarcode Then
                    Lang_CONFIGDataGridView.CurrentCell = row.Cells(1)
                    MsgBox("第" + (row.Index + 1).ToString + "行", MsgBoxStyle.Information, "查找结果")
                    retCount += 1
                End If
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            Me.Validate()
            Me.DSP_CONFIGBindingSource.EndEdit()
            Me.DSP_CONFIGTableAdapter.Update(Me.JalvitiaDataSet.DSP_CONFIG)
        Catch ex As Exception
            MsgBox("数据格式错误。" + vbNewLine + ex.Message)
            ' If the save fails, the refill is skipped, so the grid keeps the unsaved edits.
            Exit Sub
        End Try
        If TextBox1.TextLength > 0 Then
            ' ClearBeforeFill is set, so edits are written to the database above before each refill.
            ' An empty box reloads the full list.
            Me.DSP_CONFIGTableAdapter.FillLANG_serch(Me.JalvitiaDataSet.DSP_CONFIG, "%" & TextBox1.Text & "%")
        Else
            Me.DSP_CONFIGTableAdapter.FillLANG(Me.JalvitiaDataSet.DSP_CONFIG)
        End If
    End Sub
End Class
End Namespace
