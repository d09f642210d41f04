/*
 * Extends the BootstrapBlazor SelectedItem option with an icon, allergen text, an option number, a
 * quantity and a unit price. Each constructor overload chains to the empty constructor and fills
 * Value and Text plus a growing set of these extra fields. Whatever an overload leaves out keeps
 * its default: null for strings and 0 for numbers.
 */
using BootstrapBlazor.Components;

using FreeSql.DataAnnotations;

using Newtonsoft.Json;

using System.ComponentModel;

namespace DORVOLIO.Models
{
    public class IconSelectedItem : SelectedItem
    {
        public string? Icon { get; set; }
        /// <summary>
        /// 商品编号
        /// </summary>
        [JsonProperty]
        [Column(StringLength = 128)]
        [DisplayName("附加商品号")]
        public int OptionID { get; set; }
        public string? Allergens { get; set; }
        /// <summary>
        /// No constructor sets Quantity, so it starts at 0 and the caller must assign it. N0 shows
        /// it with no decimals, centred.
        /// </summary>
        [AutoGenerateColumn(FormatString = "N0", Align = Alignment.Center)]
        [JsonProperty]
        [DisplayName("数量")]
        public int Quantity { get; set; }
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [JsonProperty]
        [Column(DbType = "decimal(19,4)")]
        [DisplayName("附加价")]
        public decimal UnitPrice { get; set; }
        public IconSelectedItem()
        {
        }
        /// <summary>
        /// Value and Text come from the base SelectedItem, so this overload gives a plain option
        /// with no icon, allergens or price.
        /// </summary>
        public IconSelectedItem(string value, string text) : this()
        {
            Value = value;
            Text = text;
        }
        public IconSelectedItem(string value, string text, string icon) : this()
        {
            Value = value;
            Text = text;
            Icon = icon;
        }
        public IconSelectedItem(string value, string text, string icon, string allergens) : this()
        {
            Value = value;
            Text = text;
            Icon = icon;
            Allergens = allergens;
        }
        public IconSelectedItem(string value, string text, string icon, string allergens, decimal unitPrice) : this()
        {
            Value = value;
            Text = text;
            Icon = icon;
            Allergens = allergens;
            UnitPrice = unitPrice;
        }
        /// <summary>
        /// This is the only overload that sets OptionID; every other overload leaves it at 0.
        /// </summary>
        public IconSelectedItem(int optionID, string value, string text, string icon, string allergens, decimal unitPrice) : this()
        {
            OptionID = optionID;
            Value = value;
            Text = text;
            Icon = icon;
            Allergens = allergens;
            UnitPrice = unitPrice;
        }
    }
}
