/*
 * Defines two payment models. CustomerPayJson holds one payment entry: order ID, the payment mode
 * as text, an amount and a date. It also has a static helper that turns an object into JSON.
 * CustomerPayChange holds the values of one settlement: amounts split across cash, card, vouchers,
 * member card, BriraRix and others, plus amount due, paid and change. It also holds printing and
 * cash-drawer switches, table and salesperson IDs, customer and voucher objects, takeaway details,
 * remark and total quantity. Each setter compares the new value with the stored one and calls
 * OnPropertyChanged with the matching PropertyCache entry only when they differ.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using System.ComponentModel;
using System.Diagnostics;
using Console = System.Console;
using Newtonsoft.Json;
using DORVOLIO.EnumsRes;

namespace DORVOLIO.Models
{
    /// <summary>
    /// 付款方式
    /// </summary>
    public class CustomerPayJson : DORVOLIO.Models.Dto.PayModeBase
    {

        /// <summary>
        /// DebuggerBrowsable Never hides this backing field from the debugger so that only the
        /// property shows. Every backing field below uses the same attribute for the same reason.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _OID;
        public int OID
        {
            get { return this._OID; }
            set
            {
                // The early return skips both the store and the notification when nothing changes.
                // Setting OID to the same number twice therefore calls OnPropertyChanged only
                // once.
                if (_OID == value) return;
                _OID = value;
                OnPropertyChanged(PropertyCache.OID);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _PayMode;
        public string PayMode
        {
            get { return this._PayMode; }
            set
            {
                // The comparison is ordinal, so case counts: "cash" and "Cash" differ and raise a
                // change. Two nulls count as equal and raise nothing.
                if (string.Equals(_PayMode, value, System.StringComparison.Ordinal)) return;
                _PayMode = value;
                OnPropertyChanged(PropertyCache.PayMode);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _Amount;
        /// <summary>
        /// 总计
        /// </summary>
        [DisplayName("总计")]
        public decimal Amount
        {
            get { return this._Amount; }
            set
            {
                // decimal.Equals compares numeric value and ignores scale. Setting 1.00m over a
                // stored 1.0m returns early, so the old scale stays.
                if (decimal.Equals(_Amount, value)) return;
                _Amount = value;
                OnPropertyChanged(PropertyCache.Amount);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private System.DateTime _OrderDate;
        public System.DateTime OrderDate
        {
            get { return this._OrderDate; }
            set
            {
                // DateTime.Equals compares ticks only and ignores Kind. A value with the same
                // ticks but a different Kind returns early, so the new Kind is not stored.
                if (System.DateTime.Equals(_OrderDate, value)) return;
                _OrderDate = value;
                OnPropertyChanged(PropertyCache.OrderDate);
            }
        }


        /// <summary>
        /// Turns any object it is given into JSON, not only this class. Null becomes a new
        /// CustomerPayJson, with OID and Amount at 0. Because it takes an argument, it does not
        /// override object.ToString().
        /// </summary>
        public static string ToString(object fJsons) => JsonConvert.SerializeObject(fJsons ?? new CustomerPayJson()); ///转为string格式

    }

    /// <summary>
    /// 收款明细
    /// </summary>
    public class CustomerPayChange : DORVOLIO.Models.Dto.DataTableBase
    {
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int _OrderID;
        public int OrderID
        {
            get { return this._OrderID; }
            set
            {
                // Same early-return rule as the other setters. Assigning the current OrderID calls
                // OnPropertyChanged no times.
                if (_OrderID == value) return;
                _OrderID = value;
                OnPropertyChanged(PropertyCache.OrderID);
            }
        }

        /// <summary>
        /// A new instance starts on PayMode.现金. Here PayMode is the enum, while
        /// CustomerPayJson.PayMode is a free string, so moving values between the two classes needs
        /// a conversion.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private PayMode _PayMode = PayMode.现金;
        /// <summary>
        /// 付款方式
        /// </summary>
        [DisplayName("付款方式")]
        public PayMode PayMode
        {
            get { return this._PayMode; }
            set
            {
                if (_PayMode == value) return;
                _PayMode = value;
                OnPropertyChanged(PropertyCache.PayMode);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _SubTotal;
        /// <summary>
        /// 总计
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("总计")]
        public decimal SubTotal
        {
            get { return this._SubTotal; }
            set
            {
                if (decimal.Equals(_SubTotal, value)) return;
                _SubTotal = value;
                OnPropertyChanged(PropertyCache.SubTotal);
            }
        }

        /// <summary>
        /// The explicit 0 matches the decimal default. Cash, VISA, PayOthers, Vouchers, Vip and
        /// BriraRix are stored separately, and nothing in this class adds them up into SubTotal or
        /// Paid.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _Cash = 0;
        /// <summary>
        /// 现金付款
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("现金")]
        public decimal Cash
        {
            get { return _Cash; }
            set
            {
                if (decimal.Equals(_Cash, value)) return;
                _Cash = value;
                OnPropertyChanged(PropertyCache.Cash);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _VISA = 0;
        /// <summary>
        /// 信用卡付款
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("刷卡")]
        public decimal VISA
        {
            get { return this._VISA; }
            set
            {
                if (decimal.Equals(_VISA, value)) return;
                _VISA = value;
                OnPropertyChanged(PropertyCache.VISA);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _PayOthers = 0;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("其他")]
        public decimal PayOthers
        {
            get { return this._PayOthers; }
            set
            {
                if (decimal.Equals(_PayOthers, value)) return;
                _PayOthers = value;
                OnPropertyChanged(PropertyCache.PayOthers);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _Vouchers = 0;
        /// <summary>
        /// 代金券付款
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("代金券")]
        public decimal Vouchers
        {
            get { return this._Vouchers; }
            set
            {
                if (decimal.Equals(_Vouchers, value)) return;
                _Vouchers = value;
                OnPropertyChanged(PropertyCache.Vouchers);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _Vip = 0;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("会员卡")]
        public decimal Vip
        {
            get { return this._Vip; }
            set
            {
                if (decimal.Equals(_Vip, value)) return;
                _Vip = value;
                OnPropertyChanged(PropertyCache.Vip);
            }
        }

        /// <summary>
        /// The display label is the same word as the property name, unlike most columns here, which
        /// use Chinese labels.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _BriraRix = 0;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("BriraRix")]
        public decimal BriraRix
        {
            get { return this._BriraRix; }
            set
            {
                if (decimal.Equals(_BriraRix, value)) return;
                _BriraRix = value;
                OnPropertyChanged(PropertyCache.BriraRix);
            }
        }

        /// <summary>
        /// NeedPay, Paid and Change are independent stored values. This class never computes Change
        /// from Paid and NeedPay, so code that sets one must keep the others consistent.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _NeedPay = 0;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("应收")]
        public decimal NeedPay
        {
            get { return this._NeedPay; }
            set
            {
                if (decimal.Equals(_NeedPay, value)) return;
                _NeedPay = value;
                OnPropertyChanged(PropertyCache.NeedPay);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _Paid = 0;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("收款")]
        public decimal Paid
        {
            get { return this._Paid; }
            set
            {
                if (decimal.Equals(_Paid, value)) return;
                _Paid = value;
                OnPropertyChanged(PropertyCache.Paid);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal _Change = 0;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("找零")]
        public decimal Change
        {
            get { return this._Change; }
            set
            {
                if (decimal.Equals(_Change, value)) return;
                _Change = value;
                OnPropertyChanged(PropertyCache.Change);
            }
        }

        /// <summary>
        /// Starts false. PrnTicket stays off until it is set, while Cajon below starts true.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _PrnTicket = false;
        [DisplayName("打印")]
        public bool PrnTicket
        {
            get { return this._PrnTicket; }
            set
            {
                if (_PrnTicket == value) return;
                _PrnTicket = value;
                OnPropertyChanged(PropertyCache.PrnTicket);
            }
        }

        /// <summary>
        /// Starts true, the opposite default to PrnTicket, so a new instance has this switch on.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _Cajon = true;
        [DisplayName("钱箱")]
        public bool Cajon
        {
            get { return this._Cajon; }
            set
            {
                if (_Cajon == value) return;
                _Cajon = value;
                OnPropertyChanged(PropertyCache.Cajon);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Restaurant.ResVouchers _VipVoucher;
        [DisplayName("会员")]
        public Restaurant.ResVouchers VipVoucher
        {
            get { return this._VipVoucher; }
            set
            {
                // object.Equals treats two nulls as equal and a null against a non-null as
                // different. Otherwise it calls the stored object's Equals, so whether an equal
                // but separate ResVouchers returns early depends on that type.
                if (object.Equals(this._VipVoucher, value)) return;
                _VipVoucher = value;
                OnPropertyChanged(PropertyCache.VipVoucher);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _CustomerID;
        /// <summary>
        /// Stored as text and compared ordinally, so "A1" and "a1" count as different values.
        /// </summary>
        [DisplayName("台号")]
        public string CustomerID
        {
            get { return this._CustomerID; }
            set
            {
                if (string.Equals(_CustomerID, value, System.StringComparison.Ordinal)) return;
                _CustomerID = value;
                OnPropertyChanged(PropertyCache.CustomerID);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _UserID;
        [DisplayName("销售员")]
        public string UserID
        {
            get { return this._UserID; }
            set
            {
                if (string.Equals(_UserID, value, System.StringComparison.Ordinal)) return;
                _UserID = value;
                OnPropertyChanged(PropertyCache.UserID);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _CashtorEnable;
        /// <summary>
        /// The display label names BriraRix, while the property is named CashtorEnable. Any code
        /// that finds this column by its label must use the label text, not the property name.
        /// </summary>
        [DisplayName("EnableBriraRix")]
        public bool CashtorEnable
        {
            get { return this._CashtorEnable; }
            set
            {
                if (_CashtorEnable == value) return;
                _CashtorEnable = value;
                OnPropertyChanged(PropertyCache.CashtorEnable);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private bool _HideCash;
        [DisplayName("HideCash")]
        public bool HideCash
        {
            get { return this._HideCash; }
            set
            {
                if (_HideCash == value) return;
                _HideCash = value;
                OnPropertyChanged(PropertyCache.HideCash);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private Restaurant.ResCustomersLite _Customer;
        public Restaurant.ResCustomersLite Customer
        {
            get { return this._Customer; }
            set
            {
                // Same null handling as VipVoucher. Replacing the customer with an object that
                // ResCustomersLite considers equal raises no change.
                if (object.Equals(this._Customer, value)) return;
                _Customer = value;
                OnPropertyChanged(PropertyCache.Customer);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _Remark;
        /// <summary>
        /// 备注
        /// </summary>
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        [DisplayName("备注")]
        public string Remark
        {
            get { return _Remark; }
            set
            {
                if (string.Equals(_Remark, value, System.StringComparison.Ordinal)) return;
                _Remark = value;
                OnPropertyChanged(PropertyCache.Remark);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _TakeawayName;
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        [DisplayName("外卖客户名称")]
        public string TakeawayName
        {
            get { return this._TakeawayName; }
            set
            {
                if (string.Equals(_TakeawayName, value, System.StringComparison.Ordinal)) return;
                _TakeawayName = value;
                OnPropertyChanged(PropertyCache.TakeawayName);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _TakeawayPhone;
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        [DisplayName("外卖电话")]
        public string TakeawayPhone
        {
            get { return this._TakeawayPhone; }
            set
            {
                if (string.Equals(_TakeawayPhone, value, System.StringComparison.Ordinal)) return;
                _TakeawayPhone = value;
                OnPropertyChanged(PropertyCache.TakeawayPhone);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private string _TakeawayAdress;
        [JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        [DisplayName("外卖地址")]
        public string TakeawayAdress
        {
            get { return this._TakeawayAdress; }
            set
            {
                if (string.Equals(_TakeawayAdress, value, System.StringComparison.Ordinal)) return;
                _TakeawayAdress = value;
                OnPropertyChanged(PropertyCache.TakeawayAdress);
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private decimal? _QtyTotal;
        /// <summary>
        /// N0 shows no decimals, so a stored 12.4 displays as 12 while the full value is kept.
        /// </summary>
        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Right)]
        [DisplayName("数量")]
        public decimal? QtyTotal
        {
            get { return _QtyTotal; }
            set
            {
                // Nullable.Equals treats two nulls as equal but null and 0 as different. Moving
                // from null to 0 therefore raises a change.
                if (System.Nullable.Equals(_QtyTotal, value)) return;
                _QtyTotal = value;
                OnPropertyChanged(PropertyCache.QtyTotal);
            }
        }

    }
}
