using FreeSql.DataAnnotations;

// The tables of the phone app's SQLite file that FormAppSqlite opens (it imports DORVOLIO.Models.App):
// the members it reads.
namespace DORVOLIO.Models.App
{
    /// <summary>An order of the app: FormAppSqlite lists the newest by ID.</summary>
    [Table(Name = "Orders")]
    public class Orders
    {
        [Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
    }

    /// <summary>A line of an app order: FormAppSqlite shows the lines of the order picked.</summary>
    [Table(Name = "OrderDetails")]
    public class OrderDetails
    {
        public int OrderID { get; set; }
    }
}
