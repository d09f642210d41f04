/*
 * Defines a product add-on with Chinese, Spanish and kitchen-ticket names, a group, an extra price
 * and allergens, and exposes it as a picture item. Every setter raises PropertyChanged only when
 * its value changes. The AddID setter also drops the cached PictureItem and announces PictureItem
 * before AddID, so the next read of PictureItem builds a fresh item with the new ID as its
 * PictureID. Within this class, the only calls that replace that cache are the AddID setter and
 * the PictureItem setter.
 */
using System;
using FreeSql.DataAnnotations;
using BootstrapBlazor.Components;
using System.ComponentModel;
using DORVOLIO.Models.Dto;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 产品Add
    /// </summary>
    public class ResProductAdds : PictureBase
    {
        /// <summary>
        /// Backing fields; writing them directly skips notifications and leaves a cached
        /// PictureItem unchanged.
        /// </summary>
        private int AddID1;
        private string Name1;
        private string GroupName1;
        private decimal UnitPrice1;
        private string Allergens1;
        private string NameES1;
        private string NameCompact1;

        /// <summary>
        /// 主键
        /// </summary>
        [AutoGenerateColumn(Visible = false, IsVisibleWhenEdit = false, IsVisibleWhenAdd = false), JsonProperty]
        [Column(IsIdentity = true)]
        public int AddID { get => AddID1; set { if (AddID1 != value) { AddID1 = value; pictureItem = null; OnPropertyChanged(new PropertyChangedEventArgs(nameof(PictureItem))); OnPropertyChanged(new PropertyChangedEventArgs(nameof(AddID))); } } }

        /// <summary>
        /// 中文名称
        /// </summary>
        [AutoGenerateColumn(TextWrap = true), JsonProperty]
        [Column(StringLength = -2), DisplayName("说明/中文")]
        public string Name { get => Name1; set { if (Name1 != value) { Name1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(Name))); } } }

        /// <summary>
        /// Free-text group label shown in a 100-pixel-wide column.
        /// </summary>
        [AutoGenerateColumn(Width = 100), JsonProperty]
        [Column(StringLength = -2), DisplayName("分组")]
        public string GroupName { get => GroupName1; set { if (GroupName1 != value) { GroupName1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(GroupName))); } } }

        /// <summary>
        /// 附加价
        /// </summary>
        [AutoGenerateColumn(Width = 100, FormatString = "N2", Align = Alignment.Right, Step = "0.01"), JsonProperty]
        [Column(DbType = "decimal(19,4)"), DisplayName("附加价")]
        public decimal UnitPrice { get => UnitPrice1; set { if (UnitPrice1 != value) { UnitPrice1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(UnitPrice))); } } }

        /// <summary>
        /// 过敏原
        /// </summary>
        [AutoGenerateColumn(TextEllipsis = true, ShowTips = true, ComponentType = typeof(Textarea)), JsonProperty]
        [DisplayName("过敏原")]
        public string Allergens { get => Allergens1; set { if (Allergens1 != value) { Allergens1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(Allergens))); } } }
        /// <summary>
        /// 西文名称
        /// </summary>
        [AutoGenerateColumn(Width = 80), JsonProperty]
        [Column(StringLength = -2), DisplayName("西文名称")]
        public string NameES { get => NameES1; set { if (NameES1 != value) { NameES1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(NameES))); } } }
        /// <summary>
        /// 厨单名称
        /// </summary>
        [AutoGenerateColumn(Width = 80), JsonProperty]
        [Column(StringLength = -2), DisplayName("厨单名称")]
        public string NameCompact { get => NameCompact1; set { if (NameCompact1 != value) { NameCompact1 = value; OnPropertyChanged(new PropertyChangedEventArgs(nameof(NameCompact))); } } }

        /// <summary>
        /// 图片项
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public PictureBase PictureItem
        {
            // Built lazily on first read and cached, so PictureID takes the AddID current at that
            // moment; a later AddID change clears the cache so the next read rebuilds it. For
            // example, an item read while AddID is 0 has PictureID "0" until AddID changes.
            get => pictureItem ?? (pictureItem = new()
            {
                PictureID = AddID.ToString(),
                Type = UploadPhotoType.ProductAdds,
                Picture = this.Picture
            });
            // Lets callers supply their own item. Assigning null clears the cache so the getter
            // rebuilds it on the next read.
            set
            {
                // Object.Equals treats the same instance, or two nulls, as unchanged, so no event
                // is raised for them.
                if (!Object.Equals(this.pictureItem, value))
                {
                    // The stored item is returned as is by later reads, even if AddID or Picture
                    // no longer match it, until AddID changes.
                    this.pictureItem = value;
                    // Raised only when the item is replaced; changes made inside the item do not
                    // raise it here.
                    OnPropertyChanged(new PropertyChangedEventArgs(nameof(PictureItem)));
                }
            }
        }
        /// <summary>
        /// Cache for PictureItem. Null means the item is not built yet. Its own Picture value is
        /// copied from this object when the item is built.
        /// </summary>
        PictureBase pictureItem;
}
}
