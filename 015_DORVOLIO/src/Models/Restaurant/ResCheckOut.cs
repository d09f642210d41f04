/*
 * Holds one checkout record for a BootstrapBlazor table that can search, filter, sort and wrap
 * text: a type, a date, an operator and a set of money totals. The record is persisted through
 * FreeSql and serialized to JSON on an opt-in basis. Every setter compares the new value with its
 * backing field and returns early when they are equal, so OnPropertyChanged is raised only for
 * real changes, each time with the matching cd member. The money fields are nullable decimals
 * stored as decimal(19,4) and shown right-aligned with two decimals.
 */
using System.ComponentModel;
using System;
using FreeSql;
using BootstrapBlazor.Components;
using static DORVOLIO.Models.cd;
using static System.Collections.Specialized.BitVector32;
using FreeSql.DataAnnotations;
using DORVOLIO.Models.Dto;
using Newtonsoft.Json;
using MiniExcelLibs.Attributes;

namespace DORVOLIO.Models.Restaurant
{
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true, TextWrap = true), JsonObject(MemberSerialization.OptIn)]
    public class ResCheckOut: DataTableBase
    {
        private int _ID; // 对于自增ID
        /// <summary>
        /// The column is hidden from the generated table but is still its default sort, in
        /// descending order, so larger identity values are listed first.
        /// </summary>
        [AutoGenerateColumn(Visible = false, DefaultSort = true, DefaultSortOrder = SortOrder.Desc), JsonProperty, Column(IsIdentity = true)]
        public int ID
        {
            get => _ID;
            set
            {
                if (_ID == value) return;
                _ID = value;
                OnPropertyChanged(cd.ID);
            }
        }

        private string _User;
        /// <summary>
        /// User has no JsonProperty, so opt-in serialization leaves it out of the JSON output even
        /// though it still appears as a table column.
        /// </summary>
        [DisplayName("操作员")]
        public string User
        {
            get => _User;
            set
            {
                if (_User == value) return;
                _User = value;
                OnPropertyChanged(cd.User);
            }
        }




        /// <summary>
        /// New instances default to 日结. MapType string with length 128 makes FreeSql store the enum
        /// member's name as text, not its numeric value, so renaming an enum member changes what is
        /// written and what existing rows read back as.
        /// </summary>
        private ResCheckOutType _type = ResCheckOutType.日结;
        [JsonProperty,FreeSql.DataAnnotations.Column(StringLength = 128, MapType = typeof(string))]
        [AutoGenerateColumn(Width = 100)]
        [DisplayName("类型")]
        public ResCheckOutType type
        {
            get => _type;
            set
            {
               
                if (_type == value)
                    return;
                _type = value;
                OnPropertyChanged(cd.type);
            }
        }

        /// <summary>
        /// The field initializer captures local time when the object is constructed, so a new
        /// record carries its creation time until OrderDate is assigned.
        /// </summary>
        private DateTime? _OrderDate = DateTime.Now;

        [AutoGenerateColumn(FormatString = "yyyy-MM-dd HH:mm:ss", TextWrap = false, Width = 155)]
        [JsonProperty]
        [DisplayName("日期")]
        public DateTime? OrderDate
        {
            get => _OrderDate;
            set
            {
                // Nullable DateTime equality compares ticks and ignores Kind, so assigning the
                // same instant with a different Kind raises no notification.
                if (_OrderDate == value) return;
                _OrderDate = value;
                OnPropertyChanged(cd.OrderDate);
            }
        }

        
        /// <summary>
        /// decimal(19,4) keeps four fractional digits while the N2 format shows two. For example,
        /// 12.3456 is stored as is but displayed as 12.35.
        /// </summary>
        private decimal? _LastKeep;
        /// <summary>
        /// 开账金额
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right),JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("开账金额")]
        public decimal? LastKeep
        {
            get => _LastKeep;
            set
            {
                // Lifted equality treats null == null as true, so no event fires. Null and 0 are
                // unequal, so setting 0 over null still raises a change.
                if (_LastKeep == value) return;
                _LastKeep = value;
                OnPropertyChanged(cd.LastKeep);
            }
        }

        private decimal? _OrderTotal;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right),JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("营业额")]
        public decimal? OrderTotal
        {
            get => _OrderTotal;
            set
            {
                if (_OrderTotal == value) return;
                _OrderTotal = value;
                OnPropertyChanged(cd.OrderTotal);
            }
        }
        private decimal? _Cost;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right), JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("开支")]
        public decimal? Cost
        {
            get => _Cost;
            set
            {
                if (_Cost == value) return;
                _Cost = value;
                OnPropertyChanged(cd.Cost);
            }
        }

     

        private decimal? _VipTotal;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right), JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("会员充值")]
        public decimal? VipTotal
        {
            get => _VipTotal;
            set
            {
                if (_VipTotal == value) return;
                _VipTotal = value;
                OnPropertyChanged(cd.VipTotal);
            }
        }

        /// <summary>
        /// SubTotal is a plain stored value: nothing in this class derives it from the other
        /// totals, so it changes only when assigned.
        /// </summary>
        private decimal? _SubTotal;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right), JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("小结")]
        public decimal? SubTotal
        {
            get => _SubTotal;
            set
            {
                if (_SubTotal == value) return;
                _SubTotal = value;
                OnPropertyChanged(cd.SubTotal);
            }
        }

        private decimal? _CashTotal;
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right), JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("钱箱金额")]
        public decimal? CashTotal
        {
            get => _CashTotal;
            set
            {
                if (_CashTotal == value) return;
                _CashTotal = value;
                OnPropertyChanged(cd.CashTotal);
            }
        }

     

        private decimal? _TakeTotal;

        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right), JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("取走金额")]
        public decimal? TakeTotal
        {
            get => _TakeTotal;
            set
            {
                if (_TakeTotal == value) return;
                _TakeTotal = value;
                OnPropertyChanged(cd.TakeTotal);
            }
        }
        private decimal? _KeepTotal;

        /// <summary>
        /// KeepTotal, like CashTotal and TakeTotal, is set independently. This class keeps no
        /// arithmetic link between them, so any balance between them must be kept by whoever
        /// assigns them.
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right), JsonProperty, FreeSql.DataAnnotations.Column(DbType = "decimal(19,4)")]
        [DisplayName("留底")]
        public decimal? KeepTotal
        {
            get => _KeepTotal;
            set
            {
                if (_KeepTotal == value) return;
                _KeepTotal = value;
                OnPropertyChanged(cd.KeepTotal);
            }
        }
    }


   
}
