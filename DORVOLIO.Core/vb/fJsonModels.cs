namespace DORVOLIO.Models
{
    /// <summary>The JSON kept in the fjson column of Orders (read and written by MsSQL.GetOrdersfjson/SetOrdersfjson).</summary>
    public class OrdersfJson
    {
        public string UKEY { get; set; }
        public string STEP { get; set; }
        public int SupplierID { get; set; }
        public string ExUKEY { get; set; }
        public string ExOID { get; set; }
        public string ExTitle { get; set; }
        public string PacketStatus { get; set; }
        public string sourceFile { get; set; }
        public string Remark { get; set; }
        public string row { get; set; }
        public bool ShipFromMe { get; set; }
        public object myTag { get; set; }
        public string cName { get; set; }
        public string cCompany { get; set; }
        public string cPhone { get; set; }
        public string cAdress { get; set; }
        public string cAdress2 { get; set; }
        public string cAdressNo { get; set; }
        public string cPostcode { get; set; }
        public string cAdder { get; set; }
        /// <summary>The distribution (分发配货单据): the employee it is handed to and its number.</summary>
        public string disEmployeeID { get; set; }
        public string DIS_NO { get; set; }
        public string cCity { get; set; }
        public string cRegion { get; set; }
        public string cCountry { get; set; }
        public string cTaxNo { get; set; }
        public string cRef { get; set; }
        public string cCurrency { get; set; }
        public string cSaleschannel { get; set; }
    }

    /// <summary>The JSON kept in the fjson column of an order line.</summary>
    public class OrderDetailsfJson
    {
        public int? StockID { get; set; }
        public string StockName { get; set; }
        public decimal? SQL_QtyOrg { get; set; }

        /// <summary>An order line's fjson column holds it as JSON text (the sale's save hands the object to the column).</summary>
        public static implicit operator string(OrderDetailsfJson o) => o == null ? null : Newtonsoft.Json.JsonConvert.SerializeObject(o);
    }

    /// <summary>The JSON kept in the fjson column of a purchase line.</summary>
    public class PurchaseDetailsfJson
    {
    }
}
