/*
 * Defines a promotion record that FreeSql persists, Newtonsoft.Json serializes and BootstrapBlazor
 * tables display, with DataAnnotations supplying validation rules. Each property has the same
 * shape: a private backing field, a getter, and a setter that returns early when the new value
 * equals the stored one. Otherwise the setter stores the value and calls OnPropertyChanged, except
 * PIC, which hands the store to SetProperty. Four independent bool flags pick promotion kinds,
 * while the ReducesSource/ReducesTarget and QuantitySource/QuantityTarget pairs carry the M/N and
 * X/Y numbers that the display names refer to. Products are linked through the promotionProducts
 * navigation, and ibnumber, Synced and timestamp travel in JSON but are not mapped to database
 * columns.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// With MemberSerialization.OptOut every public property is serialized unless explicitly
    /// excluded, so the JsonProperty attributes below do not change which members are written.
    /// </summary>
    [JsonObject(MemberSerialization.OptOut)]
    /// <summary>
    /// 优惠活动
    /// </summary>
    public class Promotions : DataTableBase
    {
        private int _PromotionID;
        /// <summary>
        /// FreeSql maps this as an identity column whose value the database generates on insert.
        /// </summary>
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int PromotionID
        {
            get { return _PromotionID; }
            set
            {
                // Skipping equal values keeps OnPropertyChanged from firing on assignments that
                // change nothing, for example setting 5 when the ID is already 5; the setters
                // below use the same guard.
                if (_PromotionID == value)
                {
                    return;
                }
                _PromotionID = value;
                OnPropertyChanged(cd.PromotionID);
            }
        }

        private string _ibnumber = null;
        /// <summary>
        /// Serialized to JSON but excluded from FreeSql mapping, so it is not written to or read
        /// from the promotions table.
        /// </summary>
        [JsonProperty]
        [Column(IsIgnore = true)]//增加一个
        public string ibnumber
        {
            get { return _ibnumber; }
            set
            {
                // Ordinal comparison is case-sensitive, so changing "a" to "A" fires the change
                // call, while null to null counts as equal and returns early.
                if (string.Equals(_ibnumber, value, StringComparison.Ordinal))
                {
                    return;
                }
                _ibnumber = value;
                OnPropertyChanged(cd.ibnumber);
            }
        }

        /// <summary>
        /// Validation rejects null or empty input and strings over 50 characters; in both messages
        /// {0} is filled with the DisplayName text.
        /// </summary>
        private string _name;
        /// <summary>
        /// 活动名称
        /// </summary>
        [JsonProperty]
        [StringLength(50, ErrorMessage = "{0}输入过长，不能超过50位")]
        [Required(ErrorMessage = "{0}不能为空")]
        [DisplayName("活动名称")]
        public string name
        {
            get { return _name; }
            set
            {
                if (string.Equals(_name, value, StringComparison.Ordinal))
                {
                    return;
                }
                _name = value;
                OnPropertyChanged(cd.name);
            }
        }

        private string _description;
        /// <summary>
        /// 简介
        /// </summary>
        [JsonProperty]
        [DisplayName("简介")]
        public string description
        {
            get { return _description; }
            set
            {
                if (string.Equals(_description, value, StringComparison.Ordinal))
                {
                    return;
                }
                _description = value;
                OnPropertyChanged(cd.description);
            }
        }

        private int? _minPrice;
        /// <summary>
        /// 最低消费
        /// </summary>
        [JsonProperty]
        [DisplayName("最低消费")]
        public int? minPrice
        {
            get { return _minPrice; }
            set
            {
                // The static object.Equals boxes both nullable values: two nulls count as equal,
                // and null versus 0 does not, so clearing a value of 0 to null still fires the
                // change call.
                if (Equals(_minPrice, value))
                {
                    return;
                }
                _minPrice = value;
                OnPropertyChanged(cd.minPrice);
            }
        }

        private int? _sellCount;
        /// <summary>
        /// 月销量
        /// </summary>
        [JsonProperty]
        [DisplayName("月售")]
        public int? sellCount
        {
            get { return _sellCount; }
            set
            {
                if (Equals(_sellCount, value))
                {
                    return;
                }
                _sellCount = value;
                OnPropertyChanged(cd.sellCount);
            }
        }

        /// <summary>
        /// StartDate and ExipDate are independent nullable values, and this class does not compare
        /// one with the other.
        /// </summary>
        private DateTime? _startDate;
        /// <summary>
        /// 开始时间
        /// </summary>
        [JsonProperty]
        [DisplayName("开始日期")]
        public DateTime? StartDate
        {
            get { return _startDate; }
            set
            {
                if (Equals(_startDate, value))
                {
                    return;
                }
                _startDate = value;
                OnPropertyChanged(cd.StartDate);
            }
        }

        private DateTime? _exipDate;
        [JsonProperty]
        [DisplayName("结束日期")]
        public DateTime? ExipDate
        {
            get { return _exipDate; }
            set
            {
                if (Equals(_exipDate, value))
                {
                    return;
                }
                _exipDate = value;
                OnPropertyChanged(cd.ExipDate);
            }
        }

        /// <summary>
        /// 1买A数量X,直接折扣M
        /// </summary>
        private bool _BuyFiveGetDiscount;
        /// <summary>
        /// 1买A数量X,直接折扣M
        /// </summary>
        [AutoGenerateColumn(Sortable = true, Filterable = true)]
        [JsonProperty]
        [DisplayName("1.买商品A数量X,直接折扣M.")]
        public bool BuyFiveGetDiscount
        {
            get { return _BuyFiveGetDiscount; }
            set
            {
                if (_BuyFiveGetDiscount == value)
                {
                    return;
                }
                _BuyFiveGetDiscount = value;
                OnPropertyChanged(cd.BuyFiveGetDiscount);
            }
        }

        /// <summary>
        /// 2买A数量X,直接特价M
        /// </summary>
        private bool _BuyFiveGetPriceEspecial;
        /// <summary>
        /// Sortable and Filterable let BootstrapBlazor's generated table sort and filter by this
        /// flag; the four flags are separate booleans, so any combination, including none or all of
        /// them, can be stored at once.
        /// </summary>
        [AutoGenerateColumn(Sortable = true, Filterable = true)]
        [JsonProperty]
        [DisplayName("2.买商品A数量X,直接特价M.")]
        public bool BuyFiveGetPriceEspecial
        {
            get { return _BuyFiveGetPriceEspecial; }
            set
            {
                if (_BuyFiveGetPriceEspecial == value)
                {
                    return;
                }
                _BuyFiveGetPriceEspecial = value;
                OnPropertyChanged(cd.BuyFiveGetPriceEspecial);
            }
        }

        /// <summary>
        /// 3 满M元减少N元
        /// </summary>
        private bool _AmountMReducesN;
        /// <summary>
        /// 3 满M元减少N元
        /// </summary>
        [AutoGenerateColumn(Sortable = true, Filterable = true)]
        [JsonProperty]
        [DisplayName(" 3.买商品A数量X,满M元减少N元.")]
        public bool AmountMReducesN
        {
            get { return _AmountMReducesN; }
            set
            {
                if (_AmountMReducesN == value)
                {
                    return;
                }
                _AmountMReducesN = value;
                OnPropertyChanged(cd.AmountMReducesN);
            }
        }


        /// <summary>
        /// 4.买X送Y
        /// </summary>
        private bool _BuyFiveGetOneFree;
        /// <summary>
        /// 4.买X送Y
        /// </summary>
        [AutoGenerateColumn(Sortable = true, Filterable = true)]
        [JsonProperty]
        [DisplayName("4.买商品A数量X,送商品B数量Y")]
        public bool BuyFiveGetOneFree
        {
            get { return _BuyFiveGetOneFree; }
            set
            {
                if (_BuyFiveGetOneFree == value)
                {
                    return;
                }
                _BuyFiveGetOneFree = value;
                OnPropertyChanged(cd.BuyFiveGetOneFree);
            }
        }

        /// <summary>
        /// Paired with ReducesTarget as the M and N of the AmountMReducesN rule; the column is
        /// declared as decimal(19,4), meaning 19 digits in total with 4 after the point, which
        /// leaves 15 before it.
        /// </summary>
        private decimal? _ReducesSource;
        /// <summary>
        /// 满M元减少N元 条件M
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [DisplayName("满M元减少N元:条件M")]
        public decimal? ReducesSource
        {
            get { return _ReducesSource; }
            set
            {
                if (Equals(_ReducesSource, value))
                {
                    return;
                }
                _ReducesSource = value;
                OnPropertyChanged(cd.ReducesSource);
            }
        }

        private decimal? _ReducesTarget;
        /// <summary>
        /// 满M元减少N元 数值目标
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [DisplayName("满M元减少N元:条件N")]
        public decimal? ReducesTarget
        {
            get { return _ReducesTarget; }
            set
            {
                if (Equals(_ReducesTarget, value))
                {
                    return;
                }
                _ReducesTarget = value;
                OnPropertyChanged(cd.ReducesTarget);
            }
        }

        /// <summary>
        /// Stored as a non-nullable double, so an unset X reads as 0 rather than null, unlike the
        /// decimal pair above.
        /// </summary>
        private double _QuantitySource;
        /// <summary>
        /// 数值X  买X送Y
        /// </summary>
        [JsonProperty]
        [DisplayName("买X送Y:条件X")]
        public double QuantitySource
        {
            get { return _QuantitySource; }
            set
            {
                // Under double equality NaN never equals itself, so assigning NaN repeatedly fires
                // the change call each time, while 0.0 and -0.0 count as equal.
                if (_QuantitySource == value)
                {
                    return;
                }
                _QuantitySource = value;
                OnPropertyChanged(cd.QuantitySource);
            }
        }


        private double _QuantityTarget;
        /// <summary>
        /// 数值Y  买X送Y
        /// </summary>
        [JsonProperty]
        [DisplayName("条件Y")]
        public double QuantityTarget
        {
            get { return _QuantityTarget; }
            set
            {
                if (_QuantityTarget == value)
                {
                    return;
                }
                _QuantityTarget = value;
                OnPropertyChanged(cd.QuantityTarget);
            }
        }

        /// <summary>
        /// FreeSql's Navigate("PromotionID") sets up a one-to-many link in which each
        /// PromotionProducts row's PromotionID points back to this promotion.
        /// </summary>
        private List<PromotionProducts> _promotionProducts;   //注意：命名方式一定要一至
        /// <summary>
        /// 优惠促销商品
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Navigate("PromotionID")]
        public virtual List<PromotionProducts> promotionProducts
        {
            get { return _promotionProducts; }
            set
            {
                // List<T> does not override Equals, so this is a reference check: a new list with
                // identical contents still fires the change call, while Add or Remove on the
                // current list fires nothing.
                if (Equals(_promotionProducts, value))
                {
                    return;
                }
                _promotionProducts = value;
                OnPropertyChanged(cd.promotionProducts);
            }
        }
   
        private string pic;
        /// <summary>
        /// Hidden from BootstrapBlazor's generated columns but still serialized; unlike the other
        /// setters, storing the value is left to SetProperty, with the name taken from nameof(PIC)
        /// so that a rename keeps the two in step.
        /// </summary>
        [JsonProperty]
        [AutoGenerateColumn(Ignore = true)]
        public string PIC
        {
            get { return pic; }
            set
            {
                if(string.Equals(pic, value, StringComparison.Ordinal))
				{
					return;
				}
                this.SetProperty(ref pic, value, nameof(PIC), null, true);
            }
        }

        /// <summary>
        /// 是否和服务器端同步
        /// </summary>
        private bool _synced;
        /// <summary>
        /// 是否和服务器端同步
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]//REST的POST方法用
        [Column(IsIgnore = true)]//FreeSql实体同步用
        public bool Synced
        {
            get { return _synced; }
            set
            {
                // Hidden from generated columns and ignored by FreeSql mapping, so this flag
                // exists in memory and in JSON payloads, not in the table.
                if (_synced == value)
                {
                    return;
                }
                _synced = value;
                OnPropertyChanged(cd.Synced);
            }
        }

        /// <summary>
        /// 自动时间戳
        /// </summary>
        private string _timestamp;
        /// <summary>
        /// 自动时间戳
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]//REST的POST方法用
        [Column(IsIgnore = true, StringLength = 128)]
        public string timestamp
        {
            get { return _timestamp; }
            set
            {
                // Like Synced, this is kept out of FreeSql mapping and generated table columns,
                // and it is compared ordinally like the other string setters.
                if (string.Equals(_timestamp, value, StringComparison.Ordinal))
                {
                    return;
                }
                _timestamp = value;
                OnPropertyChanged(cd.timestamp);
            }
        }
    }
}
