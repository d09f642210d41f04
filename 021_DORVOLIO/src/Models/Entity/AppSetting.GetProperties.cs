using System.Collections.Generic;
using System.Linq;
using DORVOLIO.Services;

namespace DORVOLIO.Models.Entity
{
    public partial class AppSetting
    {
        /// <summary>
        /// The settings screen's entries for this object's stored settings (027 UcLocalSettings), on the given
        /// platform: a check box for a flag, a number box (NumericUpdown) for a number, a text box for a text.
        /// </summary>
        public List<设置类> GetProperties(Enums.平台 平台) =>
            ReportService.设置项(GetType()).Select(x =>
            {
                x.平台 = 平台;
                if (x.控件 == Enums.控件.NumberBox || x.控件 == Enums.控件.NumberBox0) x.控件 = Enums.控件.NumericUpdown;
                return x;
            }).ToList();
    }
}
