using System.ComponentModel;
using System.Globalization;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// The two discounts on top of a sale (折上折 I and II, FormOrderDiscountPlus): the order's lines before their
    /// discounts (Total) and after them (SubTotal); DiscountI % comes off SubTotal, DiscountII % off what is left.
    /// The values ending in F are the amounts as the dialog shows them.
    /// </summary>
    public partial class OrderDiscount : INotifyPropertyChanged
    {
        public event PropertyChangedEventHandler PropertyChanged;

        [JsonProperty] public int? OrderID { get; set; }
        decimal total, subTotal, discountI, discountII;
        [JsonProperty] public decimal Total { get => total; set { total = value; Changed(); } }
        [JsonProperty] public decimal SubTotal { get => subTotal; set { subTotal = value; Changed(); } }
        [JsonProperty] public decimal DiscountI { get => discountI; set { discountI = value; Changed(); } }
        [JsonProperty] public decimal DiscountII { get => discountII; set { discountII = value; Changed(); } }

        /// <summary>Every amount follows from these four, so a change tells each of them.</summary>
        void Changed()
        {
            foreach (var p in typeof(OrderDiscount).GetProperties())
                PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(p.Name));
        }

        /// <summary>The lines' own discount as a share of Total (per cent), worked back from the amounts.</summary>
        [Column(IsIgnore = true)] public decimal Discount => Total == 0 ? 0 : decimal.Round(DiscountValue * 100 / Total, 2);
        [Column(IsIgnore = true)] public decimal DiscountValue => Total - SubTotal;
        [Column(IsIgnore = true)] public decimal SubTotalI => SubTotal * (100 - DiscountI) / 100;
        [Column(IsIgnore = true)] public decimal DiscountValueI => SubTotal - SubTotalI;
        [Column(IsIgnore = true)] public decimal SubTotalII => SubTotalI * (100 - DiscountII) / 100;
        [Column(IsIgnore = true)] public decimal DiscountValueII => SubTotalI - SubTotalII;
        /// <summary>All that comes off Total: the lines' discounts and both discounts on top.</summary>
        [Column(IsIgnore = true)] public decimal DiscountValueFinal => Total - SubTotalII;

        [Column(IsIgnore = true)] public string TotalF => F(Total);
        [Column(IsIgnore = true)] public string SubTotalF => F(SubTotal);
        [Column(IsIgnore = true)] public string DiscountValueF => F(DiscountValue);
        [Column(IsIgnore = true)] public string SubTotalIF => F(SubTotalI);
        [Column(IsIgnore = true)] public string DiscountValueIF => F(DiscountValueI);
        [Column(IsIgnore = true)] public string SubTotalIIF => F(SubTotalII);
        [Column(IsIgnore = true)] public string DiscountValueIIF => F(DiscountValueII);
        [Column(IsIgnore = true)] public string DiscountValueFinalF => F(DiscountValueFinal);

        static string F(decimal value) => value.ToString("N2", CultureInfo.CurrentCulture);
    }
}
