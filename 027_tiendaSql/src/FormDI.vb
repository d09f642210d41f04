' Products form whose services arrive through the constructor and are kept in protected fields for
' the event handlers. On load it binds the title, search box, checkboxes, menu and grid to the
' products data service or to settings, then awaits the service's initialization with the
' session's fsql. After that it sets up the grid columns and sorting. Buttons forward straight to
' the data service, and menu items either append test rows, replace the grid source with a report
' or start an export.
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Services

Namespace tienda_Sql
Public Class FormDI
    Protected dataService As ProductsDataService
    Protected _公共 As GlobalValue
    Protected _state As Models.SessionState
    Protected _reportService As ReportService
    Protected _magicodesIEService As MagicodesIEService
    ''' <summary>
    ''' Controls must exist before the fields are assigned and the high-DPI pass walks the form, so
    ''' InitializeComponent runs first.
    ''' </summary>
    Public Sub New(dataService As ProductsDataService, 公共 As GlobalValue, state As Models.SessionState, reportService As ReportService, magicodesIEService As MagicodesIEService)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.dataService = dataService
        Me._公共 = 公共
        Me._state = state
        Me._reportService = reportService
        Me._magicodesIEService = magicodesIEService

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

    Private Sub 百ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 百ToolStripMenuItem.Click, 千ToolStripMenuItem.Click, 万ToolStripMenuItem.Click
        ' sender is late-bound, and its Tag sets how many rows are added. For example, a Tag of 3
        ' adds items 1, 2 and 3, each with BarCode, UserCode and UnitPrice equal to its number. A
        ' Tag of 0 or less adds nothing.
        For i As Int32 = 1 To sender.tag
            dataService._itemList.Add(New Models.Dto.ProductsLite With {.BarCode = i, .UserCode = i, .UnitPrice = i})
        Next

    End Sub

    Private Sub 基本资料ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 基本资料ToolStripMenuItem.Click
        ' Passing Nothing to the report call makes its result the grid's DataSource, which
        ' replaces the list bound on load.
        dgv商品.DataSource = _reportService.Products_FillOrderForm(Nothing)

    End Sub

    Private Sub ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelToolStripMenuItem.Click
        _magicodesIEService.ExportHeader_MagicodesIE()
    End Sub

    Private Async Sub FormDI_LoadAsync(sender As Object, e As EventArgs) Handles MyBase.Load
        Module绑定.绑定设置项String(Me, "Title", dataService, DataSourceUpdateMode.OnPropertyChanged)
        Module绑定.绑定设置项String(Me.textBox_Search, "SearchText", dataService, DataSourceUpdateMode.OnPropertyChanged)
        Module绑定.绑定设置项Bool(Me.CheckBoxFilterStock, "FilterStock", Nothing, DataSourceUpdateMode.OnPropertyChanged)
        Module绑定.绑定设置项Bool(Me.CheckBoxProductEditor20, "ProductEditor20", Nothing, DataSourceUpdateMode.OnPropertyChanged)
        Module绑定.绑定设置项String(Menu记录, "Ctrl记录", dataService, DataSourceUpdateMode.OnPropertyChanged)
        Module绑定.绑定DataSource(dgv商品, "_itemList", dataService, DataSourceUpdateMode.OnPropertyChanged)

        ' btnMore is enabled only while the service's Ctrl后一页 property is true, and the next line
        ' also wires its clicks to LoadMore.
        Module绑定.绑定设置项(btnMore, "Ctrl后一页", propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        AddHandler btnMore.Click, AddressOf dataService.LoadMore

        ' The bindings above are made before this await, so values the service sets during Init
        ' can reach the bound controls. Because the handler is Async Sub, Load returns here, and
        ' the column setup runs only after Init completes.
        Await dataService.Init(_state.fsql, True, False, False, True, 20, False, True, False)


        Console.WriteLine("balbalbal")



        Dim Ctrl隐藏 As String() = New String() {"ibnumber", "ProductID", "SupplierID", "CategoryID", "Suppliers", "Categories", "Views", "UUID", "SellerID", "timestamp"}
        Dim Ctrl显示 As String() = New String() {"BarCode", "UserCode", "ProductName", "UnitPrice", "UnitPrice2", "UnitPrice3", "Tax", "UnitsInStock", "StorageLocation", "PIC"}

        Ctrl显示 = New String() {"BarCode", "UserCode", "ProductName", "PricePurchase", "UnitPrice",
                                "QuantityPerUnit2nd", "QuantityPerUnit", "Quantity", "UnitPrice2", "Discount", "Remark",
                                "UnitPrice3", "UnitPrice4", "Tax",
                                "CategoryID", "CategoryName", "SupplierID", "CompanyName", "CategoryName2", "StorageLocation", "StockName",
                                "length", "width", "height", "weight"}

        Dim currency As String() = New String() {"UnitPrice", "UnitPrice2", "UnitPrice3", "UnitPrice4", "PricePurchase"}
        ' The helper returns the grid, which is stored back into dgv商品. The currency array names
        ' the price columns passed to it.
        Me.dgv商品 = winformCtrl.MethodTransGridViewTitle(Me.dgv商品, Ctrl隐藏, Ctrl显示, currency, Nothing, 2, DataGridViewColumnSortMode.Programmatic,
                                                         Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.None, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing,
                                                         DataGridViewSelectionMode.FullRowSelect, True, False)


        ' These settings come after the helper, so they are the final values on the grid.
        With Me.dgv商品
            .VirtualMode = True
            .AllowUserToOrderColumns = True
            .AllowUserToResizeColumns = True
            .AllowUserToAddRows = False
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With


        DataGridViewCellExtensions.DGV点击排序(Me.dgv商品, DataGridViewColumnSortMode.Programmatic)


        ' On a header click, the grid is rebound to a sorted copy of _itemList from CustomSort.
        ' The sort is ascending only when sortMode is exactly "asc", and descending otherwise.
        DataGridViewCellExtensions.DGV点击排序Handler(Me.dgv商品,
            Sub(columnBindingName As String, sortMode As String, dgv As DataGridView)
                dgv.DataSource = ReportService.CustomSort(columnBindingName, sortMode = "asc", dataService._itemList)
            End Sub)


    End Sub
End Class
End Namespace
