' Lets the user edit category records in a grid bound to the data service's item list, beside a
' read-only grid of parent categories. On load the form awaits dataService.Init, binds dgv类别 to
' _itemList, fills the parent grid through 父类加载 and generates columns with a sort callback and a
' new-row callback. Each finished cell edit first copies the current bound row into
' dataService.objOneItem through 获得Item and then awaits SaveItem, so that order matters. The _正在排序
' flag is shared by the sort callback and RowsRemoved, so rows dropped by a sort's rebinding raise
' no deletion toast.
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports Rookie.Component.FormExtensions

Namespace tienda_Sql
Public Class FormCategoriesEdit
    Protected dataService As CategoriesDto3DataService
    Protected _公共 As GlobalValue
    ''' <summary>
    ''' Supplies the fsql passed to dataService.Init when the form loads.
    ''' </summary>
    Protected _state As SessionState

    Public Sub New(dataService As CategoriesDto3DataService, 公共 As GlobalValue, _state As SessionState)

        ' 此调用是设计器所必需的。
        InitializeComponent()
        Me.dataService = dataService
        _公共 = 公共
        Me._state = _state
        HiDpiForeachPanelControls(Me)
    End Sub
    Sub 父类加载()
        ' Clearing columns and rows first lets this run on both load and reload without doubling
        ' the column or the rows.
        Me.dgv父类.Columns.Clear()
        Me.dgv父类.Rows.Clear()

        Me.dgv父类.ReadOnly = True
        Me.dgv父类.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv父类.Columns.Add("name", "父类")
        ' The list is read again and stored back on the service before each entry becomes a row.
        dataService._categories2 = dataService.FillCategories2()
        dataService._categories2.ForEach(Sub(a)
                                          ' The one-element array fills the single "name" column,
                                          ' so each row holds one category value.
                                          Me.dgv父类.Rows.Add({a})
                                      End Sub)
        DORVOLIO.i18nExtensions.翻译DGV(Me.dgv父类, False)

    End Sub


    Private Sub dgv父类_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv父类.CellClick
        If Me.dgv父类.CurrentRow Is Nothing Then Exit Sub
        ' The grid has only one column, so the clicked cell is always that value, and it becomes
        ' the search text.
        Dim id = Me.dgv父类.CurrentCell.Value.ToString()
        textBox_Search.Text = id
    End Sub

    Private Sub ButtonReload_Click(sender As Object, e As EventArgs) Handles ButtonReload.Click
        ' Reset runs before 父类加载 calls FillCategories2 again; the grid shows the list read again.
        dataService.Reset()
        ' Rebinding after Reset points the grid at _itemList as it stands after the reset.
        dgv类别.DataSource = dataService._itemList
        父类加载()
    End Sub

    Sub 获得Item()
        If Me.dgv类别.CurrentRow Is Nothing Then Exit Sub
        Dim dataGridViewRow As DataGridViewRow = Me.dgv类别.CurrentRow

        Try
            ' TryCast yields Nothing when the row's bound item is not a CategoriesDto3, so
            ' objOneItem can become Nothing instead of raising an error.
            dataService.objOneItem = TryCast(dataGridViewRow.DataBoundItem, CategoriesDto3)
        Catch ex As Exception
            Me.ToastError(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passed to Excel编辑模式 on Enter; nothing in this form changes it from -1.
    ''' </summary>
    Dim 第一个可见列 As Integer = -1
    Private _正在排序 As Boolean = False

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Only Enter is handled here; returning True consumes it, so the grid's default Enter
        ' handling does not run, and every other key goes to the base class.
        Select Case keyData
            Case Keys.Enter
                Me.dgv类别.Excel编辑模式(第一个可见列, Function()
                                                         Try
                                                             ' Adds a blank CategoriesDto3 and reports True, or
                                                             ' False on any exception, the same as the new-row
                                                             ' callback given on load.
                                                             dataService._itemList.Add(New CategoriesDto3)
                                                             Return True
                                                         Catch ex As Exception
                                                             Return False
                                                         End Try
                                                     End Function,
                                                     Function(message As String)
                                                         Me.ToastError(message)
                                                         Return True
                                                     End Function)
                Return True
        End Select

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function


    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click

    End Sub

    ''' <summary>
    ''' Mono's grid makes every column of a list that is no IBindingList read-only (Windows edits
    ''' them): after each binding (Load, Insert, a sort) the columns are editable again.
    ''' </summary>
    Private Sub dgv类别_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgv类别.DataBindingComplete
        For Each c As DataGridViewColumn In dgv类别.Columns
            c.ReadOnly = False
        Next
    End Sub

    Private Sub dgv类别_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dgv类别.RowsRemoved
        ' A sort replaces the DataSource, which removes rows; the flag keeps that from showing a
        ' deletion toast.
        If _正在排序 Then Exit Sub
        Me.Toast("删除", Rookie.Component.AlertType.Success)
    End Sub


    Private Async Sub FormMiniUsers_LoadAsync(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Init must finish before _itemList is bound and the columns are generated from it.
        Await dataService.Init(_state.fsql, True, 加载全部:=True)
        dgv类别.DataSource = dataService._itemList
        父类加载()

        Dim mgr = Await Me.dgv类别.自动生成列("Name,手工,CC英文名称,Shop1ID,UserCode,ImgUrlPath,Shop2ID,ImgUrlPathOld,ImgUrlPathLocal,Id",
                                          Sub(columnBindingName As String, sortMode As String, dgv As DataGridView)
                                              _正在排序 = True
                                              ' Finally clears the flag even when CustomSort
                                              ' throws, so later real removals still toast.
                                              Try
                                                  ' A sortMode of "asc" sorts ascending; any other
                                                  ' value passes False.
                                                  dgv.DataSource = ReportService.CustomSort(columnBindingName, sortMode = "asc", dataService._itemList)
                                              Finally
                                                  _正在排序 = False
                                              End Try
                                          End Sub,
                                          Function() As Boolean
                                              Try
                                                  dataService._itemList.Add(New CategoriesDto3)
                                                  Return True
                                              Catch ex As Exception
                                                  Return False
                                              End Try
                                          End Function,
                                          Function(message As String)
                                              Me.ToastError(message)
                                              Return True
                                          End Function)
    End Sub

    Private Async Sub dgv类别_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv类别.CellEndEdit
        ' Running inside Try matters because an exception in an Async Sub handler is not returned
        ' to any caller.
        Try
            获得Item()
            Await dataService.SaveItem()
            Me.ToastSuccess("保存成功", Rookie.Component.AlertDuration.Normal)
        Catch ex As Exception
            Me.ToastError(ex.Message)
        End Try
    End Sub
End Class
End Namespace
