/*
 * Two plain JSON shapes for product data. Neither has attributes, so Newtonsoft writes every
 * public property. ProductsJson holds five strings and has a static helper that turns any object
 * into JSON. ProductsJson2 holds a discount switch, ratio and price values numbered 2 to 8, size,
 * weight and a photo string, and has no such helper.
 */
using Newtonsoft.Json;

namespace DORVOLIO.Models
{
    public class ProductsJson
    {
        public string MU { get; set; }
        /// <summary>
        /// Quantities are strings, so the JSON carries them as quoted text. Nothing here parses or
        /// checks them as numbers.
        /// </summary>
        public string preQty { get; set; }
        public string Pcolor { get; set; }
        public string Psize { get; set; }
        public string preOrderQty { get; set; }

        /// <summary>
        /// Null becomes a new ProductsJson, whose five strings are all written as null.
        /// </summary>
        public static string ToString(object fJsons) => JsonConvert.SerializeObject(fJsons ?? new ProductsJson()); ///转为string格式
    }

    public class ProductsJson2
    {
        /// <summary>
        /// Nothing in this class ties DiscountRatioOn to the ratio values. The numbered values
        /// start at 2, with no ratio or price 1.
        /// </summary>
        public bool DiscountRatioOn { get; set; }
        public decimal DiscountRatio2 { get; set; }
        public decimal DiscountRatio3 { get; set; }
        public decimal DiscountRatio4 { get; set; }
        public decimal DiscountRatio5 { get; set; }
        public decimal DiscountRatio6 { get; set; }
        public decimal DiscountRatio7 { get; set; }
        public decimal DiscountRatio8 { get; set; }

        public decimal DiscountRatioPrice2 { get; set; }
        public decimal DiscountRatioPrice3 { get; set; }
        public decimal DiscountRatioPrice4 { get; set; }
        public decimal DiscountRatioPrice5 { get; set; }
        public decimal DiscountRatioPrice6 { get; set; }
        public decimal DiscountRatioPrice7 { get; set; }
        public decimal DiscountRatioPrice8 { get; set; }

        public decimal Size { get; set; }
        public decimal Weight { get; set; }

        public string Photo { get; set; }
    }
}
