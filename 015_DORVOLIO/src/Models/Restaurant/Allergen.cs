/*
 * Adds a product link and a cached picture descriptor to an allergen record. PictureItem is built
 * on first read from the record's ID and Picture, tagged as an allergen upload, and kept until it
 * is replaced.
 */
using FreeSql.DataAnnotations;

using Newtonsoft.Json;

using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

using BootstrapBlazor.Components;

namespace DORVOLIO.Models.Restaurant
{
    public class Allergen : PictureIDBase

    {
        #region DORVOLIO

        #region 过敏原

        /// <summary>
        /// 商品标识
        /// </summary>
        [AutoGenerateColumn(Order = -1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true)]
        [DisplayName("商品标识")]
        [JsonProperty]
        public int ProductID
        {
            // Hidden, and read-only in both add and edit forms.
            get => field;
            set
            {
                if (field == value) return;
                field = value;
                OnPropertyChanged(cd.ProductID);
            }
        }
        private PictureBase? pictureItem;
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public PictureBase? PictureItem
        {
            // The item is built only once, so later changes to ID or Picture do not reach a cached
            // item. Assigning null makes the next read rebuild it from the current values.
            get => pictureItem ??= new PictureBase
            {
                PictureID = ID.ToString(),
                Type = UploadPhotoType.Allergen,
                Picture = Picture
            };
            set
            {
                if (Equals(pictureItem, value)) return;
                pictureItem = value;
                OnPropertyChanged(cd.PictureItem);
            }
        }
        #endregion

        #endregion DORVOLIO
    }
}
