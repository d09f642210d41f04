Namespace tienda_Sql.jalvitiaDataSetTableAdapters
    
    Partial Public Class ProductsRemoteTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(52) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Uni" & _
                "tPrice2, Discount, QuantityPerUnit2nd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Qua" & _
                "ntityPerUnit, UnitsInStock, ProductName3, UnitPrice3, UnitPrice4, SupplierID, Dt" & _
                "oExipDate, ProductName4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ProductName2, Cat" & _
                "egoryID, Tax, Remark, DtoStartDate, StorageLocation, MarketingNO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Produc" & _
                "ts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY UserCode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (ProductName4 > @date) ORDER BY UserCode"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (CategoryID = @CategoryID) ORDER BY UserCode"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (CategoryID = @CategoryID) AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (CategoryID = @CategoryID) AND (UnitsInStock > 0) ORDER BY BarCode"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Products.BarCode, Products.CategoryID, Products.Discount, Products.DtoExip" & _
                "Date, Products.DtoStartDate, Products.MarketingNO, Products.PricePurchase, Produ" & _
                "cts.ProductID, Products.ProductName, Products.ProductName2, Products.ProductName" & _
                "3, Products.ProductName4, Products.QuantityPerUnit, Products.QuantityPerUnit2nd" & _
                ", Products.Remark, Products.StorageLocation, Products.SupplierID, Products.Tax," & _
                " Products.UnitPrice, Products.UnitPrice2, Products.UnitPrice3, Products.UnitPric" & _
                "e4, Products.UnitsInStock, Products.UserCode FROM Products LEFT OUTER JOIN Cate" & _
                "gories ON Products.CategoryID = Categories.CategoryID WHERE (Categories.Category" & _
                "ID IS NULL) ORDER BY Products.UserCode"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (CategoryID = @CategoryID) AND (SupplierID = @SupplierID) ORDER BY UserC" & _
                "ode"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName4, QuantityPerUnit," & _
                " QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, UnitPrice, UnitPr" & _
                "ice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Products WHERE (CONVE" & _
                "RT (datetime, ProductName3, 120) = @Date) ORDER BY CONVERT (datetime, ProductNa" & _
                "me3, 120)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (ProductName3 = @Date) AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (Discount <> 0) ORDER BY UserCode, Discount"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (DtoExipDate > @DtoExipDate) ORDER BY UserCode"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoExipDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (DATALENGTH(Image) > 0) ORDER BY UserCode"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s ORDER BY CategoryID, UserCode"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (UnitsInStock > 0) ORDER BY CategoryID, UserCode"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (ProductName5 <> '') ORDER BY ProductID DESC"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode,DATALENGTH(Image) as Uni" & _
                "tPrice FROM Products WHERE (DATALENGTH(Image) > 0) ORDER BY UserCode"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (DATALENGTH(Image) = 0) OR (Image IS NULL) ORDER BY UserCode"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (BarCode LIKE @BarCode) AND (UnitsInStock > 0) OR (UnitsInStock > 0) AND" & _
                " (UserCode LIKE @BarCode) OR (UnitsInStock > 0) AND (ProductName LIKE @BarCode) " & _
                "ORDER BY UserCode"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (DtoExipDate < @DtoExipDate) ORDER BY UserCode"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoExipDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (MarketingNO = @Status) ORDER BY BarCode"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s AS a WHERE ((SELECT COUNT(BarCode) AS Expr1 FROM Products WHERE (a.BarCode = B" & _
                "arCode)) > 1) ORDER BY BarCode"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT Products_1.BarCode, Products_1.CategoryID, Products_1.Discount, Products_1" & _
                ".DtoExipDate, Products_1.DtoStartDate, Products_1.MarketingNO, Products_1.PriceP" & _
                "urchase, Products_1.ProductID, Products_1.ProductName, Products_1.ProductName2, " & _
                "Products_1.ProductName3, Products_1.ProductName4, Products_1.QuantityPerUnit, Pr" & _
                "oducts_1.QuantityPerUnit2nd, Products_1.Remark, Products_1.StorageLocation, Prod" & _
                "ucts_1.SupplierID, Products_1.Tax, Products_1.UnitPrice, Products_1.UnitPrice2, " & _
                "Products_1.UnitPrice3, Products_1.UnitPrice4, Products_1.UnitsInStock, Products_" & _
                "1.UserCode, Products.CategoryID, Products.MarketingNO, Products.ProductName4, Pr" & _
                "oducts.Remark FROM Products INNER JOIN Products AS Products_1 ON Products.BarCod" & _
                "e = Products_1.UserCode AND Products.BarCode <> Products.UserCode ORDER BY Produ" & _
                "cts.UserCode"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (ProductName2 LIKE @sql) ORDER BY UserCode"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, picture as ProductName, ProductName2, ProductName3, Produ" & _
                "ctName4, QuantityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierI" & _
                "D, Tax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FR" & _
                "OM Products where picture is not null " & _
                "  ORDER BY UserCode"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT TOP (1) BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, Marketing" & _
                "NO, PricePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductNa" & _
                "me4, QuantityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, T" & _
                "ax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM P" & _
                "roducts WHERE (ProductID = @PID)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (ProductID LIKE @sql) ORDER BY UserCode"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (UnitPrice <> UnitPrice3) AND (UnitPrice3 <> 0) ORDER BY UserCode"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (BarCode LIKE @sql) AND (MarketingNO = @Status) OR (MarketingNO = @Statu" & _
                "s) AND (UserCode LIKE @sql) OR (MarketingNO = @Status) AND (ProductName LIKE @sq" & _
                "l) ORDER BY UserCode"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, remark as ProductName, ProductName2, ProductName3, Produc" & _
                "tName4, QuantityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID" & _
                ", Tax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FRO" & _
                "M Products ORDER BY UserCode"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (MarketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (MarketingNO = @Status) AND (CategoryID = @CategoryID) ORDER BY UserCode" & _
                ""
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (MarketingNO = @Status) AND (CategoryID = @CategoryID) AND (UnitsInStock" & _
                " > 0) ORDER BY UserCode"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (MarketingNO = @Status) AND (CategoryID = @CategoryID) AND (SupplierID =" & _
                " @SupplierID) ORDER BY UserCode"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (UnitsInStock > @min) AND (UnitsInStock < @max) ORDER BY UserCode"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@min", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@max", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (UnitsInStock <= ReorderLevel) AND (MarketingNO <> 2) AND (ReorderLevel " & _
                "> 0) AND (UnitsInStock - ReorderLevel <> 0) ORDER BY UserCode"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (UnitsInStock > 0) ORDER BY BarCode"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT   Products.ProductID, Products.BarCode, Products.UserCode, Products.Product" & _
                "Name, Products.PricePurchase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UnitPri" & _
                "ce, Products.UnitPrice2, Products.Discount, Products.QuantityPerUnit2nd, Product" & _
                "s.QuantityPerUnit, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UnitsInStock, P" & _
                "roducts.ProductName3, Products.UnitPrice3, Products.UnitPrice4, Products.Supplie" & _
                "rID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.DtoExipDate, Products.R" & _
                "eorderLevel AS ProductName2, Products.CategoryID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Sup" & _
                "pliers.CompanyName AS ProductName4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products L" & _
                "EFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Suppliers ON Products.Supplier" & _
                "ID = Suppliers.SupplierID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Products.UnitsInStock " & _
                "<= Products.ReorderLevel) AND (Products.MarketingNO <> 2) AND (Products.ReorderL" & _
                "evel > 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                AND (Products.UnitsInStock - Produ" & _
                "cts.ReorderLevel <> 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Products.SupplierID, Product" & _
                "s.UserCode"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (SupplierID = @SupplierID) AND (MarketingNO = @Status) ORDER BY UserCode" & _
                ""
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (SupplierID = @SupplierID) AND (UnitsInStock > 0) AND (MarketingNO = @St" & _
                "atus) ORDER BY BarCode"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (SupplierID = @SupplierID) ORDER BY UserCode"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (SupplierID = @SupplierID) AND (UnitsInStock > 0) ORDER BY BarCode"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s ORDER BY UserCode"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(42) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(42).Connection = Me.Connection
            Me._commandCollection(42).CommandText = "SELECT TOP (1) BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, Marketing" & _
                "NO, PricePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductNa" & _
                "me4, QuantityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, T" & _
                "ax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM P" & _
                "roducts ORDER BY ProductID DESC"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(43) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(43).Connection = Me.Connection
            Me._commandCollection(43).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(44) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(44).Connection = Me.Connection
            Me._commandCollection(44).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s ORDER BY CONVERT (datetime, ProductName3, 103) DESC"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(45) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(45).Connection = Me.Connection
            Me._commandCollection(45).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (BarCode = @sql) OR (UserCode = @sql) ORDER BY UserCode"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(46) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(46).Connection = Me.Connection
            Me._commandCollection(46).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName4, QuantityPerUnit," & _
                " QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, UnitPrice, UnitPr" & _
                "ice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Products WHERE (CONVE" & _
                "RT (datetime, ProductName3, 120) < @Date) ORDER BY CONVERT (datetime, ProductNa" & _
                "me3, 120)"
            Me._commandCollection(46).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(47) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(47).Connection = Me.Connection
            Me._commandCollection(47).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName4, QuantityPerUnit," & _
                " QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, UnitPrice, UnitPr" & _
                "ice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Products WHERE (CONVE" & _
                "RT (datetime, ProductName3, 120) > @Date) ORDER BY CONVERT (datetime, ProductNa" & _
                "me3, 120)"
            Me._commandCollection(47).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(48) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(48).Connection = Me.Connection
            Me._commandCollection(48).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s WHERE (BarCode LIKE @sql) OR (UserCode LIKE @sql) OR (ProductName LIKE @sql) O" & _
                "RDER BY UserCode"
            Me._commandCollection(48).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(49) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(49).Connection = Me.Connection
            Me._commandCollection(49).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, DtoStartDate, MarketingNO, Pri" & _
                "cePurchase, ProductID, ProductName, ProductName2, ProductName3, ProductName4, Qu" & _
                "antityPerUnit, QuantityPerUnit2nd, Remark, StorageLocation, SupplierID, Tax, Uni" & _
                "tPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode FROM Product" & _
                "s ORDER BY BarCode"
            Me._commandCollection(49).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(50) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(50).Connection = Me.Connection
            Me._commandCollection(50).CommandText = "SELECT     TOP (1) BarCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY" & _
                " ProductID DESC"
            Me._commandCollection(50).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(51).Connection = Me.Connection
            Me._commandCollection(51).CommandText = "SELECT     TOP (1) UserCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER B" & _
                "Y ProductID DESC"
            Me._commandCollection(51).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(52) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(52).Connection = Me.Connection
            Me._commandCollection(52).CommandText = "UPDATE  Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         Discount = 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  " & _
                " (DtoExipDate < @Original_DtoExipDate)"
            Me._commandCollection(52).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(52).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoExipDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

    End Class

End Namespace
