Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql
Imports tienda_Sql.jalvitiaDataSetTableAdapters

' 027's data path: the typed DataSet jalvitiaDataSet and its TableAdapters, on the program's schema
' (Data/jalvitia.sql) in the SQL Server stand-in, through ModuleMain.ConPublic as the program connects.
Public Class DataLayerTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private Shared _catalog As Integer

    Public Sub New(ByVal server As SqlServerStandIn)
        _catalog += 1
        ModuleMain.ConPublic = New SqlConnection(server.ConnectionString("jalvitia" & _catalog))
        Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")
        Using con As New SqlConnection(ModuleMain.ConPublic.ConnectionString)
            con.Open()
            Call New SqlCommand(File.ReadAllText(script), con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub ProductSavedIsReadBack()
        Dim ds As New jalvitiaDataSet()
        Dim adapter As New ProductsTableAdapter()
        Dim row As jalvitiaDataSet.ProductsRow = ds.Products.NewProductsRow()
        row.UserCode = "A100"
        row.BarCode = "8412345678905"
        row.ProductName = "Taza blanca"
        row.UnitPrice = 2.5D
        row.PricePurchase = 1.2D
        row.UnitsInStock = 12
        row.QuantityPerUnit = 6
        row.QuantityPerUnit2nd = 1
        ds.Products.AddProductsRow(row)
        Assert.Equal(1, adapter.Update(ds.Products))

        Dim back As New jalvitiaDataSet()
        adapter.FillByUserCode(back.Products, "A100")
        Dim read As jalvitiaDataSet.ProductsRow = back.Products.Single()
        Assert.True(read.ProductID > 0)
        Assert.Equal("Taza blanca", read.ProductName)
        Assert.Equal(2.5D, read.UnitPrice)
        Assert.Equal("2", read.Units2InStock)

        adapter.UpdateUnitPriceQuery(3D, read.ProductID)
        adapter.FillByProductID(back.Products, read.ProductID)
        Assert.Equal(3D, back.Products.Single().UnitPrice)
        Assert.Equal(1.2D * 12, Convert.ToDecimal(adapter.ScalarQueryStockTotal()))
    End Sub

    <Fact>
    Public Sub OrderWithDetailsIsSavedAndListed()
        Dim ds As New jalvitiaDataSet()
        Dim order As jalvitiaDataSet.OrdersRow = ds.Orders.NewOrdersRow()
        order.OrderDate = New Date(2024, 3, 5)
        order.Status = "已结账"
        order.SubTotal = 23D
        order.Receivd = 20D
        ds.Orders.AddOrdersRow(order)
        Assert.Equal(1, New OrdersTableAdapter().Update(ds.Orders))
        Assert.True(order.OrderID > 0)

        For Each line In {Tuple.Create("Taza", 2.5D, 4D, 0.0), Tuple.Create("Plato", 6.5D, 2D, 50.0)}
            Dim detail As jalvitiaDataSet.Order_DetailsRow = ds.Order_Details.NewOrder_DetailsRow()
            detail.OrderID = order.OrderID
            detail.ProductID = 1
            detail.ProductName = line.Item1
            detail.UnitPrice = line.Item2
            detail.Quantity = line.Item3
            detail.Discount = line.Item4
            ds.Order_Details.AddOrder_DetailsRow(detail)
        Next
        Assert.Equal(2, New Order_DetailsTableAdapter().Update(ds.Order_Details))

        Dim list As New jalvitiaDataSet()
        Call New OrdersTableAdapter().FillByOrderID(list.Orders, order.OrderID)
        Call New Order_DetailsTableAdapter().FillByOrderID(list.Order_Details, order.OrderID)
        Dim saved As jalvitiaDataSet.OrdersRow = list.Orders.Single()
        Assert.Equal(3D, saved.NeedPay)
        Dim details = saved.GetOrder_DetailsRows()
        Assert.Equal({"Taza", "Plato"}, details.Select(Function(d) d.ProductName).ToArray())
        Assert.Equal({10D, 6.5D}, details.Select(Function(d) CDec(d.Subtotal)).ToArray())
    End Sub

    <Fact>
    Public Sub CustomerBalanceFollowsAPayment()
        Dim ds As New jalvitiaDataSet()
        Dim customers As New CustomersTableAdapter()
        Dim customer As jalvitiaDataSet.CustomersRow = ds.Customers.NewCustomersRow()
        customer.CompanyName = "Bar Central"
        customer.ConsumerOnOrder = 100D
        customer.Prepaid = 0D
        ds.Customers.AddCustomersRow(customer)
        Assert.Equal(1, customers.Update(ds.Customers))
        ' The adapter's insert reads nothing back: the program fills again to see the new number (beside
        ' the schema's default customer 1).
        customers.Fill(ds.Customers)
        customer = ds.Customers.Single(Function(c) c.CompanyName = "Bar Central")
        Dim cid As Integer = customer.CustomerID

        ' The payment: a CustomerPay row, and the amount added to the customer's Prepaid.
        Dim pay As jalvitiaDataSet.CustomerPayRow = ds.CustomerPay.NewCustomerPayRow()
        pay.CustomerID = cid
        pay.PayDate = New Date(2024, 3, 6)
        pay.Receivd = 40D
        pay.Status = 1
        ds.CustomerPay.AddCustomerPayRow(pay)
        Assert.Equal(1, New CustomerPayTableAdapter().Update(ds.CustomerPay))
        customer.Prepaid += pay.Receivd
        Assert.Equal(1, customers.Update(ds.Customers))

        Dim back As New jalvitiaDataSet()
        customers.FillByCustomerID(back.Customers, cid)
        Assert.Equal(-60D, back.Customers.Single().Account_Status)
        Assert.Equal(100D, Convert.ToDecimal(customers.ScalarQueryConsumerOnOrderByCID(cid)))
        Call New CustomerPayTableAdapter().FillBy1CustomerID(back.CustomerPay, cid)
        Assert.Equal(40D, back.CustomerPay.Single().Receivd)
        Assert.Equal(40D, Convert.ToDecimal(New CustomerPayTableAdapter().ScalarQueryTotal(New Date(2024, 3, 1), New Date(2024, 3, 31))))
    End Sub

    ' A supplier's prepaid amount set alone (UpdateQueryPreid) keeps its cents.
    <Fact>
    Public Sub SupplierPrepaidKeepsItsCents()
        Dim suppliers As New SuppliersTableAdapter()
        Dim id As Integer
        Using con As New SqlConnection(ModuleMain.ConPublic.ConnectionString)
            con.Open()
            id = CInt(New SqlCommand("INSERT INTO Suppliers (CompanyName) VALUES (N'Loza Sur'); SELECT CAST(SCOPE_IDENTITY() AS int)", con).ExecuteScalar())
        End Using
        Assert.Equal(1, suppliers.UpdateQueryPreid(12.5D, id))
        Assert.Equal(12.5D, suppliers.GetDataBy2(id).Single().Prepaid)
    End Sub
    ' Every statement of every adapter (its queries and its insert, update and delete) runs on the
    ' schema the program ships, so the two name the same tables and columns.
    <Fact>
    Public Sub EveryAdapterStatementRunsOnTheSchema()
        Dim failures As New List(Of String)
        Using con As New SqlConnection(ModuleMain.ConPublic.ConnectionString)
            con.Open()
            For Each type As Type In GetType(ProductsTableAdapter).Assembly.GetTypes().Where(Function(t) t.Namespace = GetType(ProductsTableAdapter).Namespace AndAlso t.Name.EndsWith("TableAdapter"))
                Dim adapter As Object = Activator.CreateInstance(type)
                Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                Dim commands As New List(Of SqlCommand)(CType(type.GetProperty("CommandCollection", flags).GetValue(adapter), SqlCommand()))
                Dim data As SqlDataAdapter = CType(type.GetProperty("Adapter", flags).GetValue(adapter), SqlDataAdapter)
                commands.AddRange({data.InsertCommand, data.UpdateCommand, data.DeleteCommand}.Where(Function(c) c IsNot Nothing))
                For Each command As SqlCommand In commands.Where(Function(c) c.CommandType = CommandType.Text)
                    Using transaction As SqlTransaction = con.BeginTransaction()
                        command.Connection = con
                        command.Transaction = transaction
                        For Each parameter As SqlParameter In command.Parameters
                            parameter.Value = DBNull.Value
                        Next
                        Try
                            command.ExecuteReader().Close()
                        Catch ex As SqlException
                            ' A NOT NULL column given the NULL of every parameter: the statement itself ran.
                            If Not ex.Message.StartsWith("Cannot insert the value NULL") Then failures.Add(type.Name & ": " & ex.Message)
                        End Try
                        transaction.Rollback()
                    End Using
                Next
            Next
        End Using
        Assert.Empty(failures)
    End Sub
End Class
