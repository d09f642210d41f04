' A screen that takes spreadsheet rows pasted from the clipboard and loads them into a bound grid.
' It also fills each row's name, sale price and purchase price from the database by barcode. The
' paste handler cleans the clipboard text into text2. 粘贴 splits text2 into fields2 and calls 粘贴处理
' for each row, which reads tab-separated columns through 格式化字段 into a new ProductsLite. On load
' the form subscribes to a close message, and on closing it unsubscribes. A menu item shows the
' injected purchase form and sends it a message.
Imports System.ComponentModel
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports DORVOLIO.Services.Interfaces
Imports Microsoft.Extensions.Logging
Imports FreeSql
Imports Newtonsoft.Json
Imports System.Text.RegularExpressions
Imports GalaSoft.MvvmLight.Messaging

Namespace tienda_Sql
Public Class FormPriceComparison
    Protected _dataService As ReportService
    Protected _公共 As GlobalValue
    Protected _state As DORVOLIO.Models.SessionState
    Protected _logger As ILogger
    Protected _connector As Connector
    Protected _wxUserDataService As WxUserDataService
    Protected _couponDataService As CouponDataService
    Protected _couponListDataService As CouponListDataService
    Protected _qrCode As IQRCodeService
    Protected _formPurchaseDirectNew As FormPurchaseDirect
    ''' <summary>
    ''' The grid's data source, created in Form_Load: rows added here show in dgv录入 at once. Paste
    ''' and clear assume the form has loaded.
    ''' </summary>
    Private _itemList As BindingList(Of ProductsLite)
    Sub New(dataService As ReportService, wxUserDataService As WxUserDataService, couponDataService As CouponDataService, couponListDataService As CouponListDataService, qrCode As IQRCodeService, formPurchaseDirectNew As FormPurchaseDirect, 公共 As GlobalValue, state As DORVOLIO.Models.SessionState, logger As ILogger, connector As Connector)
        InitializeComponent()
        _dataService = dataService
        _公共 = 公共
        _state = state
        _logger = logger
        _connector = connector
        _wxUserDataService = wxUserDataService
        _couponDataService = couponDataService
        _couponListDataService = couponListDataService
        _qrCode = qrCode
        _formPurchaseDirectNew = formPurchaseDirectNew
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub


    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MenuStrip1.LayoutStyle = ToolStripLayoutStyle.Flow

        ' Each painted row gets its sequence number drawn by the shared extension.
        AddHandler Me.dgv录入.RowPostPaint, AddressOf DORVOLIO.DataGridViewExtension.DGV显示序号
        Me.注册消息()
        _itemList = New BindingList(Of ProductsLite)()
        dgv录入.DataSource = _itemList

        Dim fieldTitleList As String() = {"UserCode",
         "BarCode",
         "ProductName",
         "PricePurchase",    ' 2024年4月14日 调整字段 PricePurchase PricePurchaseAtt
         "PricePurchaseAtt",
         "UnitPrice",
         "UnitPriceAtt",
         "UnitPrice2",
         "UnitPrice3",
         "QuantityPerUnit2nd",
         "QuantityPerUnit",
         "Quantity",
         "Discount"}
        DORVOLIO.winformCtrl.MethodTransGridViewTitle(dgv录入, Nothing, fieldTitleList, {"PricePurchase", "PricePurchaseAtt", "UnitPrice", "UnitPriceAtt", "UnitPrice2", "UnitPrice3"}, Nothing, 2, DataGridViewColumnSortMode.Programmatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.Fill, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)

        With Me.dgv录入
            ' These are set after the helper call, so they override whatever the helper set for
            ' the same two properties.
            .ReadOnly = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With
    End Sub
    Public Sub 注册消息()
        ' Any String sent with this token closes the form; the message text itself is ignored.
        Messenger.Default.Register(Of String)(Me, "MessengerPriceComparisonClose", Sub(message)
                                                                                         Me.Close()
                                                                                     End Sub, False)
    End Sub
    Public Sub 注销事件和控件()
        ' Removes every registration for this form, so a closed form is no longer reached by the
        ' close message.
        Messenger.Default.Unregister(Me)
    End Sub

    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        注销事件和控件()
    End Sub
    Private Sub 发送到快速录入ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 发送到快速录入ToolStripMenuItem.Click

        ' The same injected instance is shown each time, not a new form.
        _formPurchaseDirectNew.Show()



        Dim msg1 = "xxxxxxx"
        ' Only the token routes this; the receiver gets this fixed text and no rows from the grid.
        Messenger.Default.Send(msg1, "MessengerFormPurchaseDirect")
    End Sub
    ''' <summary>
    ''' Cleaned clipboard text, shared with 粘贴, which must only run after this is filled.
    ''' </summary>
    Dim text2 As String = ""
    Private Sub 粘贴ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 粘贴ToolStripMenuItem.Click

        If (My.Computer.Clipboard.ContainsText) Then


            ' Quotes are dropped so cells quoted by the spreadsheet don't keep them.
            Dim quot As String = Chr(34)

            ' Each line break (CR LF, or LF alone as an X11 clipboard gives) becomes a CR. A copied
            ' spreadsheet row ends with one, so even one row gives two pieces; text with no line
            ' break at all is rejected.
            text2 = My.Computer.Clipboard.GetText.ToString.Replace(quot, "").Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)

            Dim lines = text2.Split(ChrW(13))
            ' For example, "A<tab>B<tab>C" plus CR LF becomes two pieces, "A<tab>B<tab>C" and "",
            ' and is accepted, while "ABC" alone gives one piece and is refused.
            If lines.Length > 1 Then
                Try
                    ' Lets the form repaint before the row loop starts.
                    Application.DoEvents()
                    粘贴()
                Catch ex As Exception
                    ' Any failure ends the paste with a message; rows added before it stay in the list.
                    _logger.LogError(ex, "快速录入......粘贴失败")
                    MsgBox("粘贴失败: " & ex.Message)
                    Exit Sub
                End Try
            Else
                MsgBox("剪贴板没有有效数据")
            End If

        End If
    End Sub
    Dim fields2() As String
    Private Sub 粘贴()
        _logger.LogTrace("快速录入......粘贴")
        Dim quot As String = Chr(9) '制表符;vbTab' Chr(34)=双引号;Chr(39)='单引号
        If text2.Length > 0 Then
            ' The empty piece after the last CR becomes a row with one field, which 粘贴处理 skips.
            fields2 = text2.Split(ChrW(13))
            For RowID = 0 To fields2.Length - 1 '开始逐行处理 代码
                粘贴处理(RowID)
                ' Keeps the form responsive during long pastes, one row at a time.
                Application.DoEvents()
            Next
            ' Takes barcodes from every row in the list, including rows from earlier pastes, not
            ' only this paste.
            Dim BarCodeAll = _itemList.Where(Function(b) b.BarCode IsNot Nothing).Select(Function(a) a.BarCode).ToList
            ' One query fetches all matching products at once instead of one query per row.
            Dim items = _state.fsql.Select(Of ProductsLite)().Where(Function(a) BarCodeAll.Contains(a.BarCode)).ToList(False)

            Dim listDtos = items.Select(Function(product)
                                            '更新商品名称单价进价,貌似使用绑定模式,这个更新会失败,所以必须放在Where后面
                                            Dim itemUpdate = _itemList.FirstOrDefault(Function(x) x.BarCode.Equals(product.BarCode, StringComparison.OrdinalIgnoreCase))
                                            ' Only the first list row with that barcode, compared
                                            ' ignoring case, gets the database values; duplicate
                                            ' rows keep their pasted ones.
                                            itemUpdate.ProductName = product.ProductName
                                            itemUpdate.UnitPrice = product.UnitPrice
                                            itemUpdate.PricePurchase = product.PricePurchase
                                            Return New ProductsDtoQty() With {
                                             .ProductID = product.ProductID,
                                             .BarCode = product.BarCode,
                                             .UnitsInStock = itemUpdate.Quantity
                                            }
                                        End Function).ToList()

        Else
        End If

    End Sub

    ''' <summary>
    ''' RowID indexes fields2, which 粘贴 must have filled.
    ''' </summary>
    Private Sub 粘贴处理(RowID As Object)
        Dim quot As String = Chr(9) '制表符;vbTab' Chr(34)=双引号;Chr(39)='单引号
        Dim fields As String() = fields2(RowID).Split(CChar(quot))
        ' Rows with fewer than three tab fields are skipped, such as the trailing empty piece or a
        ' two-column row.
        If fields.Length > 2 Then
            Dim item As ProductsLite = New ProductsLite
            item.UserCode = 格式化字段(0, fields, "", False, True)
            ' An empty barcode column falls back to the user code, so a row can still be matched
            ' by it.
            item.BarCode = 格式化字段(1, fields, item.UserCode, False, True)
            item.ProductName = 格式化字段(2, fields, "Articulo")
            item.PricePurchase = 格式化字段(3, fields, 0, True)

            item.UnitPrice = 格式化字段(4, fields, 0, True)
            item.QuantityPerUnit2nd = 格式化字段(5, fields, 1, True)
            item.QuantityPerUnit = 格式化字段(6, fields, 1, True)
            ' With a purchase price of 2.50 and a PPPPrice of 1.3, the sale price becomes 3.25; a
            ' row with no purchase price stays at 0.
            If item.UnitPrice = 0 Then
                '如果没有销售价,则使用进价乘以系数计算
                item.UnitPrice = item.PricePurchase * My.Settings.PPPPrice
            End If
            item.Quantity = 格式化字段(7, fields, 0, True)
            item.UnitPrice2 = 格式化字段(8, fields, 0, True)
            item.Discount = 格式化字段(9, fields, 0, True)
            item.Remark = 格式化字段(10, fields)
            item.UnitPrice3 = 格式化字段(11, fields, 0, True)
            item.UnitPrice4 = 格式化字段(12, fields, 0, True)
            item.Tax = 格式化字段(13, fields, 0, True)
            ' Columns 14 and 15 each feed two properties: the number, defaulting to 0 when not
            ' numeric, and the raw text as a name. Columns 16 and 19 are never read.
            item.CategoryID = 格式化字段(14, fields, 0, True)
            item.CategoryName = 格式化字段(14, fields)
            item.SupplierID = 格式化字段(15, fields, 0, True)
            item.CompanyName = 格式化字段(15, fields)
            item.CategoryName2 = 格式化字段(17, fields)
            item.StorageLocation = 格式化字段(18, fields)
            item.StockName = 格式化字段(20, fields)
            item.length = 格式化字段(21, fields, 0, True)
            item.width = 格式化字段(22, fields, 0, True)
            item.height = 格式化字段(23, fields, 0, True)
            item.weight = 格式化字段(24, fields, 0, True)

            _itemList.Add(item)

        End If
    End Sub

    ''' <summary>
    ''' Always returns a string, which callers assign to numeric properties. It returns the default
    ''' when the index is past the end, the cell is empty, a numeric cell isn't numeric, or anything
    ''' throws. It cleans fields in place, so a second read of the same column sees the cleaned
    ''' text.
    ''' </summary>
    Function 格式化字段(位置 As Integer, fields As String(), Optional 默认值 As String = "", Optional 是数字 As Boolean = False, Optional 过滤 As Boolean = False, Optional 过滤汉字 As Boolean = False) As String
        Try
            If fields.Length > 位置 Then

                If fields(位置) = Nothing OrElse String.IsNullOrEmpty(fields(位置)) Then
                    Return 默认值
                Else
                    ' The removal pattern comes from the user's settings, so what gets stripped
                    ' can change without code changes.
                    If 过滤 Then fields(位置) = Regex.Replace(fields(位置), My.Settings.TxtFilterRule, "")
                    If 过滤汉字 Then fields(位置) = Regex.Replace(fields(位置), "[\u4e00-\u9fa5]", "")
                    ' Strips a leftover CR and any single quotes before the numeric check.
                    fields(位置) = fields(位置).TrimEnd(ChrW(13)).Replace("'", "")
                    If 是数字 Then
                        ' For example, "12.5" is returned as is, but "abc" gives the default, such
                        ' as 0 for prices.
                        Return If(IsNumeric(fields(位置)), fields(位置), 默认值)
                    Else
                        Return fields(位置)
                    End If

                End If
            Else
                Return 默认值
            End If
        Catch ex As Exception
            ' A bad pattern in the settings, or any other error, falls back to the default rather
            ' than failing the row.
            Return 默认值
        End Try
    End Function
    Private Sub 清空ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 清空ToolStripMenuItem.Click
        Try
            ' Errors while clearing are ignored, and the grid empties through the binding.
            _itemList.Clear()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
