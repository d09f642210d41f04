' A two-tab form for viewing and editing two lists of records held by two data services. One grid
' shows InvoiceSerial rows from dataService and the other shows InvoiceSerialInfo rows from
' dataService2. Selecting or editing a cell copies that row's bound object into the matching
' service's objOneItem. Ending an edit saves that object straight away. The Load handler binds
' both grids to their services' _itemList and then calls Init with the session's fsql.
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO
Imports DORVOLIO.Models.Entity

Namespace tienda_Sql
Public Class FormInvoiceSerial
    ''' <summary>
    ''' dataService feeds dgv查询 and its paging button. dataService2 feeds dgv活动 and the add and save
    ''' buttons.
    ''' </summary>
    Protected dataService As FacturaSerielDataService
    Protected dataService2 As FacturaSerielInfoDataService
    Protected _公共 As GlobalValue
    Protected _state As SessionState

    Public Sub New(dataService As FacturaSerielDataService, 公共 As GlobalValue, state As SessionState, dataService2 As FacturaSerielInfoDataService)
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.dataService = dataService
        _公共 = 公共
        _state = state
        Me.dataService2 = dataService2
        ' This runs after InitializeComponent so that the designer-created controls already exist.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub dgv活动_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv活动.CellClick
        获得活动Item()
    End Sub

    Private Sub dgv活动_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgv活动.CellBeginEdit
        获得活动Item()
    End Sub
    ''' <summary>
    ''' This is called on click, on begin edit and on end edit, so that SaveItem acts on the row
    ''' being touched. A row whose bound item is not an InvoiceSerialInfo, such as an empty new row,
    ''' leaves objOneItem unchanged.
    ''' </summary>
    Public Sub 获得活动Item()
        If Me.dgv活动.CurrentRow Is Nothing Then Return

        Dim r = Me.dgv活动.CurrentRow
        '更新model
        Dim model = TryCast(r.DataBoundItem, InvoiceSerialInfo)
        If model IsNot Nothing Then
            dataService2.objOneItem = model
        End If

    End Sub


    Private Sub ButtonReload_Click(sender As Object, e As EventArgs) Handles ButtonReload.Click
        ' Both services are reset, so both grids go back to their reloaded state.
        Me.dataService2.Reset()
        Me.dataService.Reset()
    End Sub


    Private Sub dgv查询_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv查询.CellClick
        获得活动Item查询()
    End Sub

    Private Sub dgv查询_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgv查询.CellBeginEdit
        获得活动Item查询()
    End Sub
    ''' <summary>
    ''' This mirrors 获得活动Item for dgv查询 and InvoiceSerial rows.
    ''' </summary>
    Public Sub 获得活动Item查询()
        If Me.dgv查询.CurrentRow Is Nothing Then Return

        Dim r = Me.dgv查询.CurrentRow
        '更新model
        Dim model = TryCast(r.DataBoundItem, InvoiceSerial)
        If model IsNot Nothing Then
            dataService.objOneItem = model
        End If
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        ' The new object becomes the current item and is appended to the bound list, so it shows
        ' up in dgv活动 and is what ButtonSave saves.
        dataService2.objOneItem = New InvoiceSerialInfo
        dataService2._itemList.Add(dataService2.objOneItem)
    End Sub

    Private Async Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Await dataService2.SaveItem()
        ' Success is signalled only by an empty SaveItemErrorMsg. On success the form returns to
        ' the first tab and reloads; otherwise the message is shown and nothing is reset.
        If String.IsNullOrEmpty(dataService2.SaveItemErrorMsg) Then
            TabControl1.SelectedIndex = 0
            dataService2.Reset()
        Else
            MsgBox(dataService2.SaveItemErrorMsg)
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 1 Then
            If dgv查询.Columns.Count > 0 Then
                ' The tab's Tag marks the grid as set up, so this runs once. If the grid has no
                ' columns yet, setup is retried on a later visit.
                If String.IsNullOrEmpty(TabControl1.SelectedTab.Tag) Then
                    dgv查询 = MethodTransGridViewTitle(dgv查询, {"ID"}, , , , 2) '添加排序
                    '未更改字段是不可修改的，直接创建的列是可以修改的,不添加模板列,简单不用解决冲突,保存的时候循环取数据源,只取更改数据即可
                    With dgv查询
                        .ReadOnly = False
                        .SelectionMode = DataGridViewSelectionMode.CellSelect
                    End With
                    TabControl1.SelectedTab.Tag = "true"
                End If
            End If
        End If
    End Sub

    Private Async Sub FormPromotions_LoadAsync(sender As Object, e As EventArgs) Handles MyBase.Load
        '先第一次绑定设置标题
        绑定设置项String(Me, "Title", dataService, DataSourceUpdateMode.OnPropertyChanged)

        ' The bindings are added before Init, so the loaded data appears through them.
        TabPage1.DataBindings.Add("Text", dataService2, "Title", True, DataSourceUpdateMode.OnPropertyChanged)
        dgv活动.DataBindings.Add("DataSource", dataService2, "_itemList", True, DataSourceUpdateMode.OnPropertyChanged)
        Await dataService2.Init(_state.fsql)

        '参考DGV方法连接自定义列
        Console.WriteLine("balbalbal")

        ' This is called after Init, so the grid already has columns from the bound data.
        dgv活动 = MethodTransGridViewTitle(dgv活动, {"ID"}, , , , 2, , , , , DataGridViewAutoSizeColumnsMode.Fill) '添加排序
        DGV点击排序(dgv活动)
        DGV点击排序Handler(dgv活动, Sub(columnBindingName, sortMode, dgv)
                                 ' Each header sort replaces DataSource with a sorted list built
                                 ' from _itemList. A sortMode of "asc" sorts ascending and any
                                 ' other value sorts descending.
                                 dgv.DataSource = ReportService.CustomSort(Of InvoiceSerialInfo)(columnBindingName, sortMode = "asc", dataService2._itemList)
                             End Sub)
        '未更改字段是不可修改的，直接创建的列是可以修改的,不添加模板列,简单不用解决冲突,保存的时候循环取数据源,只取更改数据即可
        With dgv活动
            .ReadOnly = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
        End With

        dgv查询.DataBindings.Add("DataSource", dataService, "_itemList", True, DataSourceUpdateMode.OnPropertyChanged)
        DGV点击排序(dgv查询)
        DGV点击排序Handler(dgv查询, Sub(columnBindingName, sortMode, dgv)
                                dgv.DataSource = ReportService.CustomSort(Of InvoiceSerial)(columnBindingName, sortMode = "asc", dataService._itemList)
                            End Sub)
        ' The button shows only while Ctrl后一页 is true. Clicking it calls LoadMore on the service
        ' directly.
        btnMore.DataBindings.Add("Visible", dataService, "Ctrl后一页", True, DataSourceUpdateMode.OnPropertyChanged)
        AddHandler btnMore.Click, AddressOf dataService.LoadMore
        Await dataService.Init(_state.fsql)
    End Sub

    Private 已初始化DGV As New List(Of Boolean) From {False, False}

    Private Async Sub dgv活动_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv活动.CellEndEdit

        获得活动Item()
        ' Every finished cell edit is saved at once, with no separate confirm step.
        Await dataService2.SaveItem()
    End Sub
    Private Async Sub dgv查询_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv查询.CellEndEdit
        获得活动Item查询()
        Await dataService.SaveItem()
    End Sub

End Class
End Namespace
