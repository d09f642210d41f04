Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports tienda_Sql

' The A4 of an order in the new format (FormOrdersA4_2, OrderFormatNewA4 on).
Public Class OrderA4Tests
    Implements IClassFixture(Of SaleNewRowTests.Tienda)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(tienda As SaleNewRowTests.Tienda)
        _server = tienda.Server
    End Sub

    ' 开单Beta's 打印报价单 with 打印大票 and 打印预览 on: the preview shows the order, its line and its tax grid's total; ButtonClose
    ' closes it; 打印A4_输出PDF saves the order's PDF and names its file.
    <Fact>
    Public Sub The_new_A4_of_a_quotation_previews_its_lines_closes_and_saves_its_PDF()
        开单Beta打印报价单("G1", True, Sub(oid)
                                        Dim a4 = Application.OpenForms.OfType(Of FormOrdersA4_2)().Single()
                                        Dim viewer = a4.Controls.OfType(Of ReportViewer)().Single()
                                        Assert.Contains("PedidoID: " & oid, viewer.Controls.OfType(Of TextBox)().Single().Text)
                                        ' The total that the save stored from the screen's label (it stored none: Total 0.00).
                                        Assert.Contains("Total: 6.50", viewer.Controls.OfType(Of TextBox)().Single().Text)
                                        Assert.Equal(6.5, CDbl(a4.OrderDetails_TaxDataGridView("Subtotal", 0).Value))
                                        Dim lines = CType(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "jalvitiaDataSet_Order_Details_Ticket").Value, BindingSource)
                                        Assert.Equal({"Queso"}, lines.List.Cast(Of DataRowView)().Select(Function(r) r("ProductName").ToString()))
                                        a4.ButtonClose.PerformClick()
                                        Assert.True(a4.IsDisposed)

                                        DORVOLIO.ClassExpToFile.AutoExpPDFFilename = ""
                                        打印功能.打印A4_输出PDF(New Object() {oid, True})
                                        Dim pdf = DORVOLIO.ClassExpToFile.AutoExpPDFFilename
                                        Try
                                            Assert.EndsWith("Order_" & oid & "_Factura_.pdf", pdf)
                                            Dim text = File.ReadAllText(pdf)
                                            Assert.Contains("PedidoID: " & oid, text)
                                            Assert.Contains("| Queso |", text)
                                        Finally
                                            If pdf <> "" Then File.Delete(pdf)
                                        End Try
                                        Assert.Empty(Application.OpenForms.OfType(Of FormOrdersA4_2)())
                                    End Sub)
    End Sub

    ' With 打印预览 off the A4 prints at once and closes: its pages go to the temp folder that the program's start
    ' makes in its folder (AppPath, which the start sets to the program's folder: here the current one); a date's slashes
    ' in their names made no file.
    <Fact>
    Public Sub The_new_A4_of_a_quotation_without_preview_renders_its_pages_for_the_printer()
        Dim app = ModuleMain.AppPath
        ModuleMain.AppPath = Environment.CurrentDirectory
        Dim before = If(Directory.Exists("temp"), Directory.GetFiles("temp"), {})
        Try
            开单Beta打印报价单("G2", False, Sub(oid)
                                             Assert.Empty(Application.OpenForms.OfType(Of FormOrdersA4_2)())
                                             Dim pages = Directory.GetFiles("temp").Except(before).ToArray()
                                             For Each page In pages : File.Delete(page) : Next
                                             Assert.NotEmpty(pages)
                                         End Sub)
        Finally
            ModuleMain.AppPath = app
        End Try
    End Sub

    ''' <summary>Orders > 开单Beta in the new A4 format with 打印大票 and the given 打印预览: a new product's code + Enter in the
    ''' code cell, 打印报价单, then 看 with the order.</summary>
    Private Sub 开单Beta打印报价单(code As String, preview As Boolean, 看 As Action(Of Integer))
        Dim s = Global.My.MySettings.Default
        Dim before = {s.PrnA4, s.OrderFormatNewA4, s.PRINT_PREVIEW}
        Dim cs = _server.ConnectionString("jalvitia")
        Try
            s.OrderFormatNewA4 = True
            s.PRINT_PREVIEW = preview
            在主菜单(cs, Sub(menu)
                          Using cnn As New SqlConnection(cs), cmd As New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, Tax, UnitsInStock) VALUES (@code, @bar, N'Queso', 6.5, 0.1, 10)", cnn)
                              cmd.Parameters.AddWithValue("@code", code)
                              cmd.Parameters.AddWithValue("@bar", "840000000040" & Right(code, 1))
                              cnn.Open()
                              cmd.ExecuteNonQuery()
                          End Using
                          menu.开单BetaToolStripMenuItem.PerformClick()
                          Dim bis = Now.AddMilliseconds(500)
                          Do While Now < bis : Application.DoEvents() : Loop
                          Dim sale = Global.My.MyProject.Forms.FormOrders_Style2
                          If Not s.PrnA4 Then sale.打印大票ToolStripMenuItem.PerformClick()
                          Dim g = sale.Order_DetailsDataGridView
                          g.BeginEdit(True)
                          g.EditingControl.Text = code
                          g.EditingControl.PreProcessMessage(New Message With {.HWnd = g.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Enter)})
                          bis = Now.AddMilliseconds(500)
                          Do While Now < bis : Application.DoEvents() : Loop
                          Dim oid = CInt(sale.OrderIDTextBox.Text)
                          sale.打印报价单ToolStripMenuItem.PerformClick()
                          看(oid)
                          sale.Close()
                      End Sub)
        Finally
            s.PrnA4 = before(0)
            s.OrderFormatNewA4 = before(1)
            s.PRINT_PREVIEW = before(2)
        End Try
    End Sub
End Class
