/*
 * Maps the Customers table to three FreeSql entity models that derive from DataTableBase, raise
 * change notifications and are serialized by Newtonsoft.Json only through members marked
 * JsonProperty. ResCustomersDto pairs the stored customer columns with per-order working values
 * that the table ignores, plus navigation properties to orders, a customer group and store maps.
 * ResCustomersLiteTakeOut is a slimmer mapping of the same table whose attributes drive
 * BootstrapBlazor's generated table columns, edit forms and validation. ResCustomersLiteInvoice
 * inherits it but hides the company name and tax number behind required versions of its own.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 顾客表  PubClass
    /// </summary>
    [Table(Name = "Customers", DisableSyncStructure = true)]
    [JsonObject(MemberSerialization.OptIn)]
    public class ResCustomersDto : DataTableBase
    {
        /// <summary>
        /// Backing fields are hidden from the debugger so only the properties appear there. Every
        /// setter below writes its field only after an equality check, so assigning the current
        /// value raises no notification.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _customerID;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _companyName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _phone;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _address;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _city;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _color;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _forecolor;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _cusGroup;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private OrderStatus? _status;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _orderID;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DateTime? _requiredDate;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _shipType;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _subTotal;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _subTotalFormat;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _shipCustomerID;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _shipCustomerStr;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _shipCustomerInfo;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _picture;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private CustomerType _customerType;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private List<ResOrders> _orderss;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private CusGroupName _groupName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private StoreMaps _storeMaps;
        /// <summary>
        /// CustomerID
        /// </summary>   
        [JsonProperty]
        [Column(IsPrimary = true)]
        public string CustomerID
        {
            // Primary key of the table. The notification name comes from ecCustomers, so each
            // property reports the same name in every customer class in this file.
            get => _customerID;
            set
            {
                // Ordinal comparison is case-sensitive and culture-free: changing "c01" to "C01"
                // counts as a change and notifies, while null to null or identical text returns
                // early.
                if (string.Equals(_customerID,value,StringComparison.Ordinal)) return;
                _customerID = value;
                OnPropertyChanged(ecCustomers.CustomerID);
            }
        }
        /// <summary>
        /// CompanyName
        /// </summary>   
        [JsonProperty]
        public string CompanyName
        {
            get => _companyName;
            set
            {
                if (string.Equals(_companyName,value,StringComparison.Ordinal)) return;
                _companyName = value;
                OnPropertyChanged(ecCustomers.CompanyName);
            }
        }
        /// <summary>
        /// Phone
        /// </summary>   
        [JsonProperty]
        public string Phone
        {
            get => _phone;
            set
            {
                if (string.Equals(_phone,value,StringComparison.Ordinal)) return;
                _phone = value;
                OnPropertyChanged(ecCustomers.Phone);
            }
        }
        /// <summary>
        /// Address
        /// </summary>   
        [JsonProperty]
        public string Address
        {
            get => _address;
            set
            {
                if (string.Equals(_address,value,StringComparison.Ordinal)) return;
                _address = value;
                OnPropertyChanged(ecCustomers.Address);
            }
        }

        /// <summary>
        /// City
        /// </summary>   
        [JsonProperty]
        public string City
        {
            get => _city;
            set
            {
                if (string.Equals(_city,value,StringComparison.Ordinal)) return;
                _city = value;
                OnPropertyChanged(ecCustomers.City);
            }
        }
        /// <summary>
        /// Body and the other IsIgnore members are not mapped to a column, so their values live
        /// only in memory and in JSON, never reaching or coming from the database.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _body;
        /// <summary>
        /// 食客数
        /// </summary>  
        [JsonProperty]
        [Column(IsIgnore = true)]
        public int? Body
        {
            get => _body;
            set
            {
                // Nullable comparison treats null as equal only to null, so going from null to 0
                // is a change and notifies, as does clearing a set diner count.
                if (_body==value) return;
                _body = value;
                OnPropertyChanged(ecCustomers.Body);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _remark;
        /// <summary>
        /// 订单备注
        /// </summary>  
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string Remark
        {
            get => _remark;
            set
            {
                if (string.Equals(_remark,value,StringComparison.Ordinal)) return;
                _remark = value;
                OnPropertyChanged(ecCustomers.Remark);
            }
        }
        /// <summary>
        /// 背景颜色
        /// </summary>   
        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("背景颜色")]
        public string Color
        {
            get => _color;
            set
            {
                if (string.Equals(_color, value, StringComparison.Ordinal)) return;
                _color = value;
                OnPropertyChanged(ecCustomers.Color);
            }
        }
        /// <summary>
        /// 文字颜色
        /// </summary>   
        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("文字颜色")]
        public string ForeColor
        {
            get => _forecolor;
            set
            {
                if (string.Equals(_forecolor, value, StringComparison.Ordinal)) return;
                _forecolor = value;
                OnPropertyChanged(ecCustomers.ForeColor);
            }
        }
        /// <summary>
        /// CusGroup is a stored column and also the key the groupName navigation follows. This
        /// setter notifies only CusGroup, so groupName and CusGroupname keep their values until
        /// groupName itself is assigned.
        /// </summary>
        [JsonProperty]
        public int? CusGroup
        {
            get => _cusGroup;
            set
            {
                if (_cusGroup==value) return;
                _cusGroup = value;
                OnPropertyChanged(ecCustomers.CusGroup);
            }
        }
        [JsonProperty]
        public string CusGroupname
        {
            // Read-only name taken from the navigated group: with no group loaded, or a group
            // whose name is null, it yields "SinGroup". Having no setter, it is written to JSON
            // but cannot be filled from it, and its change notice is raised by the groupName
            // setter.
            get => groupName?.CusGroupname ?? "SinGroup";
        }

        /// <summary>
        /// 临时订单状态
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public OrderStatus? Status
        {
            get => _status;
            set
            {
                // A null Status differs from every OrderStatus member, so moving from null to any
                // state, or back to null, notifies.
                if (_status==value)
                    return;
                _status = value;
                OnPropertyChanged(ecCustomers.Status);
            }
        }
        /// <summary>
        /// OrderID
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public int? OrderID
        {
            get => _orderID;
            set
            {
                if (_orderID==value)
                    return;
                _orderID = value;
                OnPropertyChanged(ecCustomers.OrderID);
            }
        }
        /// <summary>
        /// RequiredDate
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public DateTime? RequiredDate
        {
            get => _requiredDate;
            set
            {
                if (_requiredDate==value)
                    return;
                _requiredDate = value;
                OnPropertyChanged(ecCustomers.RequiredDate);
            }
        }
        /// <summary>
        /// ShipType
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string ShipType
        {
            get => _shipType;
            set
            {
                if (string.Equals(_shipType,value,StringComparison.Ordinal)) return;
                _shipType = value;
                OnPropertyChanged(ecCustomers.ShipType);
            }
        }
        /// <summary>
        /// 收款合计
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public decimal SubTotal
        {
            // Decimal equality ignores scale, so replacing 12.5m with 12.50m returns early without
            // notifying. SubTotalFormat is set separately and is not recomputed when this value
            // changes.
            get => _subTotal;
            set
            {
                if (_subTotal==value)
                    return;
                _subTotal = value;
                OnPropertyChanged(ecCustomers.SubTotal);
            }
        }
        /// <summary>
        /// 格式化输出收款金额
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string SubTotalFormat
        {
            get => _subTotalFormat;
            set
            {
                if (string.Equals(_subTotalFormat,value,StringComparison.Ordinal)) return;
                _subTotalFormat = value;
                OnPropertyChanged(ecCustomers.SubTotalFormat);
            }
        }
        /// <summary>
        /// ShipCustomerID
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string ShipCustomerID
        {
            get => _shipCustomerID;
            set
            {
                if (string.Equals(_shipCustomerID,value,StringComparison.Ordinal)) return;
                _shipCustomerID = value;
                OnPropertyChanged(ecCustomers.ShipCustomerID);
            }
        }
        /// <summary>
        /// ShipCustomerStr
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string ShipCustomerStr
        {
            get => _shipCustomerStr;
            set
            {
                if (string.Equals(_shipCustomerStr,value,StringComparison.Ordinal)) return;
                _shipCustomerStr = value;
                OnPropertyChanged(ecCustomers.ShipCustomerStr);
            }
        }
        /// <summary>
        /// ShipCustomerInfo
        /// </summary>   
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string ShipCustomerInfo
        {
            get => _shipCustomerInfo;
            set
            {
                if (string.Equals(_shipCustomerInfo,value,StringComparison.Ordinal)) return;
                _shipCustomerInfo = value;
                OnPropertyChanged(ecCustomers.ShipCustomerInfo);
            }
        }
        /// <summary>
        /// Unlike the other backing fields, pic has no DebuggerBrowsable attribute. PIC is ignored
        /// by the table, while Picture below is the stored column.
        /// </summary>
        private string pic;
        [JsonProperty]
        [DisplayName("图片")]
        [Column(IsIgnore = true)]
        public string PIC
        {
            get
            {
                return pic;
            }
            set
            {
                // String == is ordinal here as well, so SetProperty is reached only when the text
                // differs; this setter hands the change to the base SetProperty helper instead of
                // raising an ecCustomers name directly.
                if (pic==value)
                    return;
                SetProperty(ref pic, value);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _synced;
        /// <summary>
        /// 同步标识
        /// </summary>
        [JsonProperty]
        [DisplayName("同步标识")]
        [Column(IsIgnore = true)]
        public bool Synced
        {
            get => _synced;
            set
            {
                // Synced is excluded from the table, so its value exists only on the object and in
                // JSON and is not read back from stored rows.
                if (_synced==value) return;
                _synced = value;
                OnPropertyChanged(ecCustomers.Synced);
            }
        }
        /// <summary>
        /// 图片
        /// </summary>   
        [AutoGenerateColumn(IsReadonlyWhenEdit = true, IsReadonlyWhenAdd = true, Order = 4)]
        [DisplayName("图片")]
        [JsonProperty]
        [Column(StringLength = -1)]
        public string Picture
        {
            // Picture is stored with StringLength -1, which FreeSql maps to an unlimited-length
            // text column, and is read-only in both the generated add form and the edit form.
            get => _picture;
            set
            {
                if (string.Equals(_picture,value,StringComparison.Ordinal)) return;
                _picture = value;
                OnPropertyChanged(ecCustomers.Picture);
            }
        }
        /// <summary>
        /// MapType int stores the enum's integer value rather than its name, so renumbering
        /// CustomerType members changes the meaning of rows already stored.
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("类型")]
        [JsonProperty]
        [Column(StringLength = 128, MapType = typeof(int))]
        public CustomerType CustomerType
        {
            get => _customerType;
            set
            {
                if (_customerType==value) return;
                _customerType = value;
                OnPropertyChanged(ecCustomers.CustomerType);
            }
        }
        /// <summary>
        /// Orderss
        /// </summary>   
        [Navigate(nameof(ecOrders.CustomerID))]
        public virtual List<ResOrders> Orderss
        {
            get => _orderss;
            set
            {
                // Static Equals on a List compares references: assigning a new list holding the
                // same orders still notifies, while adding to or removing from the current list
                // raises nothing here. The Navigate attribute links orders through their
                // CustomerID.
                if (Equals(_orderss,value)) return;
                _orderss = value;
                OnPropertyChanged(ecCustomers.Orderss);
            }
        }
        /// <summary>
        /// groupName
        /// </summary>   
        [Navigate(nameof(ecCustomers.CusGroup))]
        public virtual CusGroupName groupName
        {
            get => _groupName;
            set
            {
                // Reference comparison again, so replacing the group with another instance of the
                // same group still notifies.
                if (Equals(_groupName,value)) return;
                _groupName = value;
                // CusGroupname is derived from groupName, so its notice is raised here as well,
                // letting bound views refresh the displayed group name when the group object is
                // replaced.
                OnPropertyChanged(ecCustomers.CusGroupname);
                OnPropertyChanged(ecCustomers.groupName);
            }
        }
        /// <summary>
        /// StoreMaps
        /// </summary>   
        [Navigate(nameof(ecCustomers.CustomerID))]
        public virtual StoreMaps StoreMaps
        {
            get => _storeMaps;
            set
            {
                // StoreMaps is navigated through this class's own CustomerID; as with the other
                // navigations, only replacing the instance notifies.
                if (Equals(_storeMaps,value)) return;
                _storeMaps = value;
                OnPropertyChanged(ecCustomers.StoreMaps);
            }
        }
    }
    /// <summary>
    /// Second mapping of the Customers table, with a unique index named uk_CustomerID on
    /// CustomerID. It lacks DisableSyncStructure, so unlike ResCustomersDto it is not excluded from
    /// FreeSql structure sync.
    /// </summary>
    [Index("uk_CustomerID", nameof(ecCustomers.CustomerID), true)]
    [Table(Name = "Customers")]
    [JsonObject(MemberSerialization.OptIn)]
    public class ResCustomersLiteTakeOut : DataTableBase
    {
        /// <summary>
        /// Same per-field pattern as ResCustomersDto: each backing field is written only by its
        /// property's setter after an equality check.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _customerID;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _phone;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _address;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _city;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _postalCode;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _companyName;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _taxNumber;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? _cusGroup;
        /// <summary>
        /// CustomerID
        /// </summary>
        [JsonProperty]
        [Column(IsPrimary = true)]
        [DisplayName("ID")]
        [AutoGenerateColumn(IsVisibleWhenAdd = false, Visible=false, Order =1)]
        public string CustomerID
        {
            // The ID is hidden from the generated table and absent from the add form, so the form
            // never collects this primary key; it has to be assigned outside the form before the
            // row is stored.
            get => _customerID;
            set
            {
                if (string.Equals(_customerID, value, StringComparison.Ordinal)) return;
                _customerID = value;
                OnPropertyChanged(ecCustomers.CustomerID);
            }
        }
        /// <summary>
        /// Phone
        /// </summary>
        [JsonProperty]
        [DisplayName("电话")]
        [Required]
        public string Phone
        {
            // Phone and Address carry Required, so DataAnnotations validation rejects null, empty
            // and whitespace-only text such as "   " when the edit form is validated.
            get => _phone;
            set
            {
                if (string.Equals(_phone, value, StringComparison.Ordinal)) return;
                _phone = value;
                OnPropertyChanged(ecCustomers.Phone);
            }
        }
        /// <summary>
        /// Address
        /// </summary>   
        [DisplayName("地址")]
        [JsonProperty]
        [Required]
        public string Address
        {
            get => _address;
            set
            {
                if (string.Equals(_address, value, StringComparison.Ordinal)) return;
                _address = value;
                OnPropertyChanged(ecCustomers.Address);
            }
        }
        /// <summary>
        /// City
        /// </summary>   
        [JsonProperty]
        [DisplayName("城市")]
        [AutoGenerateColumn(Visible = false)]
        public string City
        {
            // City and PostalCode are hidden from the generated table but are still stored and
            // serialized.
            get => _city;
            set
            {
                if (string.Equals(_city, value, StringComparison.Ordinal)) return;
                _city = value;
                OnPropertyChanged(ecCustomers.City);
            }
        }
        /// <summary>
        /// PostalCode
        /// </summary>   
        [DisplayName("邮编")]
        [JsonProperty]
        [AutoGenerateColumn(Visible = false)]
        public string PostalCode
        {
            get => _postalCode;
            set
            {
                if (string.Equals(_postalCode, value, StringComparison.Ordinal)) return;
                _postalCode = value;
                OnPropertyChanged(ecCustomers.PostalCode);
            }
        }
        /// <summary>
        /// CompanyName
        /// </summary>   
        [JsonProperty]
        [DisplayName("客户名称")]
        public string CompanyName
        {
            // CompanyName is optional in this class; ResCustomersLiteInvoice hides it with a
            // required property of the same name.
            get => _companyName;
            set
            {
                if (string.Equals(_companyName, value, StringComparison.Ordinal)) return;
                _companyName = value;
                OnPropertyChanged(ecCustomers.CompanyName);
            }
        }
        /// <summary>
        /// TaxNumber
        /// </summary>   
        [DisplayName("税号")]
        [JsonProperty]
        public string TaxNumber
        {
            get => _taxNumber;
            set
            {
                if (string.Equals(_taxNumber, value, StringComparison.Ordinal)) return;
                _taxNumber = value;
                OnPropertyChanged(ecCustomers.TaxNumber);
            }
        }
        /// <summary>
        /// CusGroup
        /// </summary>   
        [AutoGenerateColumn(DefaultSort = true, DefaultSortOrder = SortOrder.Asc, LookupServiceKey = "客户分组", IsPopover = true, IsVisibleWhenAdd = false)]
        [DisplayName("分组")]
        [JsonProperty]
        public int? CusGroup
        {
            // CusGroup sorts the generated table ascending by default and shows values resolved
            // through the lookup service registered under the "客户分组" key. It is hidden when
            // adding, so a new customer keeps a null group unless code sets one.
            get => _cusGroup;
            set
            {
                if (_cusGroup==value) return;
                _cusGroup = value;
                OnPropertyChanged(ecCustomers.CusGroup);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private CustomerType _customerType;
        /// <summary>
        /// 顾客类型
        /// </summary>   
        [AutoGenerateColumn(Visible = false, Order = 7, GroupName = nameof(SearchGroupEnum.Normal), GroupOrder = 0)]
        [DisplayName("类型")]
        [JsonProperty]
        [Column(StringLength = 128, MapType = typeof(int))]
        public CustomerType CustomerType
        {
            // Stored as its integer value through MapType, like the Dto's CustomerType. It is
            // hidden from the table, ordered 7th and placed in the Normal search group at position
            // 0.
            get => _customerType;
            set
            {
                if (_customerType==value) return;
                _customerType = value;
                OnPropertyChanged(ecCustomers.CustomerType);
            }
        }
    }
    /// <summary>
    /// Repeats the table and index attributes of its base class and inherits every other property
    /// unchanged.
    /// </summary>
    [Index("uk_CustomerID", nameof(ecCustomers.CustomerID), true)]
    [Table(Name = "Customers")]
    [JsonObject(MemberSerialization.OptIn)]
    public class ResCustomersLiteInvoice : ResCustomersLiteTakeOut
    {
        /// <summary>
        /// The new CompanyName has its own backing field, so the value read depends on the static
        /// type: after setting "A" through a ResCustomersLiteInvoice variable, reading CompanyName
        /// through a ResCustomersLiteTakeOut variable returns the base field instead. Both
        /// properties raise the same notification name.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        string _companyName;
        /// <summary>
        /// CompanyName
        /// </summary>   
        [JsonProperty]
        [DisplayName("客户名称")]
        [Required]
        [AutoGenerateColumn(Order  =1)]
        public new string CompanyName
        {
            get => _companyName;
            set
            {
                // Ordinal comparison as in the base setter; Required here makes a company name
                // mandatory in invoice forms, and Order 1 puts the field first among the ordered
                // generated columns.
                if (string.Equals(_companyName, value, StringComparison.Ordinal)) return;
                _companyName = value;
                OnPropertyChanged(ecCustomers.CompanyName);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        string _taxNumber;
        /// <summary>
        /// TaxNumber
        /// </summary>   
        [DisplayName("税号")]
        [JsonProperty]
        [Required]
        [AutoGenerateColumn(Order =2)]
        public new string TaxNumber
        {
            // TaxNumber follows the same pattern with a separate field; as a required field with
            // Order 2, it follows CompanyName in the generated columns.
            get => _taxNumber;
            set
            {
                if (string.Equals(_taxNumber, value, StringComparison.Ordinal)) return;
                _taxNumber = value;
                OnPropertyChanged(ecCustomers.TaxNumber);
            }
        }

    }
}
