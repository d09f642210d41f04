using System;

namespace App.Models
{
    /// <summary>
    /// A product row of the product search (商品.查询).
    /// </summary>
    public class ProductsXamarin
    {
        public int ID { get; set; }
        public string 条码 { get; set; }
        public string 编号 { get; set; }
        public string 商品 { get; set; }
        public double 成本 { get; set; }
        public double 价格 { get; set; }
        public double 价格2 { get; set; }
        public double 价格3 { get; set; }
        public double 价格4 { get; set; }
        public double 价格5 { get; set; }
        public int 折扣 { get; set; }
        public float 库存 { get; set; }
        public int QuantityPerUnit { get; set; }
        public string 图片 { get; set; }
        public DateTime 日期 { get; set; }
        public int QuantityPerUnit2nd { get; set; }
        public int CategoryID { get; set; }
        public int MarketingNO { get; set; }
        public byte[] Image { get; set; }
        public string StorageLocation { get; set; }
        /// <summary>
        /// Whether 商品.添加或更新 also writes Image.
        /// </summary>
        public bool UpdateImage { get; set; }
        public double Tax { get; set; }
    }

    /// <summary>
    /// A product picture row (商品图片表).
    /// </summary>
    public class ProductsImage
    {
        public int ID { get; set; }
        public string 图片 { get; set; }
        public byte[] Image { get; set; }
    }
}
