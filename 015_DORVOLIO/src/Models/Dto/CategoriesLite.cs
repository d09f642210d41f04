/*
 * A lighter view of the Categories table for in-store display, mapped by FreeSql with table
 * structure sync turned off, which adds image, seller and supplier IDs, a JSON-mapped fjson column
 * and a link to the parent category. Each setter returns early when the value is unchanged;
 * otherwise it stores the value and raises a change notification. PIC and Synced are serialized to
 * JSON but are not database columns. CategoryParentName is read through the CategoriesParents
 * navigation, so it is null until that navigation is loaded.
 */
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 类别（店内显示）
    /// </summary>

    [Table(Name = nameof(Categories), DisableSyncStructure = true)]
    public partial class CategoriesLite : CategoriesBase
    {



        private string pic;
        private bool synced;
        private int? sellerID;
        /// <summary>
        /// Backing field for fjson. It stays null until the getter or setter fills it.
        /// </summary>
        private CategoriesFjson _fJson;
        /// <summary>
        /// Foreign key that the CategoriesParents navigation joins on.
        /// </summary>
        private int categoryParentID;
        private CategoriesParents categoriesParents;

        /// <summary>
        /// 图片名称
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        public string PIC { get => pic; set { if (string.Equals(pic, value)) return; SetProperty(ref pic, value); } }


        /// <summary>
        /// Synced
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        public bool Synced { get => synced; set { if (synced == value) return; synced = value; OnPropertyChanged(cd.Synced); } }

        /// <summary>
        /// SellerID 
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [DisplayName("店铺ID")]
        public int? SellerID { get => sellerID; set { if (sellerID == value) return; sellerID = value; OnPropertyChanged(cd.SellerID); } }

        /// <summary>
        /// fjson
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonMap]
        [JsonProperty]
        [Column(StringLength = -2)]
        public CategoriesFjson fjson
        {
            // Lazily creates and caches an empty CategoriesFjson on first read, so callers can
            // reach its members without a null check. The catch branch returns a fresh instance
            // without caching it.
            get
            {
                try
                {
                    _fJson = _fJson ?? new CategoriesFjson();
                    return _fJson;
                }
                catch (Exception)
                {
                    return new CategoriesFjson();
                }
            }
            // A null value is replaced with an empty instance, so fjson never reads back as null.
            // Assigning null still counts as a change, unless the current value equals null.
            set { if (Equals(_fJson, value)) return; _fJson = value ?? new CategoriesFjson(); OnPropertyChanged(cd.fjson); }
        }

        /// <summary>
        /// SupplierID 
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [DisplayName("供应商ID")]
        public int? SupplierID { get => _SupplierID ?? 1; set { if (_SupplierID == value) return; _SupplierID = value; OnPropertyChanged(cd.SupplierID); } }
        /// <summary>
        /// Starts at 1, and the getter also maps null to 1. After SupplierID = null the field holds
        /// null, but SupplierID still reads 1.
        /// </summary>
        private int? _SupplierID = 1;

        /// <summary>
        /// 顶级分类ID
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [JsonProperty]
        [DisplayName("顶级分类ID")]
        public int CategoryParentID { get => categoryParentID; set { if (categoryParentID == value) return; categoryParentID = value; OnPropertyChanged(cd.CategoryParentID); } }


        /// <summary>
        /// 顶级分类
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [JsonProperty]
        [Column(IsIgnore = true)]
        [DisplayName("顶级分类")]
        public string CategoryParentName => CategoriesParents?.CategoryParentName;



        ///<summary>
        ///顶级分类
        ///</summary>
        [AutoGenerateColumn(Ignore = true)]
        [Navigate(nameof(CategoryParentID))]
        public virtual CategoriesParents CategoriesParents { get => categoriesParents; set { if (Equals(categoriesParents, value)) return; categoriesParents = value; OnPropertyChanged(nameof(CategoryParentName)); OnPropertyChanged(cd.CategoriesParents); } }


    }
}
