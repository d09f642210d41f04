/*
 * Carries picture data for entity models. Picture is the one property FreeSql maps to a column.
 * The ID, upload type, URL, icon selection, delete flag and three JPG or white-background flags
 * are marked IsIgnore, so they live only in memory, and Ignore keeps them out of BootstrapBlazor's
 * generated columns. Every setter returns early when the new value equals the stored one;
 * otherwise it stores the value and calls OnPropertyChanged for that member, so assigning an
 * unchanged value raises nothing.
 */
using DORVOLIO.Models.Dto;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{

    /// <summary>
    /// 图片基础类
    /// </summary>
    public class PictureBase : DataTableBase
    {

        #region -图片-


        /// <summary>
        /// String properties here compare with StringComparison.Ordinal, so a case-only edit such
        /// as "A" to "a" notifies, while null replacing null does not.
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public string PictureID
        {
            get => pictureid;
            set
            {
                if (string.Equals(pictureid, value, StringComparison.Ordinal)) return;
                pictureid = value;
                OnPropertyChanged(_.PictureID);
            }
        }
        private string pictureid;

        /// <summary>
        /// 图片类型
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public UploadPhotoType Type
        {
            get => picturetype;
            set
            {
                // Enum values compare directly, and until assigned the field holds the enum's zero
                // value.
                if (picturetype == value) return;
                picturetype = value;
                OnPropertyChanged(_.Type);
            }
        }
        private UploadPhotoType picturetype;


        /// <summary>
        /// 图片
        /// </summary>
        [AutoGenerateColumn(Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 1)]
        [DisplayName("图片")]
        [JsonProperty]
        [Column(StringLength = -1)]
        public string Picture
        {
            // Mapped with StringLength -1, which FreeSql treats as an unbounded text column; the
            // generated column is hidden in the table and read-only in add and edit forms.
            get => picture;
            set
            {
                if (string.Equals(picture, value, StringComparison.Ordinal)) return;
                picture = value;
                OnPropertyChanged(_.Picture);
            }
        }
        private string picture;

        /// <summary>
        /// IconSelectedItem
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public IconSelectedItem IconSelectedItem
        {
            get => iconSelectedItem;
            set
            {
                // Compared with static object.Equals, which returns true when both are null or
                // when the instance's own Equals reports a match.
                if (Equals(iconSelectedItem, value)) return;
                iconSelectedItem = value;
                OnPropertyChanged(_.IconSelectedItem);
            }
        }
        private IconSelectedItem iconSelectedItem;

        /// <summary>
        /// 图片URL
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]     
        public string PictureUrl
        {
            get => pictureUrl;
            set
            {
                if (string.Equals(pictureUrl, value, StringComparison.Ordinal)) return;
                pictureUrl = value;
                OnPropertyChanged(_.PictureUrl);
            }
        }
        private string pictureUrl;

        /// <summary>
        /// 删除图片
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public bool DeletePicture
        {
            get => deletePicture;
            set
            {
                // Bool flags notify only on an actual flip, so setting true twice raises one
                // change.
                if (deletePicture == value) return;
                deletePicture = value;
                OnPropertyChanged(_.DeletePicture);
            }
        }
        private bool deletePicture;

        /// <summary>
        /// 转换为jpg
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public bool IsFormatJpg
        {
            get => isformatjpg;
            set
            {
                if (isformatjpg == value) return;
                isformatjpg = value;
                OnPropertyChanged(_.IsFormatJpg);
            }
        }
        private bool isformatjpg;

        /// <summary>
        /// 转换为jpg白底色
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public bool IsBackgroundColorWhiteWhenFormatJpg
        {
            get => isbackgroudcolorjpg;
            set
            {
                if (isbackgroudcolorjpg == value) return;
                isbackgroudcolorjpg = value;
                OnPropertyChanged(_.IsBackgroundColorWhiteWhenFormatJpg);
            }
        }
        /// <summary>
        /// Starts as true, so white is the default background for the JPG option, whereas
        /// IsFormatJpg and IsBackgroundColorWhite start as false.
        /// </summary>
        private bool isbackgroudcolorjpg = true;

        /// <summary>
        /// 转换为背景色白
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public bool IsBackgroundColorWhite
        {
            get => isbackgroudcolor;
            set
            {
                if (isbackgroudcolor == value) return;
                isbackgroudcolor = value;
                OnPropertyChanged(_.IsBackgroundColorWhite);
            }
        }
        private bool isbackgroudcolor;

        #endregion
    }
}
