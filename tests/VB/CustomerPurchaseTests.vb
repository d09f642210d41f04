Imports System.IO
Imports DORVOLIO.vb
Imports tienda_Sql

' 027's customer and purchase screens (FormCustomerPay, FormPurchase, FormCustomerDetails), on the
' program's schema (Data/jalvitia.sql) in the SQL Server stand-in, with the program's services
' (App.Main) as the start makes them.
Public Class CustomerPurchaseTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("custpur027")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(_cs)
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(_cs)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function 库存(code As String) As Double
        Return Convert.ToDouble(MsSQL.SQL_quiry1("SELECT UnitsInStock FROM Products WHERE UserCode = N'" & code & "'", True))
    End Function

    <Fact>
    Public Sub A_purchase_closed_adds_its_units_to_the_stock_and_a_write_off_takes_them_out()
        MsSQL.SQL_quiry1("INSERT INTO Products (UserCode, BarCode, ProductName, PricePurchase, UnitPrice, UnitsInStock) VALUES (N'P1', N'8400000000101', N'Pera', 1.5, 3, 5)")
        ' The stock alert's purchase plan queues the line (PidI code, PidC quantity) and opens the purchase.
        PidI = {"P1"}
        PidC = {4.0}
        PidCount = 1
        Using f As New FormPurchase
            f.Show()
            f.BindingNavigatorAddNewItem.PerformClick()
            f.获取进货数据ToolStripMenuItem.PerformClick()
            Assert.Equal(1, f.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal("6.00", Convert.ToDecimal(f.JalvitiaDataSet.Purchase(0).SubTotal).ToString("0.00"))
            f.ToolStripButtonToPay.PerformClick()
            Dim id = f.OrderIDTextBox.Text
            Assert.Equal("已结账", MsSQL.SQL_quiry1("SELECT Status FROM Purchase WHERE OrderID = " & id, True))
            Assert.Equal(9.0, 库存("P1"), 3)
            ' Closed, it stays as it is: a second close adds nothing.
            f.ToolStripButtonToPay.PerformClick()
            Assert.Equal(9.0, 库存("P1"), 3)

            ' A write-off (报损单) takes its units out of the stock.
            f.BindingNavigatorAddNewItem.PerformClick()
            PidI = {"8400000000101"}
            PidC = {2.0}
            PidCount = 1
            f.获取进货数据ToolStripMenuItem.PerformClick()
            f.报损单ToolStripMenuItem.PerformClick()
            f.ToolStripButtonToPay.PerformClick()
            Assert.Equal(7.0, 库存("P1"), 3)
        End Using
    End Sub
End Class
