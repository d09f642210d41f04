/*
 * Adds the kitchen printing settings to the Categories table: three kitchen ticket flags and a
 * print group number. Each flag is declared bool? with a backing field that defaults to false. Its
 * getter turns null into false, so reads never return null. Setters compare against the raw field
 * and raise a change notification only when it differs.
 */
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 类别（店内显示）
    /// </summary>
    [Table(Name = nameof(Categories), DisableSyncStructure = true)]
    public partial class CategoriesRes : CategoriesBase
    {

        /// <summary>
        /// Null means no print group is assigned.
        /// </summary>
        private int? printGroup;

        /// <summary>
        /// Backing field for the first kitchen ticket flag.
        /// </summary>
        private bool? _PrintCookTicket = false;
        /// <summary>
        /// 厨单
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("厨单")]
        public bool? PrintCookTicket
        {
            get => _PrintCookTicket ?? false;
            // Compares against the raw field. Assigning null while the field is false counts as a
            // change: the field becomes null and a notification fires, yet the getter still
            // returns false.
            set { if (_PrintCookTicket == value) return; _PrintCookTicket = value; OnPropertyChanged(cd.PrintCookTicket); }
        }


        /// <summary>
        /// Backing field for the second ticket flag. It follows the same null-to-false rule as
        /// PrintCookTicket.
        /// </summary>
        private bool? _PrintCookTicket2 = false;
        /// <summary>
        /// 厨单II
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("厨单II")]
        public bool? PrintCookTicket2
        {
            get => _PrintCookTicket2 ?? false;
            set { if (_PrintCookTicket2 == value) return; _PrintCookTicket2 = value; OnPropertyChanged(cd.PrintCookTicket2); }
        }

        /// <summary>
        /// Backing field for the flag displayed as the third ticket. It follows the same
        /// null-to-false rule.
        /// </summary>
        private bool? _PrintCookTicketII = false;
        /// <summary>
        /// 厨单III
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("厨单III")]
        public bool? PrintCookTicketII
        {
            get => _PrintCookTicketII ?? false;
            set { if (_PrintCookTicketII == value) return; _PrintCookTicketII = value; OnPropertyChanged(cd.PrintCookTicketII); }
        }


        /// <summary>
        /// PrintGroup
        /// </summary>
        [JsonProperty]
        [DisplayName("打印分组")]
        public int? PrintGroup { get => printGroup; set { if (printGroup == value) return; printGroup = value; OnPropertyChanged(cd.PrintGroup); } }


    }
}
