using System.Globalization;

// The queries of the A4 order report (the report's data sets DataTableA4 and Order_Details_Ticket, and
// the order's header and customer), as SQL text for MsSQL.GetData / SQL_quiry1. The id is read as a
// whole number before it joins the text, so nothing else can enter the statement.
namespace DORVOLIO.vb.Report
{
    static class Sql
    {
        /// <summary>The time as an ISO 8601 datetime (style 126), read the same whatever the server's date format.</summary>
        internal static string Date(System.DateTime d) => "CONVERT(datetime, '" + d.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture) + "', 126)";
        internal static string Id(string id) => long.Parse(id.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture);
    }

    /// <summary>The report's header row: the order with its numbers, totals and customer name.</summary>
    public static class DataTableA4TableAdapter
    {
        public static string FillByOrderID(string OrderID) =>
            "SELECT Orders.OrderID, Orders.CustomerID, Orders.FacturaID, Orders.FacturaID2, Orders.FacturaID3, Orders.AlbaranID, Orders.OrderDate, Orders.RequiredDate, " +
            "Orders.SubTotal, Orders.PayMode, Orders.Status, Customers.CompanyName, Customers.TaxNumber " +
            "FROM Orders LEFT OUTER JOIN Customers ON Orders.CustomerID = Customers.CustomerID WHERE (Orders.OrderID = " + Sql.Id(OrderID) + ")";
    }

    /// <summary>The customer printed on the order.</summary>
    public static class CustomersTableAdapter
    {
        public static string FillByCustomerID(string CustomerID) => "SELECT * FROM Customers WHERE (CustomerID = " + Sql.Id(CustomerID) + ")";
    }

    /// <summary>The order's own row (payments, taxes, remark, employee).</summary>
    public static class OrdersTableAdapter
    {
        public static string FillByOrderID(string OrderID) => "SELECT * FROM Orders WHERE (OrderID = " + Sql.Id(OrderID) + ") ORDER BY OrderID";
    }

    /// <summary>
    /// The order's lines with the columns of the Order_Details_Ticket data set, in the name, price and
    /// order each setting asks for.
    /// </summary>
    public static class Order_Details_TicketTableAdapter
    {
        const string Name = "[Order Details].ProductName";
        const string NoChinese = "dbo.fun_del_chinese([Order Details].ProductName)";

        static string Lines(string OrderID, string orderBy, string productName = Name, string unitPrice = "[Order Details].UnitPrice",
            string discount = "[Order Details].Discount", string priceEx = "[Order Details].UnitPrice * ((100 - ISNULL([Order Details].Discount, 0)) / 100)", string join = "") =>
            "SELECT [Order Details].ProductID, " + unitPrice + " AS UnitPrice, [Order Details].UserCode, " + productName + " AS ProductName, " +
            "[Order Details].QuantityPerUnit2nd, [Order Details].QuantityPerUnit, " + discount + " AS Discount, [Order Details].Quantity AS QuantityTotal, " +
            "[Order Details].Tax, [Order Details].BarCode, [Order Details].PriceIncTax, [Order Details].PriceBase, [Order Details].TaxC, " + priceEx + " AS PriceEx " +
            "FROM [Order Details]" + join + " WHERE ([Order Details].OrderID = " + Sql.Id(OrderID) + ") ORDER BY " + orderBy;

        const string ByProduct = " LEFT OUTER JOIN Products ON [Order Details].ProductID = Products.ProductID";

        /// <summary>The lines as they were entered.</summary>
        public static string Fill(string OrderID) => Lines(OrderID, "[Order Details].ID");
        public static string FillByBarCode(string OrderID) => Lines(OrderID, "[Order Details].BarCode, [Order Details].ID");
        public static string FillByUserCode(string OrderID) => Lines(OrderID, "[Order Details].UserCode, [Order Details].ID");
        public static string FillByProductNameII(string OrderID) => Lines(OrderID, "[Order Details].ProductName, [Order Details].ID");
        /// <summary>Sorted on the last character of the code, then the code.</summary>
        public static string FillByLastCode(string OrderID) => Lines(OrderID, "RIGHT([Order Details].UserCode, 1), [Order Details].UserCode");
        public static string FillByLastBarCode(string OrderID) => Lines(OrderID, "RIGHT([Order Details].BarCode, 1), [Order Details].BarCode");
        /// <summary>Sorted on the last two characters of the code, then the code.</summary>
        public static string FillByLast2Codes(string OrderID) => Lines(OrderID, "RIGHT([Order Details].UserCode, 2), [Order Details].UserCode");
        public static string FillByLast2BarCodes(string OrderID) => Lines(OrderID, "RIGHT([Order Details].BarCode, 2), [Order Details].BarCode");
        /// <summary>The Spanish name alone (the Chinese characters taken out by the database's dbo.fun_del_chinese).</summary>
        public static string FillByESP(string OrderID) => Lines(OrderID, "[Order Details].ID", NoChinese);
        /// <summary>The second name where the line has one.</summary>
        public static string FillByCHN(string OrderID) => Lines(OrderID, "[Order Details].ID", "ISNULL(NULLIF([Order Details].ProductName2, ''), [Order Details].ProductName)");
        public static string FillByRemoveChnBarcode(string OrderID) => Lines(OrderID, "[Order Details].BarCode, [Order Details].ID", NoChinese);
        public static string FillByRemoveChnBarcode2(string OrderID) => Lines(OrderID, "[Order Details].UserCode, [Order Details].ID", NoChinese);
        /// <summary>The employee discount of each line (reportType 1001).</summary>
        public static string FillByEDiscount(string OrderID) => Lines(OrderID, "[Order Details].ID", discount: "[Order Details].EDiscount");
        /// <summary>The employee discount and commission of each line (reportType 1002).</summary>
        public static string FillByEDC(string OrderID) => Lines(OrderID, "[Order Details].ID", discount: "[Order Details].EDiscount", priceEx: "[Order Details].EC");
        /// <summary>The product's eighth price as unit price (customers marked ibee).</summary>
        public static string FillByPrice8(string OrderID) => Lines(OrderID, "[Order Details].ID", unitPrice: "ISNULL(Products.UnitPrice8, [Order Details].UnitPrice)", join: ByProduct);
        /// <summary>The product's second price as unit price (PVS).</summary>
        public static string FillByWANGYIPrecio2(string OrderID) => Lines(OrderID, "[Order Details].ID", unitPrice: "ISNULL(Products.UnitPrice2, [Order Details].UnitPrice)", join: ByProduct);
        /// <summary>How many lines of the order carry a discount.</summary>
        public static string ScalarQuery(string OrderID) => "SELECT COUNT(*) FROM [Order Details] WHERE (OrderID = " + Sql.Id(OrderID) + ") AND (Discount <> 0)";
    }

    /// <summary>The paid sales of a period by tax rate (the data set Order_Tax): sale, tax and base totals (the lines' TaxC and PriceBase are line totals, as the sale stores them).</summary>
    public static class Order_TaxTableAdapter
    {
        public static string FillBy2DateNew(System.DateTime Date1, System.DateTime Date2) =>
            "SELECT SUM([Order Details].UnitPrice * [Order Details].Quantity * (100 - [Order Details].Discount) / 100) AS Subtotal, [Order Details].Tax, " +
            "SUM([Order Details].TaxC) AS TaxTotal, SUM([Order Details].PriceBase) AS Basetotal " +
            "FROM [Order Details] INNER JOIN Orders ON [Order Details].OrderID = Orders.OrderID " +
            "WHERE (Orders.OrderDate BETWEEN " + Sql.Date(Date1) + " AND " + Sql.Date(Date2) + ") AND (Orders.Status = N'已结账') GROUP BY [Order Details].Tax ORDER BY [Order Details].Tax";
    }
}
