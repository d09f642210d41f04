Imports System.IO
Imports DORVOLIO.vb
Imports tienda_Sql

' 027 FormCustomer: the customer list's filters (FormCustomer.handlers.vb), on the program's schema.
Public Class CustomerListTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString("customers027"))
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub The_debtors_filter_lists_the_customers_with_unpaid_sales()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Debe SL')")
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Paga SL')")
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName) VALUES (N'Abierto SL')")
        ' A sale checked out unpaid is stored 已结账 with what was received; an open ticket owes nothing yet.
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd) SELECT CustomerID, N'已结账', 10, 4 FROM Customers WHERE CompanyName = N'Debe SL'")
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd) SELECT CustomerID, N'已结账', 10, 10 FROM Customers WHERE CompanyName = N'Paga SL'")
        MsSQL.SQL_quiry1("INSERT INTO Orders (CustomerID, Status, SubTotal, Receivd) SELECT CustomerID, N'服务中', 10, 0 FROM Customers WHERE CompanyName = N'Abierto SL'")
        Using list As New FormCustomer
            list.Show()
            list.欠款客户ToolStripMenuItem.PerformClick()
            Assert.Equal({"Debe SL"}, list.JalvitiaDataSet.Customers.Select(Function(r) r.CompanyName).ToArray())
        End Using
    End Sub
End Class
