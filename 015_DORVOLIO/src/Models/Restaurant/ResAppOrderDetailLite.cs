using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// "AppOrderDetail"表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "AppOrderDetails", DisableSyncStructure = true)]
    public class ResAppOrderDetailLite : ResOrderDetailLite
    {
    }
}
