using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Dto
{
    public partial class PayModeBase : DataTableBase
    {
        /// <summary>
        /// Backing field for Cash. Null is allowed and differs from 0.
        /// </summary>
        private decimal? cashM;
        /// <summary>
        /// 现金
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("现金")]
        public decimal? Cash { get => cashM; set { if (cashM == value) return; cashM = value; OnPropertyChanged(cd.Cash); } }


        private decimal? VISAM;
        /// <summary>
        /// 刷卡
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("刷卡")]
        public decimal? VISA { get => VISAM; set { if (VISAM == value) return; VISAM = value; OnPropertyChanged(cd.VISA); } }

        private decimal? POM;
        /// <summary>
        /// 其他
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("其他")]
        public decimal? PayOthers { get => POM; set { if (POM == value) return; POM = value; OnPropertyChanged(cd.PayOthers); } }

        private decimal? BKM;
        /// <summary>
        /// 银行转账
        /// </summary>
        [AutoGenerateColumn(FormatString = "N2", Align = Alignment.Right)]
        [DisplayName("银行转账")]
        public decimal? Bank { get => BKM; set { if (BKM == value) return; BKM = value; OnPropertyChanged(cd.Bank); } }

        /// <summary>
        /// 构造函数
        /// </summary>
        public PayModeBase()
        {
            // Writes the backing fields directly rather than the properties, so construction
            // raises no change notifications. Each amount reads 0 until it is set.
            cashM = 0;
            VISAM = 0;
            POM = 0;
            BKM = 0;
        }

    }
}
