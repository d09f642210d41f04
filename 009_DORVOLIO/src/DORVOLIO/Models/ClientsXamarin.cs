/*
 * Holds one customer row as settable properties; PIC alone goes through the inherited SetProperty.
 */
using DORVOLIO.Models.Dto;
using DORVOLIO.Models;
using System;
using System.Runtime.CompilerServices;

namespace DORVOLIO.Models
{
    public class ClientsXamarin : DataTableBase, ICloneable
    {
        public int ID { get; set; }
        public string 客户名称 { get; set; }
        public string 电话 { get; set; }
        public int 价格方式 { get; set; }
        public string 税号 { get; set; }
        public string 地址 { get; set; }
        public double 消费合计 { get; set; }
        public string VIP卡号 { get; set; }
        public string 备注 { get; set; }
        public DateTime 最后消费日期 { get; set; }
        private int pic;
        public byte[]  Picture { get; set; }
        public int PIC
        {
            get => pic;
            set => SetProperty(ref pic, value);
        }

        /// <summary>
        /// MemberwiseClone gives a shallow copy, so the clone and the original share the same
        /// Picture byte array and string instances. Changing the array's bytes shows in both
        /// objects.
        /// </summary>
        public object Clone()
        {
            return base.MemberwiseClone();
        }

        public bool UpdateImage { get; set; } = false;

    }
}
