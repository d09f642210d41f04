using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// 元素
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)]
    public class MapElement : MapElementBase
    {
        /// <summary>
        /// Each backing field is written only inside its property's setter, which keeps
        /// notification consistent; assigning a field directly would skip OnPropertyChanged.
        /// </summary>
        private int elementID;
        private string name;
        private string picture;
        private string url;
        /// <summary>
        /// Backs DeletePicture, which the generated table and the database mapping both ignore and
        /// which has no JsonProperty, so the flag exists only in memory.
        /// </summary>
        private bool deletePicture;
        private bool noRepeat;

        public MapElement() { }

        public MapElement(string name, string color)
        {
            Name = name;
            Color = color;
        }

        public MapElement(string name, string color, string url)
        {
            Name = name;
            Color = color;
            Url = url;
        }

        public MapElement(string name, string color, string url, bool noRepeat)
        {
            Name = name;
            Color = color;
            Url = url;
            NoRepeat = noRepeat;
        }

        /// <summary>
        /// Layer defaults to 1 when omitted; Color, Width, Height and Layer are members inherited
        /// from MapElementBase.
        /// </summary>
        public MapElement(string name, string color, string url, bool noRepeat, double width, double height, int layer = 1)
        {
            Name = name;
            Color = color;
            Url = url;
            NoRepeat = noRepeat;
            Width = width;
            Height = height;
            Layer = layer;
        }

        /// <summary>
        /// Database identity key, hidden and read-only in the generated table. Because
        /// serialization is opt-in, this and Picture are the only members of this class that
        /// Newtonsoft writes, so Name, Url and NoRepeat are left out of its JSON.
        /// </summary>
        [AutoGenerateColumn(Order = 1, Visible = false, IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true,
            IsVisibleWhenAdd = false)]
        [JsonProperty]
        [Column(IsIdentity = true)]
        public int ElementID { get => elementID; set { if (elementID == value) return; elementID = value; OnPropertyChanged(); } }

        /// <summary>
        /// 名称
        /// </summary>
        [AutoGenerateColumn(Order = 2)]
        [DisplayName("名称")]
        public string Name { get => name; set { if (name == value) return; name = value; OnPropertyChanged(); } }

        /// <summary>
        /// 自定义图片
        /// </summary>
        [AutoGenerateColumn(IsReadonlyWhenAdd = true, IsReadonlyWhenEdit = true, Order = 3)]
        [JsonProperty]
        [DisplayName("图片")]
        [Column(StringLength = -1)]
        public string Picture { get => picture; set { if (picture == value) return; picture = value; OnPropertyChanged(); } }

        /// <summary>
        /// 默认图片
        /// </summary>
        [AutoGenerateColumn(Visible = false)]
        [DisplayName("默认图片")]
        public string? Url { get => url; set { if (url == value) return; url = value; OnPropertyChanged(); } }

        /// <summary>
        /// 是否删除
        /// </summary>
        [AutoGenerateColumn(Ignore = true)]
        [Column(IsIgnore = true)]
        public bool DeletePicture { get => deletePicture; set { if (deletePicture == value) return; deletePicture = value; OnPropertyChanged(); } }

        /// <summary>
        /// 拉伸铺满
        /// </summary>
        [DisplayName("拉伸铺满")]
        public bool NoRepeat { get => noRepeat; set { if (noRepeat == value) return; noRepeat = value; OnPropertyChanged(); } }
    }
}
