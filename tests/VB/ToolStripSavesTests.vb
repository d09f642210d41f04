Imports tienda_Sql

' Saves with the typed value still in its cell. A tool-strip item takes no focus, and Mono's Validate did
' nothing: 库位's 保存数据 dropped the value ("Column 'stock_ID' does not allow nulls.", a rename not stored).
' FormStockDB's 保存 (a button) stored it, but its grid then showed an empty line above the new row.
Public Class ToolStripSavesTests
    Implements IClassFixture(Of GridTypingTests.Tienda)

    Private ReadOnly _cs As String

    Public Sub New(tienda As GridTypingTests.Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    ''' <summary>A click on the cell and text typed into it, its edit left open (no Enter).</summary>
    Private Shared Sub 键入(g As DataGridView, 列 As String, 行 As Integer, text As String)
        GridTypingTests.点击(g, 列, 行)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EditingControl.Focus()
    End Sub

    Private Shared Function 库位(stock_ID As String) As String
        Return DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT CAST(COUNT(*) AS nvarchar(9)) FROM StockName WHERE stock_ID = N'" & stock_ID & "'", True)
    End Function

    <Fact>
    Public Sub A_location_typed_and_saved_at_once_from_the_tool_strip_is_stored()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_库位商品存放管理.PerformClick()
                  Dim wms = Application.OpenForms.OfType(Of FormWMSMain)().Last()
                  wms.库位ToolStripMenuItem.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormStockName)().Last()
                  Dim g = f.StockNameDataGridView
                  ' The box of a failed save is closed as its OK does.
                  Dim t As New Timer With {.Interval = 200}
                  AddHandler t.Tick, Sub()
                                         For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                             m.Close()
                                         Next
                                     End Sub
                  t.Start()
                  键入(g, "DataGridViewTextBoxColumn2", g.NewRowIndex, "K-01")
                  f.StockNameBindingNavigatorSaveItem.PerformClick()
                  Dim 新 = 库位("K-01")
                  键入(g, "DataGridViewTextBoxColumn2", 0, "K-02")
                  f.StockNameBindingNavigatorSaveItem.PerformClick()
                  t.Dispose()

                  Assert.Equal("1", 新)
                  Assert.Equal("1", 库位("K-02"))
                  wms.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub The_stock_screens_save_of_a_location_in_its_cell_leaves_no_empty_line()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_库存数量.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormStockDB)().Last()
                  f.TabControl1.SelectedTab = f.TabPage4
                  Application.DoEvents()
                  Dim g = f.StockNameDataGridView
                  键入(g, "DataGridViewTextBoxColumn34", g.NewRowIndex, "K-03")
                  f.Button3.Focus()
                  f.Button3.PerformClick()

                  Assert.Equal("1", 库位("K-03"))
                  Assert.Equal(f.JalvitiaDataSet.StockName.Count + 1, g.RowCount)
                  f.Close()
              End Sub)
    End Sub
End Class
