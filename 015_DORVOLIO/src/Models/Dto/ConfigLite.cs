/*
 * Describes one user row of the Config table in three ways: as FreeSql maps it, as Newtonsoft
 * serializes it and as BootstrapBlazor's generated tables show it. A row holds a login name and
 * password, a set of on/off permission flags, three enum-valued grants, free-form JSON and
 * reserved text fields, and a nested AdvancedPermissions object. Each property setter first
 * compares the new value with its backing field and returns at once when they match, so change
 * notifications fire only on real changes. Most setters write the field and call OnPropertyChanged
 * themselves, while the enum grants, User_hide, webaut and PIC hand the field to the base class's
 * SetProperty instead.
 */
using static DORVOLIO.Enums;
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// Only members marked JsonProperty are serialized, and every public property here carries it.
    /// DisableSyncStructure keeps FreeSql from creating or altering the Config table from this
    /// class. The Index attribute declares uk_Username as a unique index over Username.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [Table(Name = "Config", DisableSyncStructure = true)]
    [Index("uk_Username", nameof(Username), true)]
    public class ConfigLite : DataTableBase
    {
        /// <summary>
        /// 员工ID
        /// </summary>
        [AutoGenerateColumn(Order = 0, Visible = false)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        [DisplayName("ID")]
        public int EmployeeID
        {
            // Identity column: the database assigns the number on insert, so a new instance reads
            // 0 until it is saved or loaded. The setter also raises UidPublic, because that
            // display string embeds this number.
            get => _employeeID;
            set
            {
                if (_employeeID == value)
                    return;
                _employeeID = value;
                OnPropertyChanged("UidPublic");
                OnPropertyChanged("EmployeeID");
            }
        }

        /// <summary>
        /// 用户名
        /// </summary>
        [AutoGenerateColumn(Order = 1)]
        [JsonProperty]
        [Column(Name = "UserID", StringLength = 50)]
        [DisplayName("用户名")]
        public string? Username
        {
            // Stored in the UserID column, up to 50 characters. The comparison is ordinal, so a
            // change of letter case alone, such as "Admin" to "admin", still counts and raises
            // both UidPublic and Username. UidPublic joins the two values: EmployeeID 7 with
            // Username "li" reads "[7]li", and a null Username reads "[7]".
            get => _username;
            set
            {
                if (string.Equals(_username, value, StringComparison.Ordinal))
                    return;
                _username = value;
                OnPropertyChanged("UidPublic");
                OnPropertyChanged("Username");
            }
        }

        /// <summary>
        /// 用户密码
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(StringLength = 50)]
        [DisplayName("密码")]
        public string? UserPW
        {
            // Left out of generated table columns but marked JsonProperty, so it is written and
            // read along with the rest of the object whenever it is serialized.
            get => _userPW;
            set
            {
                if (string.Equals(_userPW, value, StringComparison.Ordinal))
                    return;
                _userPW = value;
                OnPropertyChanged("UserPW");
            }
        }

        /// <summary>
        /// 临时用户名
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [DisplayName("用户")]
        public string UidPublic => $"[{EmployeeID}]{Username}";

        /// <summary>
        /// 销售登记表授权  
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("销售/商品/客户")]
        public bool EditCustomer
        {
            // This and the boolean flags that follow are stored switches only: nothing in this
            // class reads them, it just keeps their values and notifies on change. Each is hidden
            // by default in generated tables through Visible = false.
            get => _editCustomer;
            set
            {
                if (_editCustomer == value)
                    return;
                _editCustomer = value;
                OnPropertyChanged("EditCustomer");
            }
        }

        /// <summary>
        /// 进货授权
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("进货/成本/店长")]
        public bool EditProduct
        {
            get => _editProduct;
            set
            {
                if (_editProduct == value)
                    return;
                _editProduct = value;
                OnPropertyChanged("EditProduct");
            }
        }

        /// <summary>
        /// 代金券行管理
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("代金券管理")]
        public bool Authority_Vouchers
        {
            get => _authorityVouchers;
            set
            {
                if (_authorityVouchers == value)
                    return;
                _authorityVouchers = value;
                OnPropertyChanged("Authority_Vouchers");
            }
        }

        /// <summary>
        /// 单据列表
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("查看记录")]
        public bool OrderList
        {
            get => _orderList;
            set
            {
                if (_orderList == value)
                    return;
                _orderList = value;
                OnPropertyChanged("OrderList");
            }
        }

        /// <summary>
        /// 日报表
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("日报表")]
        public bool ReportDay
        {
            get => _reportDay;
            set
            {
                if (_reportDay == value)
                    return;
                _reportDay = value;
                OnPropertyChanged("ReportDay");
            }
        }

        /// <summary>
        /// 月报表
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("月报表")]
        public bool ReportMonth
        {
            get => _reportMonth;
            set
            {
                if (_reportMonth == value)
                    return;
                _reportMonth = value;
                OnPropertyChanged("ReportMonth");
            }
        }

        /// <summary>
        /// 报表隐藏
        /// </summary>
        [JsonProperty]
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [DisplayName("内部/打折")]
        public bool ReportHide
        {
            get => _reportHide;
            set
            {
                if (_reportHide == value)
                    return;
                _reportHide = value;
                OnPropertyChanged("ReportHide");
            }
        }

        /// <summary>
        /// 客户信用
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("欠款管理")]
        public bool CustomerPay
        {
            get => _customerPay;
            set
            {
                if (_customerPay == value)
                    return;
                _customerPay = value;
                OnPropertyChanged("CustomerPay");
            }
        }

        /// <summary>
        /// 历史记录修改
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("编辑单据")]
        public bool DelDB
        {
            get => _delDB;
            set
            {
                if (_delDB == value)
                    return;
                _delDB = value;
                OnPropertyChanged("DelDB");
            }
        }

        /// <summary>
        /// 算价配置
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(Name = "Config")]
        [DisplayName("配置/管理")]
        public bool ConfigK
        {
            // Persisted in the column named Config rather than in one named after the property.
            get => _configK;
            set
            {
                if (_configK == value)
                    return;
                _configK = value;
                OnPropertyChanged("ConfigK");
            }
        }

        /// <summary>
        /// 语言切换
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(StringLength = 50)]
        [DisplayName("语言")]
        public string? Language
        {
            // Limited to 50 characters in the database; the ordinal comparison treats "en" and
            // "EN" as different values.
            get => _language;
            set
            {
                if (string.Equals(_language, value, StringComparison.Ordinal))
                    return;
                _language = value;
                OnPropertyChanged("Language");
            }
        }

        /// <summary>
        /// Free-form text column that this class never parses, so whatever string is assigned is
        /// stored and serialized as is.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(StringLength = -2)]
        [DisplayName("json")]
        public string? fjson
        {
            get => _fjson;
            set
            {
                if (string.Equals(_fjson, value, StringComparison.Ordinal))
                    return;
                _fjson = value;
                OnPropertyChanged("fjson");
            }
        }

        /// <summary>
        /// Second free-form column, handled exactly like fjson.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(StringLength = -2)]
        [DisplayName("json2")]
        public string? fjson2
        {
            get => _fjson2;
            set
            {
                if (string.Equals(_fjson2, value, StringComparison.Ordinal))
                    return;
                _fjson2 = value;
                OnPropertyChanged("fjson2");
            }
        }

        /// <summary>
        /// 生产授权
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("生产销售登记表")]
        public EnumsProductionRecord? ProductionRecord
        {
            // Starts at EnumsProductionRecord.无授权 rather than null. Nullable.Equals counts two
            // nulls as equal and a null against a value as different, so assigning null over 无授权
            // does reach SetProperty.
            get => productionRecord;
            set
            {
                if (Nullable.Equals(productionRecord, value))
                    return;
                SetProperty(ref productionRecord, value, "ProductionRecord");
            }
        }

        /// <summary>
        /// 支付授权
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("费用支付记录表")]
        public EnumsFeePaymentRecord? FeePaymentRecord
        {
            // Same pattern as ProductionRecord, starting at EnumsFeePaymentRecord.无授权.
            get => feePaymentRecord;
            set
            {
                if (Nullable.Equals(feePaymentRecord, value))
                    return;
                SetProperty(ref feePaymentRecord, value, "FeePaymentRecord");
            }
        }

        /// <summary>
        /// 销售登记授权
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("销售登记表")]
        public EnumsSalesRecord? SalesRecord
        {
            // Same pattern again, starting at EnumsSalesRecord.无授权.
            get => salesRecord;
            set
            {
                if (Nullable.Equals(salesRecord, value))
                    return;
                SetProperty(ref salesRecord, value, "SalesRecord");
            }
        }

        /// <summary>
        /// 隐藏用户
        /// </summary>
        [JsonProperty]
        [DisplayName("隐藏")]
        public bool User_hide
        {
            // The backing field is nullable but reads as false when null, so callers only ever see
            // true or false. The setter compares through this getter, so assigning false while the
            // field holds null returns early and leaves null stored; the value read stays false.
            get => user_hide.GetValueOrDefault();
            set
            {
                if (User_hide == value)
                    return;
                SetProperty(ref user_hide, value, "User_hide");
            }
        }

        /// <summary>
        /// 网络登录授权
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("网络登录授权")]
        public bool webaut
        {
            // Compared like the other flags, but written through SetProperty rather than by a
            // direct assignment followed by OnPropertyChanged.
            get => _webaut;
            set
            {
                if (_webaut == value)
                    return;
                SetProperty(ref _webaut, value, "webaut");
            }
        }

        /// <summary>
        /// Column(IsIgnore) keeps it out of the database mapping, and it is also left out of
        /// generated table columns, so it lives only in memory and in serialized JSON. This setter
        /// passes two more arguments to SetProperty than the other callers do.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("图片")]
        public string? PIC
        {
            get => pic;
            set
            {
                if (string.Equals(pic, value, StringComparison.Ordinal))
                    return;
                SetProperty(ref pic, value, "PIC", null, true);
            }
        }

        /// <summary>
        /// Neither mapped to a column nor shown in generated tables, so its value lasts only for
        /// the life of the instance or through serialization.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("同步")]
        public bool Synced
        {
            get => _synced;
            set
            {
                if (_synced == value)
                    return;
                _synced = value;
                OnPropertyChanged("Synced");
            }
        }

        /// <summary>
        /// Authority1 to Authority4 behave the same way and differ only in name and on-screen
        /// caption.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("授权1")]
        public bool Authority1
        {
            get => _authority1;
            set
            {
                if (_authority1 == value)
                    return;
                _authority1 = value;
                OnPropertyChanged("Authority1");
            }
        }

        /// <summary>
        /// Same behavior as Authority1.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("重刷价格")]
        public bool Authority2
        {
            get => _authority2;
            set
            {
                if (_authority2 == value)
                    return;
                _authority2 = value;
                OnPropertyChanged("Authority2");
            }
        }

        /// <summary>
        /// Same behavior as Authority1.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("盘点A")]
        public bool Authority3
        {
            get => _authority3;
            set
            {
                if (_authority3 == value)
                    return;
                _authority3 = value;
                OnPropertyChanged("Authority3");
            }
        }

        /// <summary>
        /// Same behavior as Authority1.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [DisplayName("盘点B")]
        public bool Authority4
        {
            get => _authority4;
            set
            {
                if (_authority4 == value)
                    return;
                _authority4 = value;
                OnPropertyChanged("Authority4");
            }
        }

        /// <summary>
        /// Reserved text column of up to 200 characters; Code2 and Code3 below follow the same
        /// rule.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(StringLength = 200)]
        [DisplayName("预留1")]
        public string? Code1
        {
            get => _code1;
            set
            {
                if (string.Equals(_code1, value, StringComparison.Ordinal))
                    return;
                _code1 = value;
                OnPropertyChanged("Code1");
            }
        }

        /// <summary>
        /// Same as Code1.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(StringLength = 200)]
        [DisplayName("预留2")]
        public string? Code2
        {
            get => _code2;
            set
            {
                if (string.Equals(_code2, value, StringComparison.Ordinal))
                    return;
                _code2 = value;
                OnPropertyChanged("Code2");
            }
        }

        /// <summary>
        /// Same as Code1.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false)]
        [JsonProperty]
        [Column(StringLength = 200)]
        [DisplayName("预留3")]
        public string? Code3
        {
            get => _code3;
            set
            {
                if (string.Equals(_code3, value, StringComparison.Ordinal))
                    return;
                _code3 = value;
                OnPropertyChanged("Code3");
            }
        }

        /// <summary>
        /// Not mapped to a column and carries no AutoGenerateColumn attribute. A row read from the
        /// database therefore starts with this false, and a true value survives only in memory or
        /// in serialized JSON.
        /// </summary>
        [JsonProperty]
        [Column(IsIgnore = true)]
        public bool GodMode
        {
            get => _godMode;
            set
            {
                if (_godMode == value)
                    return;
                _godMode = value;
                OnPropertyChanged("GodMode");
            }
        }

        /// <summary>
        /// 高级权限配置
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("高级权限")]
        [JsonMap]
        [JsonProperty]
        [Column(StringLength = -2)]
        public AdvancedPermissions Permissions
        {
            // JsonMap keeps the whole object as JSON in one column. A null field is replaced by a
            // new AdvancedPermissions and stored, so later reads return the same object and edits
            // made to it in place are kept. This lazy creation raises no change notification. If
            // the block throws, a fresh instance is returned without being stored, so changes to
            // it are lost.
            get
            {
                try
                {
                    permissions = permissions ?? new AdvancedPermissions();
                    return permissions;
                }
                catch (Exception)
                {
                    return new AdvancedPermissions();
                }
            }
            // object.Equals is true for the same reference or for two nulls, and otherwise defers
            // to AdvancedPermissions' own Equals. A null value becomes a new empty instance.
            // Example: the field holds A and null is assigned; Equals(A, null) is false, so the
            // field becomes a new object and Permissions is raised. If both are null, nothing
            // happens until the getter fills the field.
            set
            {
                if (object.Equals(permissions, value))
                    return;
                permissions = value ?? new AdvancedPermissions();
                OnPropertyChanged("Permissions");
            }
        }

        /// <summary>
        /// 颜色设置
        /// </summary>
        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("颜色")]
        public string? Color
        {
            // Limited to 128 characters in the database; only an ordinal difference raises a
            // notification.
            get => _color;
            set
            {
                if (string.Equals(_color, value, StringComparison.Ordinal))
                    return;
                _color = value;
                OnPropertyChanged("Color");
            }
        }

        /// <summary>
        /// The backing fields marked this way are hidden from debugger views, so inspect values
        /// through the public properties instead.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _employeeID;

        /// <summary>
        /// Starts empty rather than null; a new instance shows UidPublic as "[0]" before anything
        /// is assigned.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _username = "";

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _userPW;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _editCustomer;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _editProduct;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _authorityVouchers;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _orderList;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _reportDay;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _reportMonth;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _reportHide;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _customerPay;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _delDB;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _configK;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _language;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _fjson;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _fjson2;

        /// <summary>
        /// The three grant fields start at 无授权 instead of null, so each new instance begins with
        /// that grant value.
        /// </summary>
        private EnumsProductionRecord? productionRecord = EnumsProductionRecord.无授权;

        private EnumsFeePaymentRecord? feePaymentRecord = EnumsFeePaymentRecord.无授权;

        private EnumsSalesRecord? salesRecord = EnumsSalesRecord.无授权;

        /// <summary>
        /// Unlike most fields, _webaut and pic carry no DebuggerBrowsable attribute and do show in
        /// debugger views.
        /// </summary>
        private bool _webaut;

        private string? pic;

        /// <summary>
        /// Nullable only in storage; User_hide turns a null here into false when read.
        /// </summary>
        private bool? user_hide = false;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _synced;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _authority1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _authority2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _authority3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _authority4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _code1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _code2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _code3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _godMode;

        /// <summary>
        /// Null until Permissions is first read or assigned, so code inside the class that reads
        /// this field directly may see null where the property would return an object.
        /// </summary>
        private AdvancedPermissions permissions;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string? _color;
    }
}
