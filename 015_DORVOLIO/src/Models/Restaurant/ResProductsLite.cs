/*
 * Maps a lighter view of the Products table for a BootstrapBlazor data grid and for JSON. It
 * carries the columns used to edit and sell an item: names, codes, category, prices, tax, colours
 * and print channel. Each public property has a private backing field and a setter that returns
 * early when the value is unchanged. Otherwise the setter either calls the base class's
 * SetProperty or assigns the field and calls OnPropertyChanged with a name. Each property's
 * attributes feed three separate consumers: FreeSql column mapping, BootstrapBlazor column
 * generation and Newtonsoft serialization, so editing one set leaves the other two untouched.
 */
using BootstrapBlazor.Components;

using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// The table attribute points FreeSql at the Products table with structure sync disabled, so
    /// FreeSql will not create or alter that table from this class. The two index attributes
    /// declare BarCode and UserCode unique. With MemberSerialization.OptIn, Newtonsoft writes only
    /// members marked JsonProperty, which here covers every public property.
    /// </summary>
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
    [Table(Name = nameof(Products), DisableSyncStructure = true), Index("uk_BarCode", nameof(BarCode), true), Index("uk_UserCode", nameof(UserCode), true)]
    [JsonObject(MemberSerialization.OptIn)]
    public class ResProductsLite : DataTableBase
    {
        /// <summary>
        /// Required name, edited in a Textarea, shown truncated with a tooltip in the grid;
        /// Position 3 places it after ID, UserCode and BarCode in the column order.
        /// </summary>
        [DisplayName("名称"), AutoGenerateColumn(Width = 150, Order = 3, TextEllipsis = true, ShowTips =true, ComponentType =typeof(Textarea))]
        [JsonProperty, Required, Column(Position = (short)3)]
        public string ProductName
        {
            get => productName;
            set
            {
                // Ordinal comparison is case-sensitive: changing "Soup" to "soup" passes the guard
                // and is stored, while assigning identical text returns before SetProperty is
                // reached.
                if (string.Equals(productName, value, StringComparison.Ordinal)) return;
                SetProperty(ref productName, value);
            }
        }
        /// <summary>
        /// Hidden in the grid but still mapped, serialized and covered by the class-level unique
        /// index declaration.
        /// </summary>
        [DisplayName("条码"), AutoGenerateColumn(Visible =false, Order = 6)]
        [JsonProperty, Column(StringLength = 128, Position = (short)2)]
        public string BarCode
        {
            get => barCode;
            set
            {
                if (string.Equals(barCode, value, StringComparison.Ordinal)) return;
                SetProperty(ref barCode, value);
            }
        }
        /// <summary>
        /// Required code limited to a 128-length column and declared unique by the class-level
        /// index.
        /// </summary>
        [DisplayName("编号"), AutoGenerateColumn(Order = 5)]
        [JsonProperty, Column(StringLength = 128, Position = (short)1), Required]
        public string UserCode
        {
            get => userCode;
            set
            {
                if (string.Equals(userCode, value, StringComparison.Ordinal)) return;
                SetProperty(ref userCode, value);
            }
        }
        /// <summary>
        /// Identity column at position 0, read-only on both add and edit, so the grid never lets a
        /// user type it.
        /// </summary>
        [DisplayName("ID"), AutoGenerateColumn(Visible = false, Order = 1, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [JsonProperty, Column(IsIdentity = true, Position = (short)0)]
        public int ProductID
        {
            get => productID;
            set
            {
                if (productID == value) return;
                productID = value;
                // Unlike the string properties above, this setter assigns the field itself and
                // raises the notification directly instead of going through SetProperty.
                OnPropertyChanged(@cd.ProductID);
            }
        }
        /// <summary>
        /// Default sort column of the grid; its choices come from the lookup service registered
        /// under the key "类别列表", with a search box in the dropdown. It has no Column attribute, so
        /// it maps by name.
        /// </summary>
        [DisplayName("类别"), AutoGenerateColumn(Order = 2, DefaultSort = true, LookupServiceKey = "类别列表", ShowSearchWhenSelect = true)]
        [Newtonsoft.Json.JsonProperty]
        public int? CategoryID
        {
            get => categoryID;
            set
            {
                // Nullable.Equals treats two nulls as equal but null and 0 as different, so
                // clearing the default 0 to null raises a change.
                if (System.Nullable.Equals(categoryID, value)) return;
                categoryID = value;
                OnPropertyChanged(@cd.CategoryID);
            }
        }
        [AutoGenerateColumn(TextEllipsis = true, ShowTips = true, Visible = false)]
        [DisplayName("名称2"), JsonProperty]
        public string ProductName2
        {
            get => productName2;
            set
            {
                if (string.Equals(productName2, value, StringComparison.Ordinal)) return;
                SetProperty(ref productName2, value);
            }
        }
        /// <summary>
        /// Background colour picked with a ColorPicker; it shares Order 15 with ForeColor and
        /// Option2.
        /// </summary>
        [DisplayName("背景颜色"), AutoGenerateColumn(ComponentType = typeof(ColorPicker),Order =15)]
        [JsonProperty, Column(StringLength = 128)]
        public string Color
        {
            get => color;
            set
            {
                if (string.Equals(color, value, StringComparison.Ordinal)) return;
                color = value;
                OnPropertyChanged(@cd.Color);
            }
        }
        [DisplayName("文字颜色"), AutoGenerateColumn(ComponentType = typeof(ColorPicker), Order = 15, Visible =false)]
        [JsonProperty, Column(StringLength = 128)]
        public string ForeColor
        {
            get => foreColor;
            set
            {
                if (string.Equals(foreColor, value, StringComparison.Ordinal)) return;
                foreColor = value;
                OnPropertyChanged(@cd.ForeColor);
            }
        }
        /// <summary>
        /// StringLength -1 tells FreeSql to use an unlimited-length text type instead of a sized
        /// column.
        /// </summary>
        [DisplayName("备注")]
        [JsonProperty, Column(StringLength = -1)]
        [AutoGenerateColumn(TextEllipsis =true, ShowTips =true, Visible =false, ComponentType =typeof(Textarea))]
        public string Remark
        {
            get => remark;
            set
            {
                if (string.Equals(remark, value, StringComparison.Ordinal)) return;
                remark = value;
                OnPropertyChanged(@cd.Remark);
            }
        }

        /// <summary>
        /// Labelled 销售量 (sales volume); it starts at 0.0 rather than null on a new instance.
        /// </summary>
        [DisplayName("销售量"), AutoGenerateColumn(Width = 100)]
        [JsonProperty]
        public double? UnitsOnOrder
        {
            get => unitsOnOrder;
            set
            {
                if (System.Nullable.Equals(unitsOnOrder , value)) return;
                unitsOnOrder = value;
                OnPropertyChanged(@cd.UnitsOnOrder);
            }
        }
        /// <summary>
        /// Stored as decimal(19,4) but shown with N2 and edited in steps of 0.01, so a stored
        /// 12.3456 appears in the grid as 12.35.
        /// </summary>
        [DisplayName("售价"), AutoGenerateColumn(FormatString = "N2", Step = "0.01", Order = 8, Align = Alignment.Right)]
        [JsonProperty, Column(DbType = "decimal(19,4)", Position = (short)7)]
        public decimal UnitPrice
        {
            get => unitPrice;
            set
            {
                // decimal.Equals ignores scale: with 5.0 stored, assigning 5.00 returns early and
                // keeps the old representation.
                if (decimal.Equals(unitPrice, value)) return;
                this.SetProperty<decimal>(ref unitPrice, value);
            }
        }
        /// <summary>
        /// Optional second price, hidden in the grid; its field starts at 0, not null.
        /// </summary>
        [DisplayName("售价2"), AutoGenerateColumn(FormatString = "N2", Step = "0.01", Order = 9, Visible =false, Align = Alignment.Right)]
        [JsonProperty, Column(DbType = "decimal(19,4)", Position = (short)8)]
        public decimal? UnitPrice2
        {
            get => unitPrice2;
            set
            {
                if (System.Nullable.Equals(unitPrice2 ,value)) return;
                unitPrice2 = value;
                OnPropertyChanged(@cd.UnitPrice2);
            }
        }
        /// <summary>
        /// Ignore removes it from the generated grid entirely. The Range attribute still limits
        /// validated values to whole numbers 0 through 100.
        /// </summary>
        [DisplayName("折扣"), AutoGenerateColumn(Ignore =true, FormatString = "N2", Step = "1", Order = 17, Align = Alignment.Center)]
        [JsonProperty, Column(Position = (short)16), Range(typeof(int), "0", "100")]
        public int Discount
        {
            get => discount;
            set
            {
                if (discount == value) return;
                this.SetProperty<int>(ref discount, value);
            }
        }

        /// <summary>
        /// Range limits the validated value to 0.0–1.0, and the field's default of 0.21 lies inside
        /// it.
        /// </summary>
        [DisplayName("税率"), AutoGenerateColumn(FormatString = "N2", Step = "0.01", Order = 16, Align = Alignment.Center)]
        [JsonProperty, Column(Position = (short)15), System.ComponentModel.DataAnnotations.Range(0.0, 1.0)]
        public float Tax
        {
            get => tax;
            set
            {
                // Plain float equality: NaN never equals itself, so assigning float.NaN always
                // passes this guard and is set.
                if (tax == value) return;
                this.SetProperty<float>(ref tax, value);
            }
        }
        /// <summary>
        /// Nullable here and hidden in the grid; it shares Order 16 with Tax.
        /// </summary>
        [DisplayName("进价"), AutoGenerateColumn(FormatString = "N2", Step = "0.01", Order = 16, Align = Alignment.Right, Visible =false)]
        [JsonProperty, Column(DbType = "decimal(19,4)", Position = (short)6)]
        public decimal? PricePurchase
        {
            get => pricePurchase;
            set
            {
                if (System.Nullable.Equals(pricePurchase, value)) return;
                this.SetProperty<decimal?>(ref pricePurchase, value);
            }
        }

        /// <summary>
        /// No Column attribute, so it maps by name; a new instance starts with 1.
        /// </summary>
        [DisplayName("供应商ID"), AutoGenerateColumn(Visible = false, Width = 80)]
        [JsonProperty]
        public int? SupplierID
        {
            get => supplierID;
            set
            {
                if (System.Nullable.Equals(supplierID, value)) return;
                supplierID = value;
                OnPropertyChanged(@cd.SupplierID);
            }
        }
        /// <summary>
        /// Print channel, stored as an integer through MapType and edited in a popover; a new
        /// instance starts at PrintChannel.None rather than null.
        /// </summary>
        [DisplayName("打印通道"), AutoGenerateColumn( Order = 15, IsPopover = true )]
        [Column(MapType = typeof(int))]
        [JsonProperty]
        public PrintChannel? Option2
        {
            get => option2;
            set
            {
                if (System.Nullable.Equals(option2, value)) return;
                option2 = value;
                OnPropertyChanged(@cd.Option2);
            }
        }
        /// <summary>
        /// Held as text, so ordering by it compares characters: "10" sorts before "9".
        /// </summary>
        [DisplayName("排序"), AutoGenerateColumn(Width = 80)]
        [JsonProperty]
        public string Sort
        {
            get => sort;
            set
            {
                if (string.Equals(sort, value, StringComparison.Ordinal)) return;
                sort = value;
                OnPropertyChanged(@cd.Sort);
            }
        }
        /// <summary>
        /// Backing fields are hidden from the debugger's variable views so only the properties
        /// appear. categoryID starts at 0 rather than null.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? categoryID = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int productID;
        private string userCode;
        private string barCode;
        private string productName;
        private decimal unitPrice;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal? unitPrice2 = 0;
        /// <summary>
        /// Default tax applied to every new instance until the property is set.
        /// </summary>
        private float tax = 0.21f;
        private decimal? pricePurchase =0;
        private int discount = 0;
        private string productName2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string remark;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string color;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string foreColor;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private double? unitsOnOrder = 0.0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private PrintChannel? option2 = PrintChannel.None;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? supplierID = 1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string sort;
    }
}
