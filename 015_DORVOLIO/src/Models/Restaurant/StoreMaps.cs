/*
 * Places a table on a restaurant floor map as a stored record that links a customer group, a
 * customer and a MapElement type to a position and rotation, plus in-memory flags for editing
 * state. Setters notify only when the value changes. Customers and MapElement are navigation
 * properties resolved from CustomerID and ElementID. Picture reads through MapElement when no own
 * picture is set, so loading or replacing MapElement changes what Picture returns.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 桌台
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class StoreMaps : MapElementBase
    {
        private int storeMapsID;
        private int cusGroupID;
        private int elementID;
        private string customerID;
        private string picture;
        /// <summary>
        /// X and Y are mapped columns but carry no JsonProperty, so opt-in serialization leaves the
        /// position out of JSON, while StoreMapsID, Picture and the three UI flags are included.
        /// </summary>
        private double x;
        private double y;
        private int angle;
        private bool isEditing;
        private bool onResize;
        private bool onDrag;
        private ResCustomersLite customers;
        private MapElement mapElement;

        [AutoGenerateColumn(Order = 1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true,
            IsVisibleWhenAdd = false)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int StoreMapsID { get => storeMapsID; set { if (storeMapsID == value) return; storeMapsID = value; OnPropertyChanged(); } }

        /// <summary>
        /// 分组
        /// </summary>
        [AutoGenerateColumn(Order = 2, LookupServiceKey = "客户分组", ShowSearchWhenSelect = true, IsPopover = true)]
        [DisplayName("分组")]
        public int CusGroupID { get => cusGroupID; set { if (cusGroupID == value) return; cusGroupID = value; OnPropertyChanged(); } }

        /// <summary>
        /// 台号 对应客户ID
        /// </summary>
        [AutoGenerateColumn(Order = 3, LookupServiceKey = "客户列表RES", ShowSearchWhenSelect = true, IsPopover = true)]
        [DisplayName("台号")]
        public string CustomerID { get => customerID; set { if (customerID == value) return; customerID = value; OnPropertyChanged(); } }

        /// <summary>
        /// 桌台类型
        /// </summary>
        [AutoGenerateColumn(Order = 2, LookupServiceKey = "元素RES", ShowSearchWhenSelect = true, IsPopover = true)]
        [DisplayName("类型")]
        public int ElementID { get => elementID; set { if (elementID == value) return; elementID = value; OnPropertyChanged(); } }

        /// <summary>
        /// 自定义图片
        /// </summary>
        [AutoGenerateColumn(Order = 3, IsVisibleWhenAdd = true, IsVisibleWhenEdit = true)]
        [JsonProperty]
        [Column(StringLength = -1)]
        [DisplayName("图片")]
        public string? Picture {
            // Null-coalescing fallback: a null own picture yields MapElement's Picture, or null
            // when MapElement is also null. An empty string is not null, so it does not fall back.
            get => picture ?? MapElement?.Picture;
            // Compares against the backing field, not the getter, so assigning the inherited
            // picture to a record with no own picture still stores it locally and notifies;
            // MapElement itself is never changed here.
            set { if (picture == value) return; picture = value; OnPropertyChanged(); } }

        /// <summary>
        /// x坐标
        /// </summary>
        [AutoGenerateColumn(Order = 7)]
        public double X { get => x; set { if (x == value) return; x = value; OnPropertyChanged(); } }
        /// <summary>
        /// y坐标
        /// </summary>
        [AutoGenerateColumn(Order = 8)]
        public double Y { get => y; set { if (y == value) return; y = value; OnPropertyChanged(); } }

        /// <summary>
        /// 角度
        /// </summary>
        [AutoGenerateColumn(Order = 9)]
        [DisplayName("角度")]
        public int Angle { get => angle; set { if (angle == value) return; angle = value; OnPropertyChanged(); } }

        /// <summary>
        /// IsEditing, OnResize and OnDrag hold UI state: the grid and the database skip them, yet
        /// they are serialized to JSON along with the object.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        public bool IsEditing { get => isEditing; set { if (isEditing == value) return; isEditing = value; OnPropertyChanged(); } }

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        public bool OnResize { get => onResize; set { if (onResize == value) return; onResize = value; OnPropertyChanged(); } }

        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        public bool OnDrag { get => onDrag; set { if (onDrag == value) return; onDrag = value; OnPropertyChanged(); } }

        /// <summary>
        /// Navigation property resolved by matching CustomerID; the grid ignores it.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Navigate(nameof(CustomerID))]
        public virtual ResCustomersLite? Customers { get => customers; set { if (Equals(customers, value)) return; customers = value; OnPropertyChanged(); } }

        /// <summary>
        /// Raises a change for Picture before its own because Picture's getter falls back to this
        /// element, so anything bound to Picture refreshes when the element is assigned or
        /// replaced.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Navigate(nameof(ElementID))]
        public virtual MapElement? MapElement { get => mapElement; set { if (Equals(mapElement, value)) return; mapElement = value; OnPropertyChanged(nameof(Picture)); OnPropertyChanged(); } }
    }
}
