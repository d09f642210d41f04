' A WinForms list form that passes each user action to a shared SpecDataService. On load it binds
' controls and two grids to the service's properties, then awaits the service's initialisation
' before styling the grids. Clicking, starting an edit in or finishing an edit in the main grid
' hands the current row's Spec to the service, and finishing an edit also saves it.
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports DORVOLIO.winformCtrl
Imports DORVOLIO.win.Util

Namespace tienda_Sql
Public Class FormSpecList
    Protected dataService As DORVOLIO.Services.SpecDataService
    Protected _公共 As GlobalValue
    Protected _state As DORVOLIO.Models.SessionState

    Public Sub New(ByVal dataService As SpecDataService, ByVal 公共 As GlobalValue, ByVal _state As DORVOLIO.Models.SessionState)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.dataService = dataService
        Me._公共 = 公共
        Me._state = _state
        ' This runs after InitializeComponent because it walks the form's panel controls, which
        ' exist only once designer setup has created them.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    Private Sub ButtonReload_Click(sender As Object, e As EventArgs) Handles ButtonReload.Click

        dataService.Reset()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        dataService.后一页()
    End Sub

    Private Sub ButtonMore_Click(sender As Object, e As EventArgs) Handles ButtonMore.Click
        dataService.LoadMore()
    End Sub
    ''' <summary>
    ''' Although named for content clicks, this handler is wired to CellClick, so a click on any
    ''' cell loads the row.
    ''' </summary>
    Private Sub dgv商品_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv商品.CellClick
        获得Item()
    End Sub
    Private Sub dgv商品_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgv商品.CellBeginEdit
        获得Item()
    End Sub
    ''' <summary>
    ''' Does nothing when there is no current row or the row's bound object is not a Spec, so
    ''' placeholder or foreign rows are ignored.
    ''' </summary>
    Public Sub 获得Item()
        If dgv商品.CurrentRow Is Nothing Then
            Return
        End If
        Dim r = dgv商品.CurrentRow
        Dim specItem = TryCast(r.DataBoundItem, Spec)
        If specItem IsNot Nothing Then dataService.详细记录(specItem, False)
    End Sub

    Private Async Sub FormSpecList_LoadAsync(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        绑定设置项String(Me, NameOf(dataService.Title), dataService, DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项String(Me.textBox_Search, NameOf(dataService.SearchText), dataService, DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项(Me.CheckBoxFilterStock, "FilterStock", DORVOLIO.Enums.propertyName绑定.FilterStock, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项String(Me.Menu记录, NameOf(dataService.Ctrl记录), dataService, DataSourceUpdateMode.OnPropertyChanged)
        ' The grid binds to the service member by the string "_itemList", so renaming that member
        ' breaks the binding only at run time.
        dgv商品.DataBindings.Add("DataSource", dataService, "_itemList", False, DataSourceUpdateMode.OnPropertyChanged)
        dgv详单.DataBindings.Add("DataSource", dataService, "_specChildListList", False, DataSourceUpdateMode.OnPropertyChanged)
        ' Because the handler is Async Sub, the grid setup below runs only after Init completes,
        ' and an exception from Init is not caught here.
        Await dataService.Init(_state.fsql, True, False, False, True, 20, True, True, False)

        Dim title = New String() {"MiniOrderId", "OrderDate", "CustomerName", "Delivery", "Amount", "Total", "Remark", "Status", "Adder"}
        Dim 右对齐 = New String() {"Delivery", "Amount", "Total"}
        ' Full-row selection keeps CurrentRow on the clicked record that 获得Item reads.
        dgv商品 = MethodTransGridViewTitle(dgv商品, Nothing, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Automatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.None, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)

        title = New String() {"UserCode", "ProductName", "UnitPrice", "Quantity", "Total"}
        右对齐 = New String() {"UnitPrice", "Total"}
        dgv详单 = MethodTransGridViewTitle(dgv详单, Nothing, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Automatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.None, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)
        ' The detail grid is left editable and accepts new rows.
        dgv详单.ReadOnly = False
        dgv详单.AllowUserToAddRows = True
    End Sub

    Private Async Sub dgv商品_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv商品.CellEndEdit

        获得Item()
        ' The item is refreshed first so that SaveItem works on the row just edited.
        Await dataService.SaveItem()
    End Sub

End Class
End Namespace
