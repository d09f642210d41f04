using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using Newtonsoft.Json.Converters;
using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using Newtonsoft.Json.Linq;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 库存表
    /// </summary>   
    [FreeSql.DataAnnotations.Index("uk_BarCode", nameof(BarCode), true)]
    [FreeSql.DataAnnotations.Index("uk_UserCode", nameof(UserCode), true)]
    [JsonObject(MemberSerialization.OptIn)]
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
    public class Products : INotifyPropertyChanged
    {
        [JsonProperty, Column(IsIgnore = true)]
        public string ibnumber { get; set; } = null;

        
        /// <summary>
        /// 商品ID
        /// </summary>
        [JsonProperty,Column(IsIdentity = true)]
        public int ProductID { get; set; }

        /// <summary>
        /// 条码
        /// </summary>
        [JsonProperty, Column(StringLength = 128), DisplayName("条码")]
        public string BarCode { get; set; }

        /// <summary>
        /// 编号
        /// </summary>
        [JsonProperty, Column(StringLength = 128), DisplayName("编号")]
        public string UserCode { get; set; }

        /// <summary>
        /// 商品名称
        /// </summary>
        [JsonProperty, DisplayName("商品名称")]
        public string ProductName { get; set; }

        /// <summary>
        /// 老字段
        /// </summary>
        [JsonProperty]
        public string ProductName2 { get; set; }
        /// <summary>
        /// 編輯日期
        /// </summary>
        [JsonProperty, DisplayName("编辑日期")]
        public string ProductName3 { get; set; } = DateTime.Now.ToString("yyyy-MM-dd");
        /// <summary>
        /// 保質天數
        /// </summary>
        [JsonProperty, DisplayName("保质期")]
        public string ProductName4 { get; set; }
        /// <summary>
        /// 拼音简码
        /// </summary>
        [JsonProperty, DisplayName("拼音缩写")]
        public string ProductName5 { get; set; }

        /// <summary>
        /// 商品采购价
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? PricePurchase { get; set; }

        

        /// <summary>
        /// 商品零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal UnitPrice { get; set; }

        /// <summary>
        /// 第2零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice2 { get; set; }

        /// <summary>
        /// 第3零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice3 { get; set; }
        /// <summary>
        /// 第4零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice4 { get; set; }
        /// <summary>
        /// 第5零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice5 { get; set; }

        /// <summary>
        /// 第6零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice6 { get; set; }
        /// <summary>
        /// 第7零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice7 { get; set; }

        /// <summary>
        /// 第8零售价格
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPrice8 { get; set; }

        /// <summary>
        /// 平均进货价
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPriceAVG { get; set; }

        /// <summary>
        /// 最近进货价
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPriceLast { get; set; }

        private float? _Tax = 0.21f;
        /// <summary>
        /// 商品税率
        /// </summary>
        [JsonProperty]
        public float? Tax { get => _Tax ?? 0; set => _Tax = value; }
        /// <summary>
        /// 供应商索引
        /// </summary>
        [JsonProperty]
        public int? SupplierID { get; set; } = 1;

        /// <summary>
        /// 商品类别索引
        /// </summary>
        public int? CategoryID { get; set; } = 1;

        /// <summary>
        /// 基本单位
        /// </summary>
        [JsonProperty]
        public int QuantityPerUnit { get; set; } = 1;

        /// <summary>
        /// 基本单位与常用单位的系数
        /// </summary>
        [JsonProperty]
        public int QuantityPerUnit2nd { get; set; } = 1;

        private double? _UnitsInStock = 0;
        /// <summary>
        /// 商品库存数量
        /// </summary>
        [JsonProperty]
        public double? UnitsInStock { get => _UnitsInStock ?? 0; set => _UnitsInStock = value; }

        private double? _UnitsOnOrder = 0;
        /// <summary>
        /// 采购通知数量
        /// </summary>
        [JsonProperty]
        public double? UnitsOnOrder { get => _UnitsOnOrder ?? 0; set => _UnitsOnOrder = value; }

        private double? _UnitsOnPurchase = 0;
        /// <summary>
        /// 采购在途数量  -----未用
        /// </summary>
        [JsonProperty]
        public double? UnitsOnPurchase { get => _UnitsOnPurchase ?? 0; set => _UnitsOnPurchase = value; }

        /// <summary>
        /// 商品状态: 1 在售，2 停止销售，3 促销，4 新款, 9删除
        /// </summary>
        [JsonProperty, DisplayName("状态")]
        public int? MarketingNO { get; set; } = 0;
        /// <summary>
        /// 下架状态
        /// </summary>
        [JsonProperty]
        public bool? Discontinued { get; set; } = false;

        private int? _Discount = 0;
        /// <summary>
        /// 折扣（批发）
        /// </summary>
        [JsonProperty]
        public int? Discount { get => _Discount ?? 0; set => _Discount = value; }

        /// <summary>
        /// 折扣价开始时间
        /// </summary>
        [JsonProperty]
        public DateTime? DtoStartDate { get; set; }

        /// <summary>
        /// 折扣价截至时间
        /// </summary>
        [JsonProperty]
        public DateTime? DtoExipDate { get; set; }

        /// <summary>
        /// 备注
        /// </summary>
        [JsonProperty, Column(StringLength = -1)]
        public string Remark { get; set; }

        /// <summary>
        /// 最低库存数量
        /// </summary>
        [JsonProperty]
        public double? ReorderLevel { get; set; }

        /// <summary>
        /// 库存上限
        /// </summary>
        [JsonProperty, DisplayName("库存上限")]
        public double? InventoryLimit { get; set; }

        /// <summary>
        /// 存放库房
        /// </summary>
        [JsonProperty, Column(StringLength = 100), DisplayName("存放位置")]
        public string StorageLocation { get; set; }
        /// <summary>
        /// SQL时间戳-----未用
        /// </summary>
        [JsonProperty, Column(StringLength = 128)]
        public string timestamp { get; set; }

        /// <summary>
        /// 產品圖片url
        /// </summary>
        [JsonProperty, Column(StringLength = -1)]
        public string Picture { get; set; }

        [JsonProperty, Column(StringLength = -2)]
        public string fjson { get; set; }
        [JsonProperty, Column(StringLength = -2)]
        public string fjson2 { get; set; }

        /// <summary>
        /// 隱藏----未用
        /// </summary>
        [JsonProperty]
        public bool? hide { get; set; } = false;

        /// <summary>
        /// 老字段，与网站型号对应
        /// </summary>
        [JsonProperty]
        public string Leng2ProductName { get; set; }

        /// <summary>
        /// 产地
        /// </summary>
        [JsonProperty, DisplayName("产地")]
        public string Leng3ProductName { get; set; }

        /// <summary>
        /// 品质标签
        /// </summary>
        [JsonProperty, DisplayName("品质标签")]
        public string Leng4ProductName { get; set; }
        /// <summary>
        /// 重量标签
        /// </summary>
        [JsonProperty, DisplayName("重量标签")]
        public string Leng5ProductName { get; set; }
        /// <summary>
        /// 备注2----未用
        /// </summary>
        [JsonProperty, Column(StringLength = 500), DisplayName("备注2")]
        public string Leng2Remark { get; set; }
        /// <summary>
        /// 内部备注
        /// </summary>
        [JsonProperty, Column(StringLength = 500), DisplayName("内部备注")]
        public string Leng3Remark { get; set; }
        /// <summary>
        /// 图片同步状态
        /// </summary>
        [JsonProperty, Column(StringLength = 500), DisplayName("图片同步状态")]
        public string Leng4Remark { get; set; }
        /// <summary>
        /// 活动
        /// </summary>
        [JsonProperty, Column(StringLength = 500), DisplayName("活动")]
        public string Leng5Remark { get; set; }
        /// <summary>
        /// 老的product表商品id-----未用
        /// </summary>
        [JsonProperty, Column(StringLength = 128)]
        public string BigProductID { get; set; }

        /// <summary>
        /// 颜色：尺码
        /// </summary>
        [JsonProperty, Column(StringLength = 300)]
        public string colorsize { get; set; }

        /// <summary>
        /// 出厂价
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? PriceFactory { get; set; }

        /// <summary>
        /// 运输成本价
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? PriceTransport { get; set; }

        /// <summary>
        /// 总库存数(当前库存+移动中库存)-----未用
        /// </summary>
        [JsonProperty]
        public double? QuantityTotal { get; set; }

        /// <summary>
        /// 高
        /// </summary>
        [JsonProperty]
        public double? height { get; set; } = 0;

        /// <summary>
        /// 宽
        /// </summary>
        [JsonProperty]
        public double? width { get; set; } = 0;

        /// <summary>
        /// 长
        /// </summary>
        [JsonProperty]
        public double? length { get; set; } = 0;

        /// <summary>
        /// 重
        /// </summary>
        [JsonProperty]
        public double? weight { get; set; } = 0;

        /// <summary>
        /// 大包装数量
        /// </summary>
        [JsonProperty]
        public double? MaxBultos2nd { get; set; }

        private int? _Option1 = 0;
        /// <summary>
        /// 是否在首页显示 1是 0否
        /// </summary>
        [JsonProperty]
        public int? Option1 { get => _Option1 ?? 0; set => _Option1 = value; }

        /// <summary>
        /// 库存到几级部门
        /// </summary>
        [JsonProperty]
        public int? UnboxLevel { get; set; }

        /// <summary>
        /// base64 图片
        /// </summary>
        [JsonProperty]
        public byte[] Image { get; set; }

        /// <summary>
        /// 浏览次数
        /// </summary>
        [JsonProperty]
        public int? Views { get; set; } = 0;

        /// <summary>
        /// UUID
        /// </summary>
        [JsonProperty]
        [Column(StringLength = 450)]
        public Guid? UUID { get; set; }

        /// <summary>
        /// 地推人员id（自己的上级人员id）
        /// </summary>
        [JsonProperty]
        public int? SellerID { get; set; }
        /// <summary>
        /// 商品颜色
        /// </summary>
        [JsonProperty, Column(StringLength = 128)]
        public string Color { get; set; }

        /// <summary>
        /// 是否开启购买限制
        /// </summary>
        [JsonProperty]
        public int? limit { get; set; } = 0;

        /// <summary>
        /// 购买限额
        /// </summary>
        [JsonProperty]
        public int? limitQty { get; set; } = 0;

        /// <summary>
        /// 商品父级是谁的nodes
        /// </summary>
        [JsonProperty, Column(StringLength = 128)]
        public string Parent { get; set; }

        /// <summary>
        /// 增量值
        /// </summary>
        [JsonProperty]
        public float? Step { get; set; } = 1;

        /// <summary>
        /// 商品区域-掩码
        /// </summary>
        [JsonProperty]
        public int? Option2 { get; set; }

        /// <summary>
        /// 线下仓储
        /// </summary>
        [JsonProperty]
        public int? Option3 { get; set; }

        /// <summary>
        /// 主分类ID----未用
        /// </summary>
        [JsonProperty]
        public int? Option4 { get; set; }

        /// <summary>
        /// 副分类ID-----未用
        /// </summary>
        [JsonProperty]
        public int? Option5 { get; set; }

        /// <summary>
        /// 外部同步状态
        /// </summary>
        [JsonProperty]
        public int? Option6 { get; set; }

        /// <summary>
        /// 商品等级
        /// </summary>
        [JsonProperty]
        public int? Option7 { get; set; }

        /// <summary>
        /// 供应商id
        /// </summary>
        [JsonProperty]
        public int? Option8 { get; set; }

        /// <summary>
        /// 备用字段
        /// </summary>
        [JsonProperty]
        public string OptionS1 { get; set; } = null;

        /// <summary>
        /// APP要求多规格需要以逗号分隔
        /// </summary>
        [JsonProperty, DisplayName("APP多规格(逗号分隔)")]
        public string OptionS2 { get; set; } = null;

        private decimal? unitPriceTaxExcluded;
        /// <summary>
        /// 商品零售价  不含税
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public decimal? UnitPriceTaxExcluded { get => unitPriceTaxExcluded ?? 0; set => unitPriceTaxExcluded = value; }

        /// <summary>
        /// 分类实体
        /// </summary>
        [Navigate(nameof(CategoryID))]
        public virtual DORVOLIO.Models.Dto.CategoriesNameOnly Categories { get; set; }


        public event PropertyChangedEventHandler PropertyChanged;

        [GeneratedCode("PropertyChanged.Fody", "4.1.0.0")]
        [DebuggerNonUserCode]
        protected void OnPropertyChanged([CallerMemberName] string propertyName = null)
        {
            OnPropertyChanged(new PropertyChangedEventArgs(propertyName));
        }

        [GeneratedCode("PropertyChanged.Fody", "4.1.0.0")]
        [DebuggerNonUserCode]
        protected virtual void OnPropertyChanged(PropertyChangedEventArgs eventArgs)
        {
            PropertyChanged?.Invoke(this, eventArgs);
        }
    }


}
