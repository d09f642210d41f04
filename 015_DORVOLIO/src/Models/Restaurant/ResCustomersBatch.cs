/*
 * Holds the inputs for adding customers in a batch: a group, a name prefix with a starting number
 * and a count, a customer type, a filter string and a price type.
 */
using System.ComponentModel;
using DORVOLIO;
using BootstrapBlazor.Components;

namespace DORVOLIO.Models.Restaurant;

public class ResCustomersBatch
{
    /// <summary>
    /// The group is hidden when adding, sorts ascending by default, and takes its choices from the
    /// lookup registered under the key shown.
    /// </summary>
    [AutoGenerateColumn(IsVisibleWhenAdd = false, DefaultSort = true, DefaultSortOrder = SortOrder.Asc, LookupServiceKey = "客户分组", IsPopover = true)]
    [DisplayName("分组")]
    [Newtonsoft.Json.JsonProperty]
    public int? CusGroup { get; set; }
    [DisplayName("分组")]
    public string GroupName { get; set; }
    [DisplayName("餐台前缀")]
    public string NamePrix { get; set; }
    [DisplayName("餐台起始编号")]
    public int NameStart { get; set; } = 1;
    [DisplayName("添加数量")]
    public int NameCount { get; set; } = 1;
    [DisplayName("类型")]
    public DORVOLIO.CustomerType CustomerType { get; set; }
    [DisplayName("过滤器:例如(1,3)")]
    public string Filter { get; set; }
    [DisplayName("价格")]
    public DORVOLIO.PriceType PriceType { get; set; } = DORVOLIO.PriceType.默认;
}
