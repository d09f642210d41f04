/*
 * Extends the option line with the ID of the order detail row it belongs to, and with a link to
 * the option record found through OptionID.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant
{
    public class OrderDetailsMultiSelect : MultiSelectItem
    {
        [DisplayName("订单详单ID")]
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        public int? OrderDetailsID
        {
            get => orderDetailsID;
            set
            {
                // Equals on two int? values treats null and null as equal, so clearing an ID that
                // is already null raises nothing.
                if (Equals(orderDetailsID, value)) return;
                orderDetailsID = value;
                OnPropertyChanged(cd.OrderDetailsID);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private int? orderDetailsID;

        /// <summary>
        /// FreeSql loads this many-to-one link using OptionID as the foreign key. It is left out of
        /// generated columns but still serialized.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Navigate(nameof(OptionID))]
        public virtual ResProductOptionsAdd Adds
        {
            get => adds;
            set
            {
                if (Equals(adds, value)) return;
                adds = value;
                OnPropertyChanged(cd.Adds);
            }
        }
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private ResProductOptionsAdd adds;
    }
}
