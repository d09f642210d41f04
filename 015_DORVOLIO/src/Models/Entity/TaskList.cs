/*
 * Maps a task record for FreeSql and BootstrapBlazor's searchable grid, raising DataTableBase
 * change notifications from each setter. Setters skip both the assignment and the notification
 * when the value is unchanged. Only members marked JsonProperty are serialized, and here that is
 * all seven properties.
 */
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.Threading.Tasks;
using DORVOLIO.EnumsRes;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// Opt-in serialization plus AutoGenerateClass lets the grid search, filter and sort on these
    /// columns.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
    public class TaskList : DataTableBase
    {
        /// <summary>
        /// The database assigns id as an identity column, and the grid's default descending sort on
        /// it lists the highest IDs first.
        /// </summary>
        private int id;
        /// <summary>
        /// Code, Task, Contents and PcName are plain strings with no default, so they read as null
        /// until set.
        /// </summary>
        private string code;
        private string task;
        private string contents;
        private string pcName;
        /// <summary>
        /// DateTime.Now is read when each object is constructed, so a new task carries its local
        /// creation time until OrderDate is assigned.
        /// </summary>
        private DateTime? orderDate = DateTime.Now;
        /// <summary>
        /// Format defaults to PrintingQueue.无 and is stored as a nullable int column through
        /// MapType, so the enum's numeric values are what the database holds.
        /// </summary>
        private PrintingQueue? format = PrintingQueue.无;

        /// <summary>
        /// 序号
        /// </summary>
        [AutoGenerateColumn(DefaultSort = true, Order = 0, DefaultSortOrder = SortOrder.Desc)]
        [DisplayName("序号")]
        [Column(IsIdentity = true)]
        [JsonProperty]
        public int ID { get => id; set { if (id == value) return; id = value; OnPropertyChanged(nameof(ID)); } }
        /// <summary>
        /// 日期
        /// </summary>
        [DisplayName("日期")]
        [AutoGenerateColumn(FormatString = "yyyy-MM-dd HH:mm:ss", TextWrap = false, Width = 155)]
        [JsonProperty]
        public DateTime? OrderDate { get => orderDate; set { if (orderDate == value) return; orderDate = value; OnPropertyChanged(nameof(OrderDate)); } }

        /// <summary>
        /// 状态
        /// </summary>

        [DisplayName("状态")]
        [Column(StringLength = 128)]
        [JsonProperty]
        public string Code { get => code; set { if (code == value) return; code = value; OnPropertyChanged(nameof(Code)); } }
        /// <summary>
        /// 任务
        /// </summary>
        [DisplayName("任务")]
        [Column(StringLength = -2)]
        [JsonProperty]
        [AutoGenerateColumn(TextEllipsis = true)]
        public string Task { get => task; set { if (task == value) return; task = value; OnPropertyChanged(nameof(Task)); } }

        /// <summary>
        /// 内容
        /// </summary>
        [DisplayName("内容")]
        [Column(StringLength = -2)]
        [JsonProperty]
        [AutoGenerateColumn(TextEllipsis = true)]
        public string Contents { get => contents; set { if (contents == value) return; contents = value; OnPropertyChanged(nameof(Contents)); } }

        /// <summary>
        /// 格式
        /// </summary>
        [DisplayName("格式")]
        [Column(IsNullable = true, MapType = typeof(int))]
        [JsonProperty]
        public PrintingQueue? Format { get => format; set { if (format == value) return; format = value; OnPropertyChanged(nameof(Format)); } }
        /// <summary>
        /// 执行
        /// </summary>
        [DisplayName("执行")]
        [Column(StringLength = -2)]
        [JsonProperty]
        public string PcName { get => pcName; set { if (pcName == value) return; pcName = value; OnPropertyChanged(nameof(PcName)); } }
    }
}
