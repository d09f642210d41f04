/*
 * Maps one supplier purchase order to the Purchase table through FreeSql attributes, and sets its
 * JSON shape through opt-in Newtonsoft serialization. The fields hold money amounts, dates,
 * shipping details and terminal details. SupplierID, OrderDate, size and TaxInclude have backing
 * fields: their setters skip equal values and raise change notifications through members inherited
 * from DataTableBase. Changing SupplierID also clears the loaded Suppliers navigation. CompanyName
 * and UserID travel in JSON but have no database column.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using FreeSql.DataAnnotations;
using DORVOLIO.Models.Dto;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Opt-in means only members marked JsonProperty are serialized, so the Suppliers, Employes1
    /// and PurchaseDetailss navigations never appear in the JSON output.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "Purchase")]
    public class ResPurchase : DataTableBase
    {
        /// <summary>
        /// The database assigns this identity key on insert, so a new unsaved instance keeps the
        /// default 0 until it is stored.
        /// </summary>
        [JsonProperty, Column(IsIdentity = true)]
        public Int32 OrderID { get; set; }

        /// <summary>
        /// New orders start pointing at supplier 1 unless a caller assigns another ID.
        /// </summary>
        private Int32? _SupplierID = 1;

        /// <summary>
        /// 供应商
        /// </summary>
        [JsonProperty]
        public Int32? SupplierID
        {
            get => _SupplierID;
            set
            {
                // Nullable equality treats null == null as equal, so assigning null twice raises
                // no second notification.
                if (_SupplierID == value)
                {
                    return;
                }

                _SupplierID = value;
                // Listeners run before the next line, so a handler that reads Suppliers here still
                // sees the supplier object for the previous ID.
                OnPropertyChanged(new PropertyChangedEventArgs(nameof(SupplierID)));
                // Clearing the navigation stops the instance from holding a supplier that no
                // longer matches SupplierID, for example a loaded supplier 1 after the ID changed
                // to 5.
                Suppliers = null;
            }
        }

        /// <summary>
        /// 应付帐款
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? AccountPayable { get; set; }

        /// <summary>
        /// 送货单ID
        /// </summary>
        [JsonProperty]
        public Int32? AlbaranID { get; set; } = 0;

        /// <summary>
        /// 应付
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? Amount { get; set; }

        /// <summary>
        /// 现金
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? Cash { get; set; }

        /// <summary>
        /// 结账日期
        /// </summary>
        [JsonProperty]
        public DateTime? CloseDate { get; set; }

        /// <summary>
        /// 最后结帐时间
        /// </summary>
        [JsonProperty]
        public DateTime? CloseTime { get; set; }

        /// <summary>
        /// 已作废
        /// </summary>
        [JsonProperty, Column(StringLength = 50)]
        public String Del { get; set; }

        /// <summary>
        /// 折扣
        /// </summary>
        [JsonProperty]
        public Single? Discount { get; set; } = 0;

        /// <summary>
        /// 员工
        /// </summary>
        [JsonProperty, Column(StringLength = 50)]
        public String Employe { get; set; } = "";

        /// <summary>
        /// 员工ID
        /// </summary>
        [JsonProperty]
        public Int32? EmployeeID { get; set; } = 1;

        /// <summary>
        /// 汇率
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? exchange_rate { get; set; }

        /// <summary>
        /// 外部订单号
        /// </summary>
        [JsonProperty, Column(StringLength = 300)]
        public String ExOID { get; set; }

        /// <summary>
        /// 发票ID
        /// </summary>
        [JsonProperty]
        public Int32? FacturaID { get; set; }

        /// <summary>
        /// 结账
        /// </summary>
        [JsonProperty, Column(StringLength = 50)]
        public String Final { get; set; } = "";

        /// <summary>
        /// 更多信息
        /// </summary>
        [JsonProperty]
        [Column(StringLength = -1)]
        [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false)]
        [DisplayName("更多信息")]
        [JsonMap]
        public String fjson { get; set; }

        /// <summary>
        /// 运费
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? Freight { get; set; }

        /// <summary>
        /// 截止日期
        /// </summary>
        [JsonProperty]
        public DateTime? LimitDate { get; set; }

        /// <summary>
        /// 订购日期
        /// </summary>
        private DateTime? _OrderDate = DateTime.Now.Date;
        /// <summary>
        /// The column type is non-nullable while the backing field is nullable, so a reader always
        /// gets a date.
        /// </summary>
        [JsonProperty]
        public DateTime OrderDate
        {
            // A null field reads as midnight of the current local day, computed again on each read
            // rather than stored.
            get => _OrderDate??DateTime.Now.Date; set
            {
                // The comparison goes through the getter, so a null field is compared as today's
                // date; assigning today's date then leaves the field unchanged.
                if (OrderDate == value)
                    return;
                // The inherited helper performs the store, so any notification for this property
                // comes from DataTableBase rather than from this setter.
                SetProperty(ref _OrderDate, value);
            }
        }

        /// <summary>
        /// 最后交易发生时间
        /// </summary>
        [JsonProperty]
        public DateTime? OrderTime { get; set; }

        /// <summary>
        /// 付款类型
        /// </summary>
        [JsonProperty]
        public Int32? OrderType { get; set; }

        /// <summary>
        /// 已付金额
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? Paid { get; set; }

        /// <summary>
        /// 付款方式
        /// </summary>
        [JsonProperty, Column(StringLength = 50)]
        public String PayMode { get; set; } = "";

        /// <summary>
        /// 注释
        /// </summary>
        [JsonProperty, Column(StringLength = -1)]
        public String Remark { get; set; } = "";

        /// <summary>
        /// 要求日期
        /// </summary>
        [JsonProperty]
        public DateTime? RequiredDate { get; set; }

        /// <summary>
        /// 送货地址
        /// </summary>
        [JsonProperty, Column(StringLength = 60)]
        public String ShipAddress { get; set; } = "";

        /// <summary>
        /// 运送到的城市
        /// </summary>
        [JsonProperty, Column(StringLength = 15)]
        public String ShipCity { get; set; }

        /// <summary>
        /// 运送到的国家
        /// </summary>
        [JsonProperty, Column(StringLength = 15)]
        public String ShipCountry { get; set; }

        /// <summary>
        /// 运送到的contact person
        /// </summary>
        [JsonProperty, Column(StringLength = 40)]
        public String ShipName { get; set; } = "";

        /// <summary>
        /// 发货日期
        /// </summary>
        [JsonProperty]
        public DateTime? ShippedDate { get; set; }

        /// <summary>
        /// 运送到的邮政编号
        /// </summary>
        [JsonProperty, Column(StringLength = 10)]
        public String ShipPostalCode { get; set; }

        /// <summary>
        /// 运送到的省/市
        /// </summary>
        [JsonProperty, Column(StringLength = 15)]
        public String ShipRegion { get; set; }

        /// <summary>
        /// 如何运送
        /// </summary>
        [JsonProperty]
        public Int32? ShipVia { get; set; } = 0;

        /// <summary>
        /// 尺寸
        /// </summary>
        private Double? _size = 0;

        /// <summary>
        /// The getter turns a null field into 0, so readers never see null even though the type
        /// allows it.
        /// </summary>
        [JsonProperty]
        public Double? size { get => _size ?? 0; set
            {
                // This compares the raw field, not the getter. Example: the field holds 0 and the
                // caller assigns null, so 0 == null is false, null is stored and the event fires,
                // yet reads still return 0.
                if(_size == value)
                    return;
                _size = value;
                // Only a real change of the stored field reaches this notification.
                OnPropertyChanged(new PropertyChangedEventArgs(nameof(size)));
            } }

        /// <summary>
        /// 状态
        /// </summary>
        [JsonProperty]
        [Column(StringLength = 50, MapType = typeof(String))]
        [BootstrapBlazor.Components.AutoGenerateColumn(ShownWithBreakPoint = BootstrapBlazor.Components.BreakPoint.ExtraLarge, Align = BootstrapBlazor.Components.Alignment.Center)]
        [DisplayName("状态")]
        public OrderStatus? Status { get; set; }

        /// <summary>
        /// 小计
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? SubTotal { get; set; } = 0;

        /// <summary>
        /// Tax-inclusive is the default for new orders, and the getter also reports true for a null
        /// field.
        /// </summary>
        private Boolean? _TaxInclude = true;
        /// <summary>
        /// 含税
        /// </summary>
        [JsonProperty]
        public Boolean? TaxInclude
        {
            // Because null reads as true, assigning null to a field that holds true stores null
            // and notifies, but the value a reader sees stays true.
            get => _TaxInclude ?? true; set
            {
                if (_TaxInclude == value)
                    return;
                _TaxInclude = value;
                // Equal assignments returned early above, so this notification only fires after
                // the field actually changes.
                OnPropertyChanged(new PropertyChangedEventArgs(nameof(TaxInclude)));
            }
        }

        /// <summary>
        /// 已纳税
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? ValueAddTax { get; set; } = 0;

        /// <summary>
        /// 优惠券
        /// </summary>
        [JsonProperty, Column(DbType = "decimal(19,4)")]
        public Decimal? Vouchers { get; set; } = 0;

        /// <summary>
        /// 优惠券ID
        /// </summary>
        [JsonProperty, Column(StringLength = 50)]
        public String VouchersID { get; set; }

        /// <summary>
        /// 局域网唯一识别码
        /// </summary>
        [JsonProperty, Column(StringLength = 450)]
        public String UUID { get; set; }
        /// <summary>
        /// 自主电子发单机唯一识别码
        /// </summary>
        [JsonProperty, Column(StringLength = 450)]
        public String sn { get; set; }

        /// <summary>
        /// 自主电子发单机操作用户名
        /// </summary>
        [JsonProperty, Column(StringLength = 50)]
        public String FreePosUserName { get; set; }
        /// <summary>
        /// 自主电子发单机备注
        /// </summary>
        [JsonProperty, Column(StringLength = 500)]
        public String FreePosRemark { get; set; }

        /// <summary>
        /// Links this order to the supplier row whose key matches SupplierID. The SupplierID setter
        /// resets it to null so it can be loaded again for the new ID.
        /// </summary>
        [Navigate(nameof(SupplierID))]
        public virtual ResSuppliers Suppliers { get; set; }


        /// <summary>
        /// Resolves the employee name entry through EmployeeID, which defaults to 1 for new
        /// instances.
        /// </summary>
        [Navigate(nameof(EmployeeID))]
        public virtual ConfigNameOnly Employes1 { get; set; }

        /// <summary>
        /// One-to-many link to the detail lines, matched on an OrderID property against this order.
        /// </summary>
        [Navigate(nameof(OrderID))]
        public virtual List<ResPurchaseDetails> PurchaseDetailss { get; set; }

        /// <summary>
        /// IsIgnore keeps this out of the table and out of FreeSql inserts and updates, yet
        /// JsonProperty still serializes it, so it only lives in memory and JSON.
        /// </summary>
        [JsonProperty, Column(IsIgnore = true)]
        [DisplayName("供应商")]
        public string CompanyName { get; set; }
        /// <summary>
        /// Like CompanyName, this value has no column and only exists in the object and its JSON
        /// form.
        /// </summary>
        [JsonProperty, Column(IsIgnore = true)]
        public string UserID { get; set; }

    }

}
