/*
 * Maps a customer record to the Customers table by adding contact, spending, payment and activity
 * fields to ResCustomersLite. FreeSql declares a unique index on CustomerID, so two rows in a
 * table built from this mapping cannot share that value. Only members tagged JsonProperty are
 * serialized. Each setter compares the incoming value with its backing field and calls
 * OnPropertyChanged only when they differ. PIC and Synced are ignored by FreeSql, so they are
 * never stored, but they still travel in JSON.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 顾客
    /// </summary>

    [JsonObject(MemberSerialization.OptIn)]
    [FreeSql.DataAnnotations.Table(Name = "Customers")]
    [FreeSql.DataAnnotations.Index("uk_CustomerID", "CustomerID", IsUnique = true)]
    public class ResCustomers : ResCustomersLite
    {
        /// <summary>
        /// 地址/IJ
        /// </summary>
        [JsonProperty]
        public string AddressNumber
        {
            get => addressNumber;
            set
            {
                // Comparison is ordinal, so a difference in case alone counts as a change and
                // raises a notification.
                if (string.Equals(addressNumber, value, StringComparison.Ordinal)) return;
                addressNumber = value;
                OnPropertyChanged(nameof(AddressNumber));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string addressNumber;
        /// <summary>
        /// 订单消费额
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal? ConsumerOnOrder
        {
            // Persisted as decimal(19,4), so at most four fractional digits are kept in the
            // database.
            get => consumerOnOrder;
            set
            {
                // Nullable.Equals treats two nulls as equal and a null against any number as
                // different, so clearing a value that was 10 notifies, but clearing one that is
                // already null does not.
                if (Nullable.Equals(consumerOnOrder, value)) return;
                consumerOnOrder = value;
                OnPropertyChanged(nameof(ConsumerOnOrder));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal? consumerOnOrder;
        /// <summary>
        /// 消费额
        /// </summary>
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        public decimal? ConsumerOnPurchase
        {
            get => consumerOnPurchase;
            set
            {
                if (Nullable.Equals(consumerOnPurchase, value)) return;
                consumerOnPurchase = value;
                OnPropertyChanged(nameof(ConsumerOnPurchase));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal? consumerOnPurchase;
        /// <summary>
        /// 联系人
        /// </summary>
        [JsonProperty]
        public string ContactName
        {
            get => contactName;
            set
            {
                if (string.Equals(contactName, value, StringComparison.Ordinal)) return;
                contactName = value;
                OnPropertyChanged(nameof(ContactName));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string contactName;
        /// <summary>
        /// 折扣
        /// </summary>
        [JsonProperty]
        public float? Discount
        {
            get => discount;
            set
            {
                // The comparison is exact float equality, so 0.9f and a value that only prints as
                // 0.9 but differs in its last bit count as a change; NaN equals NaN here, so
                // setting NaN twice notifies once.
                if (Nullable.Equals(discount, value)) return;
                discount = value;
                OnPropertyChanged(nameof(Discount));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private float? discount;
        /// <summary>
        /// 邮箱
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        public string Email
        {
            // StringLength -1 maps to an unlimited-length text column in FreeSql, unlike the fixed
            // limits on Fax and the activity fields.
            get => email;
            set
            {
                if (string.Equals(email, value, StringComparison.Ordinal)) return;
                email = value;
                OnPropertyChanged(nameof(Email));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string email;
        /// <summary>
        /// 传真
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 24)]
        public string Fax
        {
            // The column holds at most 24 characters, so longer fax strings will not fit the
            // stored field.
            get => fax;
            set
            {
                if (string.Equals(fax, value, StringComparison.Ordinal)) return;
                fax = value;
                OnPropertyChanged(nameof(Fax));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string fax;
        /// <summary>
        /// 网站
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        public string HomePage
        {
            get => homePage;
            set
            {
                if (string.Equals(homePage, value, StringComparison.Ordinal)) return;
                homePage = value;
                OnPropertyChanged(nameof(HomePage));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string homePage;
        /// <summary>
        /// 最后操作
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        public string last_operation
        {
            // The backing field carries a 1 suffix because the property already uses the plain
            // name; nameof still reports "last_operation", the property name, to listeners.
            get => last_operation1;
            set
            {
                if (string.Equals(last_operation1, value, StringComparison.Ordinal)) return;
                last_operation1 = value;
                OnPropertyChanged(nameof(last_operation));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string last_operation1;
        /// <summary>
        /// 最后访问
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        public string lastOnline
        {
            // Held as text of up to 128 characters rather than as a date, so no date parsing or
            // ordering is applied to it here.
            get => lastOnline1;
            set
            {
                if (string.Equals(lastOnline1, value, StringComparison.Ordinal)) return;
                lastOnline1 = value;
                OnPropertyChanged(nameof(lastOnline));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string lastOnline1;
        /// <summary>
        /// 最后购买日期
        /// </summary>

        [JsonProperty]
        public DateTime? LastPurchaseDate
        {
            get => lastPurchaseDate;
            set
            {
                // Two nulls are equal, so a customer with no purchase date raises no notification
                // when null is assigned again.
                if (Nullable.Equals(lastPurchaseDate, value)) return;
                lastPurchaseDate = value;
                OnPropertyChanged(nameof(LastPurchaseDate));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private DateTime? lastPurchaseDate;
        /// <summary>
        /// 付款天数
        /// </summary>
        [JsonProperty]
        public int? PayDays
        {
            get => payDays;
            set
            {
                if (Nullable.Equals(payDays, value)) return;
                payDays = value;
                OnPropertyChanged(nameof(PayDays));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? payDays;
        /// <summary>
        /// 图片名称
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        public string Picture
        {
            get => picture;
            set
            {
                if (string.Equals(picture, value, StringComparison.Ordinal)) return;
                picture = value;
                OnPropertyChanged(nameof(Picture));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string picture;
        /// <summary>
        /// 预交款
        /// </summary>
        [JsonProperty]
        public int? Prepaid
        {
            // An int, so only whole amounts fit; a prepayment of 12.5 cannot be held without
            // losing the fraction.
            get => prepaid;
            set
            {
                if (Nullable.Equals(prepaid, value)) return;
                prepaid = value;
                OnPropertyChanged(nameof(Prepaid));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? prepaid;
        /// <summary>
        /// 备注
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        public string Remark
        {
            get => remark;
            set
            {
                if (string.Equals(remark, value, StringComparison.Ordinal)) return;
                remark = value;
                OnPropertyChanged(nameof(Remark));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string remark;
        /// <summary>
        /// 图片字段已从base中取出,此处是别名做为view项目名
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(IsIgnore = true)]
        [DisplayName("图片")]
        public string PIC
        {
            // Marked IsIgnore, so FreeSql neither reads nor writes it, but JsonProperty keeps it
            // in serialized output.
            get => pic;
            set
            {
                if (string.Equals(pic, value, StringComparison.Ordinal)) return;
                // Unlike the other setters, this assignment goes through SetProperty; the ordinal
                // check above returns first on an identical string.
                SetProperty(ref pic, value);
            }
        }
        private string pic;
        /// <summary>
        /// 同步标识
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(IsIgnore = true)]
        [DisplayName("同步标识")]
        public bool Synced
        {
            // Not a database column, so its value lives only in memory and in serialized JSON and
            // starts as false on each load from the table.
            get => synced;
            set
            {
                // A plain bool comparison; assigning the same flag again raises no notification.
                if (synced == value) return;
                synced = value;
                OnPropertyChanged(nameof(Synced));
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool synced;
    }
}
