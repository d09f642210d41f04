/*
 * Holds one kitchen-ticket line read from the ResOrderDetails table, with quantities, remarks and
 * print-routing settings. Only JsonProperty members are serialized, and every property here has
 * one. Every setter notifies only on a real change. PrintGroup, NoSplit and
 * PrinterCookSplitWithOptionsGroup are ignored by FreeSql, so they are never read from or written
 * to the table. They still travel in the JSON and are set in memory. Option2 is a nullable
 * PrintChannel enum stored as an int column.
 */
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [Newtonsoft.Json.JsonObject(MemberSerialization.OptIn)]
    [FreeSql.DataAnnotations.Table(Name = nameof(ResOrderDetails), DisableSyncStructure = true)]
    public class TicketCookDetails : DataTableBase
    {
        private string UserCode1;
        private string ProductName1;
        private decimal? Quantity1;
        private decimal? PrnQty1;
        private string? Action1;
        private string? Remark1;
        private int? PrintGroup1;
        private PrintChannel? Option21;
        private bool NoSplit1;
        private bool PrinterCookSplitWithOptionsGroup1;

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        [System.ComponentModel.DisplayName("菜号")]
        public string UserCode { get => UserCode1; set
            {
                if (UserCode1 == value) return;
                UserCode1 = value;
                OnPropertyChanged(nameof(UserCode));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 128)]
        [System.ComponentModel.DisplayName("菜品")]
        public string ProductName { get => ProductName1; set
            {
                if (ProductName1 == value) return;
                ProductName1 = value;
                OnPropertyChanged(nameof(ProductName));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "numeric(18,2)")]
        [BootstrapBlazor.Components.AutoGenerateColumn(Align = BootstrapBlazor.Components.Alignment.Center, FormatString = "N0")]
        [System.ComponentModel.DisplayName("数量")]
        public decimal? Quantity { get => Quantity1; set
            {
                if (Quantity1 == value) return;
                Quantity1 = value;
                OnPropertyChanged(nameof(Quantity));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(DbType = "numeric(18,2)")]
        [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false)]
        [System.ComponentModel.DisplayName("厨单数量")]
        public decimal? PrnQty { get => PrnQty1; set
            {
                if (PrnQty1 == value) return;
                PrnQty1 = value;
                OnPropertyChanged(nameof(PrnQty));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = 300)]
        [BootstrapBlazor.Components.AutoGenerateColumn(Visible = false)]
        public string? Action { get => Action1; set
            {
                if (Action1 == value) return;
                Action1 = value;
                OnPropertyChanged(nameof(Action));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(StringLength = -1)]
        [System.ComponentModel.DisplayName("备注")]
        public string? Remark { get => Remark1; set
            {
                if (Remark1 == value) return;
                Remark1 = value;
                OnPropertyChanged(nameof(Remark));
            }
        }

        [FreeSql.DataAnnotations.Column(IsIgnore = true)]
        [System.ComponentModel.DisplayName("打印分组")]
        [Newtonsoft.Json.JsonProperty]
        public int? PrintGroup { get => PrintGroup1; set
            {
                if (PrintGroup1 == value) return;
                PrintGroup1 = value;
                OnPropertyChanged(nameof(PrintGroup));
            }
        }

        [System.ComponentModel.DisplayName("指定打印通道")]
        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(MapType = typeof(int))]
        public PrintChannel? Option2 { get => Option21; set
            {
                if (Option21 == value) return;
                Option21 = value;
                OnPropertyChanged(nameof(Option2));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(IsIgnore = true)]
        [System.ComponentModel.DisplayName("不分开打印厨单")]
        public bool NoSplit { get => NoSplit1; set
            {
                if (NoSplit1 == value) return;
                NoSplit1 = value;
                OnPropertyChanged(nameof(NoSplit));
            }
        }

        [Newtonsoft.Json.JsonProperty]
        [FreeSql.DataAnnotations.Column(IsIgnore = true)]
        [System.ComponentModel.DisplayName("附加选项分组打印")]
        public bool PrinterCookSplitWithOptionsGroup { get => PrinterCookSplitWithOptionsGroup1; set
            {
                if (PrinterCookSplitWithOptionsGroup1 == value) return;
                PrinterCookSplitWithOptionsGroup1 = value;
                OnPropertyChanged(nameof(PrinterCookSplitWithOptionsGroup));
            }
        }
    }
}
