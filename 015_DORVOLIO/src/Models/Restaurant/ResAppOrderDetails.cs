using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// "AppOrderDetail"单客户端表结构
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "AppOrderDetails")]
    public class ResAppOrderDetails : ResOrderDetails
    {

    }
}
