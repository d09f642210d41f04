Namespace tienda_Sql.jalvitiaDataSetTableAdapters
    
    Partial Public Class OrdersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(41) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   OrderID, CustomerID, EmployeeID, OrderDate, OrderTime, Final, Status, Del, FacturaID, AlbaranID, RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ShippedDate, ShipVia, Freight, ShipName, ShipAddress, Shi" & _ 
                "pCity, ShipRegion, ShipPostalCode, ShipCountry, Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Discount, Employe, CloseDate, CloseTime, SubTotal, Value" & _ 
                "AddTax, Amount, AccountReceivable, Receivd, PayMode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Cash, VISA, PayOthers, Vouchers, VouchersID, LimitDate, " & _ 
                "TaxInclude, MakeVoucher, Profits, TaxC, PriceBase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                PriceIncTax, AttachTax, FacturaID2, FacturaID3, TaxTyp" & _ 
                "e, Bank, OrderType, SalesMan, fjson, ED, EDInc, EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                DGProfits, DG, ETotal, ECTotal, Disco" & _ 
                "untII, MiniOrderId, PostalCode, FreePosRemark, FreePosUserName, UUID, sn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ReserveID, PickupManID, Employee2ID" & _ 
                ", SalesManID, size, ShipType, PaymentType, ticketInfo, Type19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY OrderID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM Orders"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (OrderDate BETWEEN @Date1 AND @Date2) AND (FacturaID IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      (Status =" & _ 
                " N'已结账')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (OrderID = @Original_OrderID) AND (Status <> @Status)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (Status = @Status)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate," & _ 
                " CloseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, E" & _ 
                "DGProfits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID" & _ 
                "2, FacturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVou" & _ 
                "cher, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers," & _ 
                " PaymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd," & _ 
                " Remark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, S" & _ 
                "hipCountry, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate" & _ 
                ", Status, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, " & _ 
                "Vouchers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (Status = @S" & _ 
                "tatus) ORDER BY OrderID"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.Cu" & _ 
                "stomerID = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.Status = @锁定中) AND (Orders.OrderDate BETWEE" & _ 
                "N @Date1 AND @Date2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@锁定中", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.SalesMan, Orders.OrderType, Orders.fjson, Orders.ED, Or" & _ 
                "ders.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders." & _ 
                "ETotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.OrderDate BETWEEN @Date1 AND @Dat" & _ 
                "e2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT    SUM(SubTotal) AS SubTotal, SUM(Receivd) AS Receivd, SUM(Cash) AS Cash, SUM(VIS" & _ 
                "A) AS VISA, SUM(PayOthers) AS PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 SUM(Profits) AS Profits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (Ord" & _ 
                "erDate BETWEEN @Date1 AND @Date2) AND (Final = 1)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.OrderID = @OrderID) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                (Orders.AlbaranID = @OrderID) O" & _ 
                "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                (Orders.FacturaID = @OrderID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Bank, Orders.Cash, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseDate, Orders.CloseTime, " & _ 
                "Orders.CustomerID, Orders.Del, Orders.Discount, Orders.Employe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.EmployeeID, Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders" & _ 
                ".Final, Orders.Freight, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.LimitDate, Orders.MakeVoucher, " & _ 
                "Orders.OrderDate, Orders.OrderID, Orders.OrderTime, Orders.PayMode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.PayOthers, Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.R" & _ 
                "eceivd, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCit" & _ 
                "y, Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _ 
                "              Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.TaxIn" & _ 
                "clude, Orders.TaxType, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouc" & _ 
                "hers, Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _ 
                "          Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Orders.EDInc, Order" & _ 
                "s.EDGProfits, Orders.DGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DG, Orders.ETotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status) AND (Orders.Or" & _ 
                "derDate BETWEEN @Date1 AND @Date2) AND (Orders.ShipAddress = @caja)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Ord" & _ 
                "ers.OrderID"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@caja", Global.System.Data.SqlDbType.NVarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Bank, Orders.Cash, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseDate, Orders.CloseTime, " & _ 
                "Orders.CustomerID, Orders.Del, Orders.Discount, Orders.Employe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.EmployeeID, Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders" & _ 
                ".Final, Orders.Freight, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.LimitDate, Orders.MakeVoucher, " & _ 
                "Orders.OrderDate, Orders.OrderID, Orders.OrderTime, Orders.PayMode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.PayOthers, Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.R" & _ 
                "eceivd, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCit" & _ 
                "y, Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _ 
                "              Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.TaxIn" & _ 
                "clude, Orders.TaxType, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouc" & _ 
                "hers, Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _ 
                "          Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Orders.EDInc, Order" & _ 
                "s.EDGProfits, Orders.DGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DG, Orders.ETotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status) AND (Orders.Or" & _ 
                "derDate BETWEEN @Date1 AND @Date2) AND (Orders.ShipAddress = @caja) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               " & _ 
                " AND (Orders.VISA > 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@caja", Global.System.Data.SqlDbType.NVarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.CustomerID = @CustomerID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Bank, Orders.Cash, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseDate, Orders.CloseTime, " & _ 
                "Orders.CustomerID, Orders.Del, Orders.Discount, Orders.Employe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.EmployeeID, Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders" & _ 
                ".Final, Orders.Freight, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.LimitDate, Orders.MakeVoucher, " & _ 
                "Orders.OrderDate, Orders.OrderID, Orders.OrderTime, Orders.PayMode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.PayOthers, Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.R" & _ 
                "eceivd, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCit" & _ 
                "y, Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _ 
                "              Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.TaxIn" & _ 
                "clude, Orders.TaxType, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouc" & _ 
                "hers, Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _ 
                "          Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Orders.EDInc, Order" & _ 
                "s.EDGProfits, Orders.DGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DG, Orders.ETotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status) AND (Orders.Or" & _ 
                "derDate BETWEEN @Date1 AND @Date2) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                (Orders.EmployeeID = @EmployeeID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Bank, Orders.Cash, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseDate, Orders.CloseTime, " & _ 
                "Orders.CustomerID, Orders.Del, Orders.Discount, Orders.Employe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.EmployeeID, Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders" & _ 
                ".Final, Orders.Freight, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.LimitDate, Orders.MakeVoucher, " & _ 
                "Orders.OrderDate, Orders.OrderID, Orders.OrderTime, Orders.OrderType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _ 
                "          Orders.PayMode, Orders.PayOthers, Orders.PriceBase, Orders.PriceIncTax, Orders.Pr" & _ 
                "ofits, Orders.Receivd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.Remark, Orders.RequiredDate, Ord" & _ 
                "ers.SalesMan, Orders.ShipAddress, Orders.ShipCity, Orders.ShipName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             " & _ 
                "   Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, Orders.ShippedDate, Orde" & _ 
                "rs.Status, Orders.SubTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.TaxC, Orders.TaxInclude, Orders.T" & _ 
                "axType, Orders.VISA, Orders.ValueAddTax, Orders.Vouchers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.V" & _ 
                "ouchersID, Orders.fjson, Customers.CompanyName AS ShipCountry, Orders.OrderType A" & _ 
                "S Expr1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.SalesMan AS Expr2, Orders.fjson AS Expr3, Orde" & _ 
                "rs.ED, Orders.EDInc, Orders.EDGProfits, Orders.DGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Ord" & _ 
                "ers.DG, Orders.ETotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.EmployeeID = @EmployeeID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Bank, Orders.Cash, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseDate, Orders.CloseTime, " & _ 
                "Orders.CustomerID, Orders.Del, Orders.Discount, Orders.Employe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.EmployeeID, Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders" & _ 
                ".Final, Orders.Freight, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.LimitDate, Orders.MakeVoucher, " & _ 
                "Orders.OrderDate, Orders.OrderID, Orders.OrderTime, Orders.PayMode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.PayOthers, Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.R" & _ 
                "eceivd, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCit" & _ 
                "y, Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _ 
                "              Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.TaxIn" & _ 
                "clude, Orders.TaxType, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouc" & _ 
                "hers, Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _ 
                "          Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Orders.EDInc, Order" & _ 
                "s.EDGProfits, Orders.DGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DG, Orders.ETotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status) AND (Orders.Or" & _ 
                "derDate BETWEEN @Date1 AND @Date2) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                (Orders.EmployeeID = @EmployeeID" & _ 
                ") AND (Orders.VISA > 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmployeeID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (Status = N'已结账')" & _ 
                " OR (Status = N'服务中') ORDER BY OrderID"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (SubTotal > Rec" & _ 
                "eivd)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.OrderID = @OrderID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.OrderDate BETWEEN @Date1 AN" & _ 
                "D @Date2) AND (Orders.Status = @Status) AND (CONVERT(nvarchar(255), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.R" & _ 
                "emark) LIKE @Remark)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remark", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (SubTotal <> Re" & _ 
                "ceivd) AND (CustomerID = @CustomerID) AND (Status = N'已结账') ORDER BY OrderID"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (Remark LIKE @R" & _ 
                "emark)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remark", Global.System.Data.SqlDbType.NText, 1073741823, Global.System.Data.ParameterDirection.Input, 0, 0, "Remark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (Remark LIKE '%调" & _ 
                "货单%') ORDER BY OrderID"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.OrderType, Orders.SalesMan, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status) AND (Ord" & _ 
                "ers.OrderDate BETWEEN @Date1 AND @Date2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Orders.OrderID"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT   Orders.AccountReceivable, Orders.AlbaranID, Orders.Amount, Orders.AttachT" & _ 
                "ax, Orders.Cash, Orders.CloseDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.CloseTime, Orders.Customer" & _ 
                "ID, Orders.Del, Orders.Discount, Orders.Employe, Orders.EmployeeID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _ 
                "     Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.Final, Orders.Fr" & _ 
                "eight, Orders.LimitDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.MakeVoucher, Orders.OrderDa" & _ 
                "te, Orders.OrderID, Orders.OrderTime, Orders.PayMode, Orders.PayOthers, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _ 
                "Orders.PriceBase, Orders.PriceIncTax, Orders.Profits, Orders.Receivd, Orders.Rema" & _ 
                "rk, Orders.RequiredDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ShipAddress, Orders.ShipCity," & _ 
                " Orders.ShipName, Orders.ShipPostalCode, Orders.ShipRegion, Orders.ShipVia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _ 
                "             Orders.ShippedDate, Orders.Status, Orders.SubTotal, Orders.TaxC, Orders.Ta" & _ 
                "xInclude, Orders.VISA, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.ValueAddTax, Orders.Vouchers, " & _ 
                "Orders.VouchersID, Customers.CompanyName AS ShipCountry, Orders.Bank, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
                "        Orders.TaxType, Orders.SalesMan, Orders.OrderType, Orders.fjson, Orders.ED, Ord" & _ 
                "ers.EDInc, Orders.EDGProfits, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Orders.DGProfits, Orders.DG, Orders.E" & _ 
                "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Customers ON Orders.CustomerID" & _ 
                " = Customers.CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Orders.Status = @Status) AND (Ord" & _ 
                "ers.OrderDate BETWEEN @Date1 AND @Date2) AND (Orders.FacturaID <> 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY " & _ 
                "Orders.OrderID"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (SubTotal = @sub" & _ 
                "total)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@subtotal", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (OrderDate BETWE" & _ 
                "EN @Date1 AND @Date2) AND (Status = N'已结账') AND (FacturaID3 > 0) AND (NOT (Factura" & _ 
                "ID3 IS NULL))"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (OrderDate BETWE" & _ 
                "EN @Date1 AND @Date2) AND (Status = N'已结账') AND (FacturaID > 0) AND (NOT (Factu" & _ 
                "raID IS NULL)) AND (Status = N'已结账')"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT TOP (1) AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, Close" & _ 
                "Date, CloseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, E" & _ 
                "D, EDGProfits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, Factu" & _ 
                "raID2, FacturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, Ma" & _ 
                "keVoucher, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOt" & _ 
                "hers, PaymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Rec" & _ 
                "eivd, Remark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCi" & _ 
                "ty, ShipCountry, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, Shippe" & _ 
                "dDate, Status, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddT" & _ 
                "ax, Vouchers, VouchersID, fjson, size, sn, ticketInfo FROM Orders ORDER BY OrderI" & _ 
                "D DESC"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "INSERT INTO Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 (CustomerID, EmployeeID, OrderDa" & _ 
                "te, OrderTime, Del, FacturaID, AlbaranID, RequiredDate, ShippedDate, ShipVia, Fre" & _ 
                "ight, ShipName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 ShipAddress, ShipCity, ShipRegion, S" & _ 
                "hipPostalCode, ShipCountry, Remark, Discount, Employe, CloseDate, CloseTime, Sub" & _ 
                "Total, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 ValueAddTax, Amount, AccountReceivable, Rece" & _ 
                "ivd, PayMode, Cash, VISA, PayOthers, Vouchers, VouchersID, LimitDate, TaxInclude," & _ 
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 MakeVoucher, Profits, TaxC, PriceBase, PriceIncTax, " & _ 
                "AttachTax)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT    CustomerID, EmployeeID, OrderDate, OrderTime, Del, Fac" & _ 
                "turaID, AlbaranID, RequiredDate, ShippedDate, ShipVia, Freight, ShipName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             " & _ 
                "    ShipAddress, ShipCity, ShipRegion, ShipPostalCode, ShipCountry, Remark, Discoun" & _ 
                "t, Employe, CloseDate, CloseTime, SubTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 ValueAddTax, Amou" & _ 
                "nt, AccountReceivable, Receivd, PayMode, Cash, VISA, PayOthers, Vouchers, VouchersI" & _ 
                "D, LimitDate, TaxInclude, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 MakeVoucher, Profits, TaxC, PriceBase," & _ 
                " PriceIncTax, AttachTax" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Orders AS Orders_1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (OrderID = '74')"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT AccountReceivable, AlbaranID, Amount, AttachTax, Bank, Cash, CloseDate, Cl" & _ 
                "oseTime, CustomerID, DG, DGProfits, Del, Discount, DiscountII, ECTotal, ED, EDGPr" & _ 
                "ofits, EDInc, ETotal, Employe, Employee2ID, EmployeeID, FacturaID, FacturaID2, F" & _ 
                "acturaID3, Final, FreePosRemark, FreePosUserName, Freight, LimitDate, MakeVouche" & _ 
                "r, MiniOrderId, OrderDate, OrderID, OrderTime, OrderType, PayMode, PayOthers, Pa" & _ 
                "ymentType, PickupManID, PostalCode, PriceBase, PriceIncTax, Profits, Receivd, Re" & _ 
                "mark, RequiredDate, ReserveID, SalesMan, SalesManID, ShipAddress, ShipCity, Ship" & _ 
                "Country, ShipName, ShipPostalCode, ShipRegion, ShipType, ShipVia, ShippedDate, S" & _ 
                "tatus, SubTotal, TaxC, TaxInclude, TaxType, Type19, UUID, VISA, ValueAddTax, Vou" & _ 
                "chers, VouchersID, fjson, size, sn, ticketInfo FROM Orders WHERE (OrderID = @Ord" & _ 
                "erID) ORDER BY OrderID"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT MAX(AlbaranID) + 1 AS MaxAlbaranID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM Orders"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT CustomerID FROM Orders WHERE (OrderID = @OrderID)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT    MAX(FacturaID) + 1 AS MaxFacturaID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Orders"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT    MAX(FacturaID2) + 1 AS MaxFacturaID2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Orders"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT    MAX(FacturaID3) + 1 AS MaxFacturaID3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Orders"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT MAX(OrderID) FROM Orders"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT   SUM(SubTotal - Receivd) AS TotalNoPay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Su" & _ 
                "bTotal <> Receivd) AND (CustomerID = @CustomerID) AND (Status = N'已结账')"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "UPDATE Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET CustomerID = @CustomerID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (OrderID = @Original_O" & _ 
                "rderID)"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "UPDATE  Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         Receivd = @Receivd, Cash = @Cash, VISA = @VISA, PayOthers = @PayOthe" & _ 
                "rs, Bank = @Bank" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (OrderID = @Original_OrderID) AND (SubTotal > Receivd)"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Receivd", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Receivd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Cash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISA", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "VISA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayOthers", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PayOthers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bank", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Bank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "UPDATE   Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          RequiredDate = OrderDate"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "UPDATE  Orders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         Receivd = @Receivd, Cash = @Cash, VISA = @VISA, PayOthers = @PayOthe" & _ 
                "rs, Bank = @Bank" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (OrderID = @Original_OrderID)"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Receivd", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Receivd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Cash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VISA", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "VISA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayOthers", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PayOthers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bank", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Bank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
