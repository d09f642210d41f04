using System;
using System.Collections.Generic;
using System.Linq;
using static DORVOLIO.Enums;

namespace DORVOLIO.Models.Entity
{
    // The rows the version upgrade (Connector_Ver) seeds into an empty table.

    public partial class CountryName
    {
        /// <summary>The European Union's countries, by the names the e-invoice country list gives them.</summary>
        public static List<CountryName> EuropeCountryNames() =>
            DORVOLIO.TicketBAI.Enums.IsEUCountry.Where(a => a.Value).Select(a => new CountryName { Name = a.Key }).ToList();
    }

    public partial class ColorSizeList
    {
        public static List<ColorSizeList> InitDates() =>
            new[] { "XS", "S", "M", "L", "XL", "XXL" }.Select(a => new ColorSizeList { Name = a, Type = "尺寸" })
            .Concat(new[] { "黑", "白", "红", "蓝", "灰" }.Select(a => new ColorSizeList { Name = a, Type = "颜色" })).ToList();
    }

    public partial class PaymentType
    {
        public static List<PaymentType> Init() =>
            Enum.GetNames(typeof(付款方式)).Select(a => new PaymentType { Name = a }).ToList();
    }

    public partial class PaymentTypeWMS
    {
        public static List<PaymentTypeWMS> Init() =>
            Enum.GetNames(typeof(付款方式WMS)).Select(a => new PaymentTypeWMS { Name = a }).ToList();
    }

    public partial class DocumentType
    {
        /// <summary>The fee records' kinds; "其它" is the one the upgrade gives a record that has none.</summary>
        public static List<DocumentType> Init() =>
            new[] { "其它" }.Concat(Enum.GetNames(typeof(单据类型)).Where(a => a != "无" && a != "其他"))
            .Select(a => new DocumentType { Name = a }).ToList();
    }

    public partial class TicketFormat
    {
        public static TicketFormat Format1_Honduras() => new TicketFormat { Name = "Honduras", Format = "Format1" };
        public static TicketFormat Format2_Panama() => new TicketFormat { Name = "Panama", Format = "Format2" };
        public static TicketFormat Format2_Salvador() => new TicketFormat { Name = "Salvador", Format = "Format2" };
    }

    public partial class SalesRecord
    {
        /// <summary>Marks each record 已到期 or 未到期 against today by its 到期日期, and 无 where it has none.</summary>
        public static void 更新到期情况(IFreeSql fsql)
        {
            var today = DateTime.Today;
            fsql.Update<SalesRecord>().Set(a => a.到期情况 == 到期情况.无).Where(a => a.到期日期 == null).ExecuteAffrows();
            fsql.Update<SalesRecord>().Set(a => a.到期情况 == 到期情况.已到期).Where(a => a.到期日期 != null && a.到期日期 < today).ExecuteAffrows();
            fsql.Update<SalesRecord>().Set(a => a.到期情况 == 到期情况.未到期).Where(a => a.到期日期 != null && a.到期日期 >= today).ExecuteAffrows();
        }
    }
}

namespace DORVOLIO.Models.Entity
{
    public partial class SystemEvents
    {
        public SystemEvents()
        {
        }

        /// <summary>An event of this kind about associationTable, done now with this result.</summary>
        public SystemEvents(事件类型 type, string result, string associationTable)
        {
            Complete(type, result, associationTable);
        }

        /// <summary>Marks the event done again now, with its new result.</summary>
        public void Complete(事件类型 type, string result, string associationTable)
        {
            EventsType = type;
            Result = result;
            AssociationTable = associationTable;
            EventsDate = DateTime.Now;
        }
    }
}
