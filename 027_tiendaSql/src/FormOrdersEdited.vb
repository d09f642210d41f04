' A form that loads a log of order edits through ReportService, shows it in dgv单据多次编辑 and exports
' that grid to Excel. The Load handler refreshes UcSelectDate1, wires its search and export
' buttons, runs one query through 初始化 and then fills ComboBox多点数据 on a background task. _itemList
' is shared state: 初始化 replaces it on every query, and the column-sort handler re-sorts it and
' rebinds the grid. Choosing an entry in ComboBox多点数据 stores its value in _dataService.多点数据选定
' before re-running 初始化, so the new query already uses that selection.
Imports tienda_Sql
Imports tienda_Sql.MyFunctionCommon
Imports tienda_Sql.MyFunctionReportOrder
Imports DORVOLIO
Imports DORVOLIO.ClassExpToFile
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports DORVOLIO.win.Util

Namespace tienda_Sql
Public Class FormOrdersEdited
    Protected _dataService As ReportService
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    ''' <summary>
    ''' Result of the latest 初始化 call. The sort handler sorts this list rather than the grid's rows,
    ''' so it has to be replaced on every query.
    ''' </summary>
    Dim _itemList As New List(Of Sys_log)

    Public Sub New(dataService As ReportService, 公共 As GlobalValue, state As SessionState)
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        _dataService = dataService
        _公共 = 公共
        _state = state
        HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormOrdersEdited_load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reload comes first because 初始化 reads Apply and CheckBoxAllDates from this control.
        UcSelectDate1.Reload()
        AddHandler UcSelectDate1.btnSearch.Click, Sub() 初始化()
        AddHandler UcSelectDate1.btnExportExcel.Click, Sub() 导出_单据多次编辑()
        初始化()
        懒加载DropDown多点数据()

        ' Clicking a column header passes the header's binding name and "asc" or another mode to
        ' the handler below, which binds a freshly sorted copy of _itemList.
        dgv单据多次编辑.DGV点击排序()
        dgv单据多次编辑.DGV点击排序Handler(
            Sub(columnBindingName As String, sortMode As String, dgv As DataGridView)
                dgv.DataSource = _dataService.CustomSort(Of Sys_log)(columnBindingName, sortMode = "asc", _itemList)
            End Sub)
    End Sub


    ''' <summary>
    ''' Runs on a thread-pool task, so every change to the combo box goes through Invoke. If no 多点数据
    ''' has been loaded and ReportHide is set, the combo box shows a placeholder and loads the data
    ''' on its first click. Once the data is there, the second block binds it.
    ''' </summary>
    Private Sub 懒加载DropDown多点数据()
        Task.Run(Sub()
                     If _公共.多点数据 Is Nothing AndAlso AuthoritysOld.ReportHide Then
                         Invoke(Sub()
                                    ComboBox多点数据.Text = "分店..."
                                    ComboBox多点数据.Visible = True
                                End Sub)
                         AddHandler ComboBox多点数据.Click, Sub(s, e)
                                                                 ' Once data is loaded, a click only opens the list
                                                                 ' and does not load it again.
                                                                 If Not (_公共.多点数据 Is Nothing) Then
                                                                     Exit Sub
                                                                 End If
                                                                 Invoke(Sub()
                                                                            ComboBox多点数据.Text = "Loading..."
                                                                            ComboBox多点数据.Visible = True
                                                                        End Sub)
                                                                 ' The warm-up runs inside the click handler, and the
                                                                 ' recursive call then runs the checks again so the
                                                                 ' freshly loaded list gets bound.
                                                                 App.多点数据预热()
                                                                 懒加载DropDown多点数据()
                                                             End Sub
                     End If

                     ' An empty list counts the same as none: the combo box keeps its placeholder,
                     ' or stays hidden if it was never shown.
                     If Not (_公共.多点数据 Is Nothing) AndAlso _公共.多点数据.Any AndAlso AuthoritysOld.ReportHide Then
                         Invoke(Sub()
                                    ComboBox多点数据.DataSource = _公共.多点数据
                                    ComboBox多点数据.DisplayMember = NameOf(RemoteStrs.Name)
                                    ' SelectedValue therefore returns the SQL property of the
                                    ' chosen RemoteStrs, and that value is handed to the data
                                    ' service below.
                                    ComboBox多点数据.ValueMember = NameOf(RemoteStrs.SQL)
                                    ComboBox多点数据.Visible = True
                                    AddHandler ComboBox多点数据.SelectedValueChanged, Sub(s, e)
                                                                                          _dataService.多点数据选定 = ComboBox多点数据.SelectedValue
                                                                                          Me.Text = "单据多次编辑查询  -  " & ComboBox多点数据.Text
                                                                                          初始化()
                                                                                      End Sub
                                End Sub)

                     Else
                         ' Without 多点数据
                     End If
                 End Sub)
    End Sub

    ''' <summary>
    ''' Eager variant of the method above: it shows "Loading...", warms the data up on the
    ''' background task itself, and hides the combo box when nothing can be listed.
    ''' </summary>
    Private Sub 初始化DropDown多点数据()
        Task.Run(Sub()
                     Invoke(Sub()
                                ComboBox多点数据.Text = "Loading..."
                                ComboBox多点数据.Visible = True
                            End Sub)
                     If _公共.多点数据 Is Nothing AndAlso AuthoritysOld.ReportHide Then
                         App.多点数据预热()
                     End If

                     If Not (_公共.多点数据 Is Nothing) AndAlso _公共.多点数据.Any AndAlso AuthoritysOld.ReportHide Then
                         Invoke(Sub()
                                    ComboBox多点数据.DataSource = _公共.多点数据
                                    ComboBox多点数据.DisplayMember = NameOf(RemoteStrs.Name)
                                    ComboBox多点数据.ValueMember = NameOf(RemoteStrs.SQL)
                                    ComboBox多点数据.Visible = True
                                    AddHandler ComboBox多点数据.SelectedValueChanged, Sub(s, e)
                                                                                          _dataService.多点数据选定 = ComboBox多点数据.SelectedValue
                                                                                          Me.Text = "单据多次编辑查询  -  " & ComboBox多点数据.Text
                                                                                          初始化()
                                                                                      End Sub
                                End Sub)

                     Else
                         ' Without 多点数据
                         Invoke(Sub()
                                    ComboBox多点数据.Visible = False
                                End Sub)

                     End If
                 End Sub)
    End Sub

    Private Sub 初始化()
        ' The first two elements returned by Apply(True) are passed on together with the fixed
        ' "编辑" argument and the all-dates flag.
        Dim a = UcSelectDate1.Apply(True)
        _itemList = _dataService.单据多次编辑分析(a(0), a(1), "编辑", UcSelectDate1.CheckBoxAllDates.Checked)
        If _itemList.Any Then
            dgv单据多次编辑.DataSource = _itemList
            dgv单据多次编辑 = MethodTransGridViewTitle(dgv单据多次编辑, Nothing, New String() {
                                                       $"{NameOf(Sys_log.OrderDate)}|120", NameOf(Sys_log.OrderID), $"{NameOf(Sys_log.Employye)}|300", $"{NameOf(Sys_log.CompanyName)}|130", NameOf(Sys_log.MidSubTotal), NameOf(Sys_log.FinalSubTotal), NameOf(Sys_log.Diff),
                                                       NameOf(Sys_log.EmployeeName)
                                                       }, New String() {NameOf(Sys_log.MidSubTotal), NameOf(Sys_log.FinalSubTotal), NameOf(Sys_log.Diff)}, Nothing, 2)

            ' Row i matches item i because the list has just been bound in its own order. A
            ' colored row keeps its text color when selected, shown on a white selection
            ' background.
            For i = 0 To _itemList.Count - 1
                If _itemList(i).color IsNot Nothing Then
                    dgv单据多次编辑.Rows(i).DefaultCellStyle.ForeColor = _itemList(i).color.Value
                    dgv单据多次编辑.Rows(i).DefaultCellStyle.SelectionForeColor = _itemList(i).color.Value
                    dgv单据多次编辑.Rows(i).DefaultCellStyle.SelectionBackColor = Color.White
                End If
            Next
        Else
            ' Clearing the DataSource stops rows from the previous query from staying on screen
            ' after an empty result.
            dgv单据多次编辑.DataSource = Nothing
        End If
    End Sub

    Private Sub 导出_单据多次编辑()
        Try
            ' The grid is exported, not _itemList, so the current column sort is what gets
            ' written.
            ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, , dgv单据多次编辑, "导出_单据多次编辑_" & Now)
        Catch ex As Exception
            ' Export errors are reported in a dialog titled with the form's text, which includes
            ' the chosen branch name once one has been selected.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class

End Namespace
