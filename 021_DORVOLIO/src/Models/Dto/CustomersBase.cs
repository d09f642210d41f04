using FreeSql.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>The customer as 007's customer picker (Form选择客户) lists and sends it: CustomersLite's columns.</summary>
    [Table(Name = "Customers", DisableSyncStructure = true)]
    public class CustomersBase : CustomersLite
    {
    }

    /// <summary>A line of the customer display (007 Form外屏): the text of each column as shown.</summary>
    public class OrderDetailsDsp
    {
        public int ID { get; set; }
        public string ProductName { get; set; }
        public string Quantity { get; set; }
        public string UnitPrice { get; set; }
    }

    /// <summary>A row of the products-in-transit import sheet (007 Form商品在途管理): the three columns it reads, and the
    /// outcome shown beside them.</summary>
    public class ProductInTransitTemplate
    {
        public string UserCode { get; set; }
        public int Quantity { get; set; }
        public System.DateTime? ArrivalDate { get; set; }
        public string Remark { get; set; }
    }
}
