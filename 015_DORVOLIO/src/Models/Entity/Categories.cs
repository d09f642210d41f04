using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    /// <summary>
    /// 类别: the Categories table with all its columns.
    /// </summary>
    [Table(Name = nameof(Categories))]
    public class Categories : CategoriesBase
    {
        [JsonProperty]
        public int? SupplierID { get; set; }

        [JsonProperty]
        public int? CategoryParentID { get; set; }

        [JsonProperty]
        public int? SellerID { get; set; }

        [JsonProperty]
        public byte[] Picture { get; set; }

        [JsonProperty]
        public string TimeStampPicture { get; set; }

        [JsonProperty]
        [Column(StringLength = -1)]
        public string fjson { get; set; }

        [JsonProperty]
        [Column(StringLength = 128)]
        public string Color { get; set; }

        [JsonProperty]
        [Column(StringLength = 128)]
        public string ForeColor { get; set; }
    }
}
