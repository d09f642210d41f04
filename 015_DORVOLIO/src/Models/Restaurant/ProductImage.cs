/*
 * Exposes a product image row as a PictureBase item built from its own ID and Picture.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using System;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 产品图片类
    /// </summary>
    public class ProductImage : PictureIDBase
    {     

        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public PictureBase PictureItem
        {
            // Built on first read and then cached without notifying: ID 7 gives PictureID "7", a
            // null ID gives "", and later ID or Picture edits do not reach it until it is set to
            // null.
            get => pictureItem ?? (pictureItem = new PictureBase { PictureID = ID.ToString(), Type = UploadPhotoType.avatar,Picture= Picture });
            set
            {
                if (Equals(pictureItem, value)) return;
                pictureItem = value;
                OnPropertyChanged(_.PictureItem);
            }
        }
        private PictureBase pictureItem;
    }
}
