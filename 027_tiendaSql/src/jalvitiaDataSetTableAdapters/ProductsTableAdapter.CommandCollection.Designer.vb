Namespace tienda_Sql.jalvitiaDataSetTableAdapters
    
    Partial Public Class ProductsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(106) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, ProductName2, ProductName3, P"& _ 
                "roductName4, ProductName5, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                QuantityTotal, Tax, SupplierID, CategoryID, UnitPrice, Unit"& _ 
                "sInStock, UnitsOnOrder, ReorderLevel, Discontinued, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                MarketingNO, Picture, UnitPrice2, Unit"& _ 
                "Price3, UnitPrice4, PricePurchase, Remark, BigProductID, UnitsOnPurchase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Image, QuantityPerU"& _ 
                "nit, QuantityPerUnit2nd, Discount, PriceTransport, PriceFactory, DtoExipDate, timestamp, "& _ 
                "colorsize, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                StorageLocation, Leng2ProductName, Leng3ProductName, Leng4ProductName, Leng5ProductName, Leng2R"& _ 
                "emark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Leng3Remark, Leng4Remark, Leng5Remark, UnitPrice5, UnitPrice6, UnitPrice7, UnitPrice8, DtoStartDate, "& _ 
                "fjson, fjson2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                length, width, height, weight, hide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Us"& _ 
                "erCode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UserCode <> N'0')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "dbo.DeleteQuery"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM [Products] WHERE [ProductID] = @Original_ProductID AND [UnitsInStock] "& _ 
                "<=0"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock = 0) ORDER BY UserCode"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductName4 BETWEEN @Date1 AND @Date2) ORDER BY UserCode"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductName4 = @Date) ORDER BY UserCode"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Cat"& _ 
                "egoryID = @CategoryID) ORDER BY UserCode"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Cat"& _ 
                "egoryID = @CategoryID) AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Cat"& _ 
                "egoryID = @CategoryID) AND (MarketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT Products.BarCode, Products.BigProductID, Products.CategoryID, Products.Dis"& _ 
                "continued, Products.Discount, Products.DtoExipDate, Products.DtoStartDate, Produc"& _ 
                "ts.Image, Products.Leng2ProductName, Products.Leng2Remark, Products.Leng3Product"& _ 
                "Name, Products.Leng3Remark, Products.Leng4ProductName, Products.Leng4Remark, Pro"& _ 
                "ducts.Leng5ProductName, Products.Leng5Remark, Products.MarketingNO, Products.Pic"& _ 
                "ture, Products.PriceFactory, Products.PricePurchase, Products.PriceTransport, Pro"& _ 
                "ducts.ProductID, Products.ProductName, Products.ProductName2, Products.ProductNa"& _ 
                "me3, Products.ProductName4, Products.ProductName5, Products.QuantityPerUnit, Prod"& _ 
                "ucts.QuantityPerUnit2nd, Products.QuantityTotal, Products.Remark, Products.Reord"& _ 
                "erLevel, Products.StorageLocation, Products.SupplierID, Products.Tax, Products.Un"& _ 
                "itPrice, Products.UnitPrice2, Products.UnitPrice3, Products.UnitPrice4, Products."& _ 
                "UnitPrice5, Products.UnitPrice6, Products.UnitPrice7, Products.UnitPrice8, Produc"& _ 
                "ts.UnitsInStock, Products.UnitsOnOrder, Products.UnitsOnPurchase, Products.UserCo"& _ 
                "de, Products.colorsize, Products.fjson, Products.fjson2, Products.height, Product"& _ 
                "s.hide, Products.length, Products.timestamp, Products.weight, Products.width FROM"& _ 
                " Products LEFT OUTER JOIN Categories ON Products.CategoryID = Categories.Categor"& _ 
                "yID WHERE (Categories.CategoryID IS NULL) ORDER BY Products.UserCode"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Cat"& _ 
                "egoryID = @CategoryID) AND (SupplierID = @SupplierID) ORDER BY UserCode"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (CON"& _ 
                "VERT (datetime, ProductName3, 120) = @Date) ORDER BY UserCode"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductName3 = @Date) AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Dis"& _ 
                "count <> 0) ORDER BY UserCode, Discount"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Dto"& _ 
                "ExipDate > @date) ORDER BY UserCode"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductID = @ProductID)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code LIKE @BarCode) OR (UserCode LIKE @UserCode) OR (ProductName LIKE @ProductNam"& _ 
                "e) ORDER BY UserCode"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code LIKE @BarCode) OR (UserCode LIKE @UserCode) ORDER BY UserCode"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code LIKE @BarCode) OR (UserCode LIKE @UserCode) OR (ProductName LIKE @ProductNam"& _ 
                "e) ORDER BY UserCode"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code LIKE @BarCode) AND (UnitsInStock > 0) OR (UnitsInStock > 0) AND (UserCode LI"& _ 
                "KE @UserCode) OR (UnitsInStock > 0) AND (ProductName LIKE @ProductName) ORDER BY "& _ 
                "UserCode"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products AS a WHER"& _ 
                "E ((SELECT COUNT(BarCode) AS Expr1 FROM Products WHERE (a.BarCode = BarCode)) > 1"& _ 
                ") ORDER BY BarCode"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code = @BarCode) OR (UserCode = @UserCode)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products ORDER BY "& _ 
                "ProductID"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductID = @ProductID) ORDER BY UserCode"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductID = @ProductID)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code = @BarCode) OR (UserCode = @UserCode) OR (ProductName = @ProductName) ORDER"& _ 
                " BY UserCode"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Mar"& _ 
                "ketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock > @min) AND (UnitsInStock < @max) ORDER BY UserCode"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@min", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@max", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock <= ReorderLevel) AND (MarketingNO <> 2) AND (ReorderLevel > 0) AND (Uni"& _ 
                "tsInStock - ReorderLevel <> 0) ORDER BY UserCode"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock > 0) ORDER BY BarCode"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock > 0) ORDER BY ProductID DESC"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT   Products.BarCode, Products.CategoryID, Products.Discontinued, Products.Di"& _ 
                "scount, Products.Image, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.MarketingNO, Products.Picture, Products.PriceF"& _ 
                "actory, Products.PricePurchase, Products.PriceTransport, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ProductID,"& _ 
                " Products.ProductName, Products.ProductName2, Products.ProductName3, Products.ProductName4, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.Qua"& _ 
                "ntityTotal, Products.Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ReorderLevel, Products.SupplierID, Products.Tax"& _ 
                ", Products.UnitPrice, Products.UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UnitPrice3, Products.UnitPrice4,"& _ 
                " Products.UnitsInStock, Products.UnitsOnOrder, Products.UnitsOnPurchase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UserCode, "& _ 
                "Suppliers.CompanyName AS ProductName5, Products.BigProductID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products LEFT "& _ 
                "OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Suppliers ON Products.SupplierID = Suppliers.SupplierID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   "& _ 
                "(Products.UnitsInStock <= Products.ReorderLevel) AND (Products.MarketingNO <> 2)"& _ 
                " AND (Products.ReorderLevel > 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                AND (Products.UnitsInStock - Products.ReorderLeve"& _ 
                "l <> 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Products.SupplierID, Products.UserCode"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Sup"& _ 
                "plierID = @SupplierID) AND (MarketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Sup"& _ 
                "plierID = @SupplierID) ORDER BY UserCode"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Sup"& _ 
                "plierID = @SupplierID) AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT TOP (100) BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoEx"& _ 
                "ipDate, DtoStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Le"& _ 
                "ng3Remark, Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, Marketi"& _ 
                "ngNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductNam"& _ 
                "e, ProductName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, Quant"& _ 
                "ityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, "& _ 
                "Tax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPr"& _ 
                "ice7, UnitPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsiz"& _ 
                "e, fjson, fjson2, height, hide, length, timestamp, weight, width FROM Products OR"& _ 
                "DER BY UserCode"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Use"& _ 
                "rCode = @UserCode)"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Use"& _ 
                "rCode = @UserCode)"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(42).Connection = Me.Connection
            Me._commandCollection(42).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code = @BarCode) OR (UserCode = @UserCode) ORDER BY UserCode"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(43).Connection = Me.Connection
            Me._commandCollection(43).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code = @BarCode) OR (UserCode = @UserCode) ORDER BY UserCode"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(44).Connection = Me.Connection
            Me._commandCollection(44).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code = @BarCode) OR (UserCode = @UserCode) OR (ProductName = @BarCode) ORDER BY U"& _ 
                "serCode"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(45).Connection = Me.Connection
            Me._commandCollection(45).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock < 0) ORDER BY UserCode"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(46) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(46).Connection = Me.Connection
            Me._commandCollection(46).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Uni"& _ 
                "tsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(46).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(47) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(47).Connection = Me.Connection
            Me._commandCollection(47).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code LIKE @BarCode) OR (UserCode LIKE @UserCode)"
            Me._commandCollection(47).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(48).Connection = Me.Connection
            Me._commandCollection(48).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code = @BarCode) OR (UserCode = @UserCode)"
            Me._commandCollection(48).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(49).Connection = Me.Connection
            Me._commandCollection(49).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Bar"& _ 
                "Code LIKE @BarCode) OR (UserCode LIKE @UserCode)"
            Me._commandCollection(49).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(50) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(50).Connection = Me.Connection
            Me._commandCollection(50).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products ORDER BY U"& _ 
                "serCode"
            Me._commandCollection(50).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(51).Connection = Me.Connection
            Me._commandCollection(51).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products WHERE (Pro"& _ 
                "ductID > @PID) ORDER BY ProductID DESC"
            Me._commandCollection(51).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(52) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(52).Connection = Me.Connection
            Me._commandCollection(52).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products ORDER BY P"& _ 
                "roductID DESC"
            Me._commandCollection(52).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(53) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(53).Connection = Me.Connection
            Me._commandCollection(53).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase, SUM(UnitsInStock) AS"& _ 
                " UnitsInStock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (UnitsInStock > 0)"
            Me._commandCollection(53).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(54) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(54).Connection = Me.Connection
            Me._commandCollection(54).CommandText = "SELECT   Products.ProductID, Products.BarCode, Products.UserCode, Products.Produc"& _ 
                "tName, Products.ProductName2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ProductName3, Products.ProductName4, P"& _ 
                "roducts.ProductName5, Products.QuantityTotal, Products.Tax, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.SupplierID, P"& _ 
                "roducts.CategoryID, Products.UnitPrice, Products.UnitsInStock, Products.UnitsOnOrder, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ReorderLevel, Products.Discontinued, Products.MarketingNO, "& _ 
                "Products.Picture, Products.UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UnitPrice3, Products.UnitPrice4, P"& _ 
                "roducts.PricePurchase, Products.BigProductID, Products.UnitsOnPurchase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.Image, Pr"& _ 
                "oducts.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.Discount, Products.Pr"& _ 
                "iceTransport, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.PriceFactory, Products.DtoExipDate, Suppliers.Compan"& _ 
                "yName AS Remark" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Suppliers ON Products"& _ 
                ".SupplierID = Suppliers.SupplierID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Products.UserCode"
            Me._commandCollection(54).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(55) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(55).Connection = Me.Connection
            Me._commandCollection(55).CommandText = "SELECT TOP (1) BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipD"& _ 
                "ate, DtoStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3"& _ 
                "Remark, Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingN"& _ 
                "O, Picture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, "& _ 
                "ProductName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, Quantity"& _ 
                "PerUnit2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax"& _ 
                ", UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice"& _ 
                "7, UnitPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, "& _ 
                "fjson, fjson2, height, hide, length, timestamp, weight, width FROM Products ORDER"& _ 
                " BY ProductID DESC"
            Me._commandCollection(55).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(56) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(56).Connection = Me.Connection
            Me._commandCollection(56).CommandText = "INSERT INTO Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BarCode, UserCode, ProductName, Pr"& _ 
                "icePurchase, UnitPrice, ProductName3, QuantityPerUnit, QuantityPerUnit2nd, Tax)"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES   (@BarCode,@UserCode,@ProductName,@PricePurchase,@UnitPrice,@ProductName3,@"& _ 
                "QuantityPerUnit,@QuantityPerUnit2nd,@tax)"
            Me._commandCollection(56).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(57).Connection = Me.Connection
            Me._commandCollection(57).CommandText = "INSERT INTO Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BarCode, UserCode, ProductName, Pr"& _ 
                "icePurchase, UnitPrice, UnitPrice2, ProductName3, QuantityPerUnit, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                QuantityPerUnit2"& _ 
                "nd, Tax)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES   (@BarCode,@UserCode,@ProductName,@PricePurchase,@UnitPrice,@UnitPrice2,@ProductName"& _ 
                "3,@QuantityPerUnit,@QuantityPerUnit2nd," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  @tax)"
            Me._commandCollection(57).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(58).Connection = Me.Connection
            Me._commandCollection(58).CommandText = "INSERT INTO Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BarCode, UserCode, ProductName, Pr"& _ 
                "oductName2, PricePurchase, UnitPrice, ProductName3, QuantityPerUnit, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                QuantityPerUnit2"& _ 
                "nd, Tax)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES   (@BarCode,@UserCode,@ProductName,@ProductName2,@PricePurchase,@UnitPrice,@Pr"& _ 
                "oductName3,@QuantityPerUnit,@QuantityPerUnit2nd," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  @tax)"
            Me._commandCollection(58).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(59) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(59).Connection = Me.Connection
            Me._commandCollection(59).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Dt"& _ 
                "oStartDate, Image, Leng2ProductName, Leng2Remark, Leng3ProductName, Leng3Remark"& _ 
                ", Leng4ProductName, Leng4Remark, Leng5ProductName, Leng5Remark, MarketingNO, Pic"& _ 
                "ture, PriceFactory, PricePurchase, PriceTransport, ProductID, ProductName, Produc"& _ 
                "tName2, ProductName3, ProductName4, ProductName5, QuantityPerUnit, QuantityPerUni"& _ 
                "t2nd, QuantityTotal, Remark, ReorderLevel, StorageLocation, SupplierID, Tax, Unit"& _ 
                "Price, UnitPrice2, UnitPrice3, UnitPrice4, UnitPrice5, UnitPrice6, UnitPrice7, Un"& _ 
                "itPrice8, UnitsInStock, UnitsOnOrder, UnitsOnPurchase, UserCode, colorsize, fjson"& _ 
                ", fjson2, height, hide, length, timestamp, weight, width FROM Products ORDER BY B"& _ 
                "arCode"
            Me._commandCollection(59).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(60) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(60).Connection = Me.Connection
            Me._commandCollection(60).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   "& _ 
                " (UnitsInStock = 0)"
            Me._commandCollection(60).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(61) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(61).Connection = Me.Connection
            Me._commandCollection(61).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   "& _ 
                " (UnitsInStock > 0)"
            Me._commandCollection(61).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(62) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(62).Connection = Me.Connection
            Me._commandCollection(62).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   "& _ 
                " (UnitsInStock < 0)"
            Me._commandCollection(62).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(63) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(63).Connection = Me.Connection
            Me._commandCollection(63).CommandText = "SELECT Image FROM Products WHERE (ProductID = @ProductID)"
            Me._commandCollection(63).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(63).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(64) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(64).Connection = Me.Connection
            Me._commandCollection(64).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products"
            Me._commandCollection(64).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(65) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(65).Connection = Me.Connection
            Me._commandCollection(65).CommandText = "SELECT    sum(UnitsInStock * PricePurchase) AS StockTotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (U"& _ 
                "nitsInStock > 0)"
            Me._commandCollection(65).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(66) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(66).Connection = Me.Connection
            Me._commandCollection(66).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS StockTotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       Products"
            Me._commandCollection(66).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(67) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(67).Connection = Me.Connection
            Me._commandCollection(67).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET PricePurchase = @PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "(ProductID = @Original_ProductID)"
            Me._commandCollection(67).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(67).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(67).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(68) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(68).Connection = Me.Connection
            Me._commandCollection(68).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET BarCode = ProductID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "(BarCode = UserCode)"
            Me._commandCollection(68).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(69) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(69).Connection = Me.Connection
            Me._commandCollection(69).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          CategoryID = 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (CategoryID IS NULL)"
            Me._commandCollection(69).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(70) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(70).Connection = Me.Connection
            Me._commandCollection(70).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ProductName5 = @ProductName5"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Bar"& _ 
                "Code = @Original_BarCode)"
            Me._commandCollection(70).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(70).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName5", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(70).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(71) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(71).Connection = Me.Connection
            Me._commandCollection(71).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET Discount = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Disc"& _ 
                "ount IS NULL)"
            Me._commandCollection(71).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(72) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(72).Connection = Me.Connection
            Me._commandCollection(72).CommandText = "UPDATE    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Discount = @Discount, ProductName3 = @ProductName3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE     (ProductID = @Original_ProductID)"
            Me._commandCollection(72).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(72).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(72).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(72).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(73) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(73).Connection = Me.Connection
            Me._commandCollection(73).CommandText = "UPDATE   Products   SET          CategoryID =@CategoryID " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (UserCode = @Original_UserCode)"
            Me._commandCollection(73).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(73).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(73).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(74) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(74).Connection = Me.Connection
            Me._commandCollection(74).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          UnitsInStock = @UnitsInStock, UnitsOn"& _ 
                "Order = @UnitsOnOrder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (ProductID = @Original_ProductID)"
            Me._commandCollection(74).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(74).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsInStock", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(74).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsOnOrder", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsOnOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(74).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(75) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(75).Connection = Me.Connection
            Me._commandCollection(75).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET UnitsInStock = @UnitsInStock, UnitsOnPurchase = @Un"& _ 
                "itsOnPurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductID = @Original_ProductID)"
            Me._commandCollection(75).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(75).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsInStock", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(75).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsOnPurchase", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsOnPurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(75).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(76) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(76).Connection = Me.Connection
            Me._commandCollection(76).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          QuantityPerUnit = 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WH"& _ 
                "ERE    (QuantityPerUnit = 0)"
            Me._commandCollection(76).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(77) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(77).Connection = Me.Connection
            Me._commandCollection(77).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          QuantityPerUnit2nd = 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE    (QuantityPerUnit2nd = 0)"
            Me._commandCollection(77).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(78) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(78).Connection = Me.Connection
            Me._commandCollection(78).CommandText = "UPDATE  Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         ReorderLevel = @ReorderLevel, ProductName3 = "& _ 
                "@ProductName3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (ProductID = @Original_ProductID)"
            Me._commandCollection(78).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(78).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReorderLevel", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ReorderLevel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(78).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(78).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(79) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(79).Connection = Me.Connection
            Me._commandCollection(79).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ReorderLevel = 0"
            Me._commandCollection(79).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(80) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(80).Connection = Me.Connection
            Me._commandCollection(80).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ProductName = REPLACE(ProductName, @ProductName1"& _ 
                ", @ProductName2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductName LIKE @ProductName3)"
            Me._commandCollection(80).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(80).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(80).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(80).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(81) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(81).Connection = Me.Connection
            Me._commandCollection(81).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET UserCode = REPLACE(UserCode, @UserCode1, @UserC"& _ 
                "ode2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (UserCode LIKE @UserCode3)"
            Me._commandCollection(81).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(81).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode1", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(81).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode2", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(81).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode3", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(82) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(82).Connection = Me.Connection
            Me._commandCollection(82).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET BarCode = REPLACE(BarCode, @UserCode1, @UserCode"& _ 
                "2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (BarCode LIKE @UserCode3)"
            Me._commandCollection(82).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(82).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode1", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(82).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode2", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(82).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode3", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(83) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(83).Connection = Me.Connection
            Me._commandCollection(83).CommandText = "UPDATE  Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         UnitPrice = REPLACE(UnitPrice, @Pr"& _ 
                "ice1, @Price2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (UnitPrice = @Price1)"
            Me._commandCollection(83).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price1", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(84).Connection = Me.Connection
            Me._commandCollection(84).CommandText = "UPDATE    Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET              MarketingNO = @MarketingNO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WH"& _ 
                "ERE     (ProductID = @Original_ProductID)"
            Me._commandCollection(84).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketingNO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(85) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(85).Connection = Me.Connection
            Me._commandCollection(85).CommandText = "UPDATE [Products] SET  [UserCode] =  [BarCode]  FROM Products"
            Me._commandCollection(85).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(86) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(86).Connection = Me.Connection
            Me._commandCollection(86).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          BarCode = @BarCode, ProductName = @ProductN"& _ 
                "ame, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 ProductName3 = @ProductName3, QuantityP"& _ 
                "erUnit = @QuantityPerUnit, QuantityPerUnit2nd = @QuantityPerUnit2nd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (UserCode = @Original_UserC"& _ 
                "ode)"
            Me._commandCollection(86).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(87) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(87).Connection = Me.Connection
            Me._commandCollection(87).CommandText = "UPDATE    Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET              BarCode = @BarCode, ProductName = @P"& _ 
                "roductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, UnitPrice2 = @"& _ 
                "UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ProductName3 = @ProductName3, QuantityPerUnit = @QuantityPerUni"& _ 
                "t, QuantityPerUnit2nd = @QuantityPerUnit2nd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (UserCode = @Original_UserCode)"
            Me._commandCollection(87).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(88) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(88).Connection = Me.Connection
            Me._commandCollection(88).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          UserCode = @UserCode, ProductName = @Pr"& _ 
                "oductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 ProductName3 = @Pr"& _ 
                "oductName3, QuantityPerUnit = @QuantityPerUnit, QuantityPerUnit2nd = @QuantityPerUn"& _ 
                "it2nd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (BarCode = @ORI_BarCode)"
            Me._commandCollection(88).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORI_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(89) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(89).Connection = Me.Connection
            Me._commandCollection(89).CommandText = "UPDATE    Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET              UserCode = @UserCode, ProductName = @P"& _ 
                "roductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, UnitPrice2 = @"& _ 
                "UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ProductName3 = @ProductName3, QuantityPerUnit = @QuantityPerUni"& _ 
                "t, QuantityPerUnit2nd = @QuantityPerUnit2nd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (BarCode = @ORI_BarCode)"
            Me._commandCollection(89).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(89).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORI_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(90) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(90).Connection = Me.Connection
            Me._commandCollection(90).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          PricePurchase = @PricePurchase, UnitPri"& _ 
                "ce = @UnitPrice, ProductName3 = @ProductName3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (UserCode = @Original_UserCode)"
            Me._commandCollection(90).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(90).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(90).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(90).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(90).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(91) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(91).Connection = Me.Connection
            Me._commandCollection(91).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          PricePurchase = @PricePurchase, UnitPri"& _ 
                "ce = @UnitPrice, UnitPrice2 = @UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 ProductName3 = @ProductName3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (UserCode= @Original_UserCode)"
            Me._commandCollection(91).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(92) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(92).Connection = Me.Connection
            Me._commandCollection(92).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          UnitsOnOrder = 0, UnitsOnPurchase = 0"
            Me._commandCollection(92).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(93) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(93).Connection = Me.Connection
            Me._commandCollection(93).CommandText = "UPDATE  Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         MarketingNO = @MarketingNO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE "& _ 
                "  (UserCode = @UserCode)"
            Me._commandCollection(93).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(93).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketingNO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(93).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(94) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(94).Connection = Me.Connection
            Me._commandCollection(94).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET SupplierID = @SupplierID, CategoryID = @Ca"& _ 
                "tegoryID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (BarCode = @Original_BarCode)"
            Me._commandCollection(94).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(94).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(94).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(94).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(95) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(95).Connection = Me.Connection
            Me._commandCollection(95).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET SupplierID = @SupplierID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (UserCod"& _ 
                "e = @Original_UserCode)"
            Me._commandCollection(95).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(96) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(96).Connection = Me.Connection
            Me._commandCollection(96).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          Tax = 0.21" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (Tax = 0)"
            Me._commandCollection(96).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(97) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(97).Connection = Me.Connection
            Me._commandCollection(97).CommandText = "UPDATE  Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         UnitPrice = @UnitPrice, ProductName3 = @"& _ 
                "ProductName3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (ProductID = @Original_ProductID)"
            Me._commandCollection(97).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(97).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(97).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(97).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(98) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(98).Connection = Me.Connection
            Me._commandCollection(98).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          BarCode = @BarCode, ProductName = @Pr"& _ 
                "oductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 UnitPrice2 = @UnitPr"& _ 
                "ice2, ProductName3 = @ProductName3, QuantityPerUnit = @QuantityPerUnit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (UserCode = @Original_U"& _ 
                "serCode)"
            Me._commandCollection(98).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(98).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(99) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(99).Connection = Me.Connection
            Me._commandCollection(99).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          UnitPrice3 = PricePurchase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W"& _ 
                "HERE    (UserCode = @Original_UserCode)"
            Me._commandCollection(99).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(99).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(100) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(100).Connection = Me.Connection
            Me._commandCollection(100).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          UnitsInStock = @UnitsInStock, UnitsOn"& _ 
                "Order = @UnitsOnOrder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE    (ProductID = @Original_ProductID)"
            Me._commandCollection(100).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(100).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsInStock", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(100).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsOnOrder", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsOnOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(100).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(101) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(101).Connection = Me.Connection
            Me._commandCollection(101).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          BarCode = ProductID"
            Me._commandCollection(101).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(102) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(102).Connection = Me.Connection
            Me._commandCollection(102).CommandText = "UPDATE   Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET          UnitsInStock = 0"
            Me._commandCollection(102).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(103) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(103).Connection = Me.Connection
            Me._commandCollection(103).CommandText = "UPDATE  Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET         UnitPrice2 = @UnitPrice2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE   (ProductID = @Original_ProductID)"
            Me._commandCollection(103).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(103).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(103).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(104) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(104).Connection = Me.Connection
            Me._commandCollection(104).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET  UnitPrice3 = @UnitPrice3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ("& _ 
                "ProductID = @Original_ProductID)"
            Me._commandCollection(104).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(104).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice3", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(104).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(105) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(105).Connection = Me.Connection
            Me._commandCollection(105).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET  UnitPrice4 = @UnitPrice4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ("& _ 
                "ProductID = @Original_ProductID)"
            Me._commandCollection(105).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(105).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice4", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(105).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(106) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(106).Connection = Me.Connection
            Me._commandCollection(106).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET   UnitPrice = @UnitPrice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductI"& _ 
                "D = @Original_ProductID)"
            Me._commandCollection(106).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(106).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(106).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
