/*
 * Read-only projection of customer group fields over the Customers table. DisableSyncStructure
 * stops FreeSql from creating or altering that table from this class.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "Customers", DisableSyncStructure = true)]
    public class CustomerGroupDto
    {
        public int CusGroupID { get; set; }
        public string CusGroupname { get; set; }
        public int CusGroup { get; set; }
        public bool UsePrice2 { get; set; }
    }
}
