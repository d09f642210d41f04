' Sets up how the sales grids look and sort: it shows extra unit-price columns on 商品 according to
' a saved price setting, turns off sorting on every 单据 column and applies unit preset 0 to listed
' price and total columns, and lets a menu item toggle sorting on three order columns. The 销售
' grids and 静态 state come only from the 销售Optons given to the constructor, so they must be set
' there before any other method runs.
Imports DORVOLIO

Namespace tienda_Sql
Public Class 初始化
    Implements I销售流程
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售

    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行

    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke

    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息

    Public Sub New(销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub
    Friend Sub 预设价格方式()
        ' Listeners of Event执行 are notified before any column visibility changes; the number 14 is
        ' cast to the handler enum as given.
        RaiseEvent Event执行(CType(14, DORVOLIO.Enums.销售Handler), 0)
        ' Only values 5 to 9 reveal columns, and any other value changes nothing; columns are only
        ' ever made visible, never hidden, so columns shown earlier stay shown. For example, 7
        ' shows UnitPrice2 to UnitPrice4, while 5 shows UnitPrice2 and UnitPrice5 and skips 3 and
        ' 4.
        Select Case My.Settings.DefaultPriceValue
            Case 5    '零售  批发   
                _销售.商品("UnitPrice2").Visible = True
                _销售.商品("UnitPrice5").Visible = True
            Case 6    '零售  批发   二批
                _销售.商品("UnitPrice2").Visible = True
                _销售.商品("UnitPrice3").Visible = True
            Case 7    '零售  批发   二批  三批
                _销售.商品("UnitPrice2").Visible = True
                _销售.商品("UnitPrice3").Visible = True
                _销售.商品("UnitPrice4").Visible = True
            Case 8    '零售 电商 批发   二批  三批      
                _销售.商品("UnitPrice2").Visible = True
                _销售.商品("UnitPrice3").Visible = True
                _销售.商品("UnitPrice4").Visible = True
                _销售.商品("UnitPrice5").Visible = True
            Case 9
                _销售.商品("UnitPrice2").Visible = True
                _销售.商品("UnitPrice3").Visible = True
                _销售.商品("UnitPrice4").Visible = True
                _销售.商品("UnitPrice5").Visible = True
                _销售.商品("UnitPrice6").Visible = True
                _销售.商品("UnitPrice7").Visible = True
                _销售.商品("UnitPrice8").Visible = True
        End Select
    End Sub
    Friend Sub 设置DGV格式()
        ' Every 单据 column starts out not sortable, which is the state the temporary sort toggle
        ' below treats as off.
        For Each d As DataGridViewColumn In _销售.单据
            d.DGV排序(DataGridViewColumnSortMode.NotSortable)
        Next
        _销售.单据("UnitPrice_Orders").预设单位(0)
        _销售.单据("PricePurchase_Orders").预设单位(0)
        _销售.单据("Discounttotal_Orders").预设单位(0)
        _销售.单据("Profits").预设单位(0)
        _销售.单据("ProfitsED").预设单位(0)
        _销售.单据("ETotal").预设单位(0)
        _销售.单据("TotalFormat").预设单位(0)
        _销售.单据("Weight").预设单位(0)

        _销售.商品("UnitPrice").预设单位(0)
        _销售.商品("UnitPrice2").预设单位(0)
        _销售.商品("UnitPrice3").预设单位(0)
        _销售.商品("UnitPrice4").预设单位(0)
        _销售.商品("UnitPrice5").预设单位(0)
        _销售.商品("UnitPrice6").预设单位(0)
        _销售.商品("UnitPrice7").预设单位(0)
        _销售.商品("UnitPrice8").预设单位(0)
        _销售.商品("PricePurchase").预设单位(0)
    End Sub
    Friend Sub Menu临时启用条码自由排序_Click(sender As Object, e As EventArgs)
        ' The document is checked and saved before the grid's sort behaviour is changed.
        Call FormOrders.执行功能前检查并保存单据(NameOf(Menu临时启用条码自由排序_Click))
        ' Only UserCode_Orders is read to decide the current state, and the three columns always
        ' flip together; the menu check mark is then set to match, so a sender without a Checked
        ' member fails at run time.
        If _销售.单据("UserCode_Orders").SortMode = DataGridViewColumnSortMode.Automatic Then
            _销售.单据("UserCode_Orders").SortMode = DataGridViewColumnSortMode.NotSortable
            _销售.单据("Quantity_Orders").SortMode = DataGridViewColumnSortMode.NotSortable
            _销售.单据("ProductName_Orders").SortMode = DataGridViewColumnSortMode.NotSortable
            sender.Checked = False
        Else
            _销售.单据("UserCode_Orders").SortMode = DataGridViewColumnSortMode.Automatic
            _销售.单据("Quantity_Orders").SortMode = DataGridViewColumnSortMode.Automatic
            _销售.单据("ProductName_Orders").SortMode = DataGridViewColumnSortMode.Automatic
            sender.Checked = True
        End If
    End Sub

End Class
End Namespace
