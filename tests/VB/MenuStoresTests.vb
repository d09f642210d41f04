Imports tienda_Sql

' What the main menu's dialog, the sites, colours and sizes grids and the tool strips' place store, as a user types it.
Public Class MenuStoresTests
    Implements IClassFixture(Of GridTypingTests.Tienda)

    Private ReadOnly _cs As String

    Public Sub New(tienda As GridTypingTests.Tienda)
        _cs = tienda.Server.ConnectionString("jalvitia")
    End Sub

    ' Buy > 供应商 (FormSupplierDetails, a dialog), twice from the menu: it opens empty each time and stores each
    ' supplier once (the menu's default instance kept the last supplier, and OK stored it again).
    <Fact>
    Public Sub The_supplier_dialog_opens_empty_again_and_stores_each_supplier_once()
        在主菜单(_cs, Sub(menu)
                  Dim 打开时 As New List(Of String)
                  Dim 名 = ""
                  Dim t As New Timer With {.Interval = 100}
                  AddHandler t.Tick, Sub()
                                         Dim d = Application.OpenForms.OfType(Of FormSupplierDetails)().FirstOrDefault(Function(x) x.Visible)
                                         If d Is Nothing OrElse 名 = "" Then Return
                                         Dim box = d.Controls.Find("CompanyName", True)(0)
                                         打开时.Add(box.Text)
                                         box.Text = 名
                                         名 = ""
                                         d.BeginInvoke(New MethodInvoker(Sub() d.OK_Button.PerformClick()))
                                     End Sub
                  t.Start()
                  For Each n In {"Frutas Sol", "Verduras Luna"}
                      名 = n
                      menu.TSMenuItem_MM_Buy_供应商.PerformClick()
                  Next
                  t.Dispose()

                  Assert.Equal({"", ""}, 打开时)
                  Assert.Equal("1", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Suppliers WHERE CompanyName = N'Frutas Sol'", True))
                  Assert.Equal("1", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Suppliers WHERE CompanyName = N'Verduras Luna'", True))
              End Sub)
    End Sub

    ' 鞋类管理 颜色: a colour typed into the new row and saved, then a second: both are stored.
    <Fact>
    Public Sub Two_colours_typed_and_saved_one_after_the_other_are_stored()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_鞋类管理_颜色.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRopaColor)().Last()
                  Dim g = f.ColorDataGridView
                  ' The first colour's code left with Tab, the second's still in its cell when 保存数据 is clicked.
                  For Each c In {({"Rojo", "R01"}), ({"Azul", "A02"})}
                      ' The empty row right under the colours (Mono's grid showed a second one after the first save).
                      GridTypingTests.点击(g, g.Columns(0).Name, f.JalvitiaDataSet.Color.Count)
                      GridTypingTests.输入(g, c(0), Keys.Tab)
                      If c(1) = "R01" Then GridTypingTests.输入(g, c(1), Keys.Tab) Else g.BeginEdit(True) : g.EditingControl.Text = c(1)
                      f.ColorBindingNavigatorSaveItem.PerformClick()
                  Next

                  Assert.Equal("A02", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT Code FROM Color WHERE Color = N'Azul'", True))
                  Assert.Equal("2", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Color", True))
                  f.Close()
              End Sub)
    End Sub

    ' 鞋类管理 尺寸: a size's end left in its cell when 保存数据 is clicked is stored (the save ended on "Column
    ' 'End_Size' does not allow nulls." and stored nothing), and so is the next size typed after that save.
    <Fact>
    Public Sub Two_sizes_saved_with_the_last_number_in_its_cell_are_stored()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_鞋类管理_尺寸.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRopaSize)().Last()
                  Dim g = f.SizeDataGridView
                  Dim 消息 As New List(Of String)
                  Dim t As New Timer With {.Interval = 200}
                  AddHandler t.Tick, Sub()
                                         For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                             消息.Add(m.Text)
                                             m.Close()
                                         Next
                                     End Sub
                  t.Start()
                  For Each s In {({"36", "46"}), ({"38", "44"})}
                      GridTypingTests.点击(g, "Start_Size", g.NewRowIndex)
                      GridTypingTests.输入(g, s(0), Keys.Tab)
                      g.BeginEdit(True)
                      g.EditingControl.Text = s(1)
                      f.ColorBindingNavigatorSaveItem.PerformClick()
                  Next
                  t.Dispose()
                  f.Close()

                  Assert.Empty(消息)
                  Assert.Equal("1", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Size WHERE Start_Size = 36 AND End_Size = 46", True))
                  Assert.Equal("1", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Size WHERE Start_Size = 38 AND End_Size = 44", True))
              End Sub)
    End Sub

    ' 尺寸 and 颜色 opened with rows stored show them, and a click into the grid goes on (they showed one empty row
    ' only, and the click ended the program: NoNullAllowedException).
    <Fact>
    Public Sub Sizes_and_colours_stored_are_shown_and_a_click_into_the_grid_goes_on()
        For Each 语句 In {"DELETE FROM Size", "INSERT INTO Size (Start_Size, End_Size) VALUES (36, 46), (20, 30)", "DELETE FROM Color", "INSERT INTO Color (Color, Code) VALUES (N'Rojo', N'R01'), (N'Azul', N'A02')"}
            DORVOLIO.vb.MsSQL.SQL_quiry1(语句)
        Next
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_鞋类管理_尺寸.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRopaSize)().Last()
                  GridTypingTests.点击(f.SizeDataGridView, "End_Size", 0)
                  Assert.Equal({20, 36}, f.SizeDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells("Start_Size").Value)).OrderBy(Function(x) x))
                  f.Close()
                  menu.TSMenuItem_MM_Stock_鞋类管理_颜色.PerformClick()
                  Dim c = Application.OpenForms.OfType(Of FormRopaColor)().Last()
                  GridTypingTests.点击(c.ColorDataGridView, "Color_Code", 0)
                  Assert.Equal({"R01", "A02"}, c.ColorDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Color_Code").Value)))
                  c.Close()
              End Sub)
        DORVOLIO.vb.MsSQL.SQL_quiry1("DELETE FROM Color")
    End Sub

    ' 尺寸 sorted by a click on 尺码-始: 20 changed to 40 and a click on another row changes that size alone (the 40
    ' was written into every row the edited one passed on its way to its new place, and 保存数据 stored it).
    <Fact>
    Public Sub An_edit_in_the_sizes_sorted_by_a_header_click_changes_that_size_alone()
        For Each 语句 In {"DELETE FROM Size", "INSERT INTO Size (Start_Size, End_Size) VALUES (36, 46), (20, 30), (38, 44)"}
            DORVOLIO.vb.MsSQL.SQL_quiry1(语句)
        Next
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Stock_鞋类管理_尺寸.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRopaSize)().Last()
                  Dim g = f.SizeDataGridView
                  GridTypingTests.点击(g, "Start_Size", -1)
                  GridTypingTests.点击(g, "Start_Size", 0)
                  g.BeginEdit(True)
                  g.EditingControl.Text = "40"
                  GridTypingTests.点击(g, "End_Size", 2)
                  f.ColorBindingNavigatorSaveItem.PerformClick()
                  f.Close()

                  Assert.Equal("1", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Size WHERE Start_Size = 40 AND End_Size = 30", True))
                  Assert.Equal("2", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Size WHERE Start_Size IN (36, 38)", True))
              End Sub)
    End Sub

    ' Buy > 商品调拨 > 设置 (远程设置): two sites typed into the grid's new row are stored as typed by 保存 (Mono's plain
    ' grid stored an empty site); then a click on the Name header (which sorted the list), a rename and a click on the other
    ' site: 保存 stores the new name in the site edited alone (it was written into both).
    <Fact>
    Public Sub Sites_typed_are_stored_and_a_rename_after_a_header_click_changes_that_site()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Buy_商品调拨.PerformClick()
                  Global.My.MyProject.Forms.FormRemoteSentDiaoBo.设置ToolStripMenuItem.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of FormRemoteConfig)().Last()
                  Dim g = f.DataGridView1
                  For Each site In {({"shop1", "127.0.0.1"}), ({"shop2", "127.0.0.2"})}
                      GridTypingTests.点击(g, "Name", g.NewRowIndex)
                      GridTypingTests.输入(g, site(0), Keys.Tab)
                      GridTypingTests.输入(g, site(1), Keys.Tab)
                      GridTypingTests.输入(g, "0")
                  Next
                  f.ButtonSave.PerformClick()
                  Assert.Equal("shop2", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT Name FROM RemoteStrs WHERE SQL = N'127.0.0.2'", True))

                  GridTypingTests.点击(g, "Name", -1)
                  GridTypingTests.点击(g, "Name", 0)
                  g.BeginEdit(True)
                  g.EditingControl.Text = "zeta"
                  GridTypingTests.点击(g, "Name", 1)
                  f.ButtonSave.PerformClick()
                  f.Close()

                  Assert.Equal("zeta", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT Name FROM RemoteStrs WHERE SQL = N'127.0.0.1'", True))
                  Assert.Equal("shop2", DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT Name FROM RemoteStrs WHERE SQL = N'127.0.0.2'", True))
              End Sub)
    End Sub

    ' Help > 主界面 > 快捷菜单方位 下: the tool strips' place is in the saved settings that the next start reads.
    <Fact>
    Public Sub The_tool_strips_place_is_kept_for_the_next_start()
        在主菜单(_cs, Sub(menu)
                  menu.TSMenuItem_MM_Help_主界面_快捷菜单方位_下.PerformClick()
                  Global.My.MySettings.Default.Reload()
                  Assert.Equal(DockStyle.Bottom, Global.My.MySettings.Default.MainToolStrip1Dock)
                  menu.TSMenuItem_MM_Help_主界面_快捷菜单方位_上.PerformClick()
              End Sub)
    End Sub
End Class
