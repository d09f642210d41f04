using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// 类别（店内显示）
    /// </summary>

    [Table(Name = nameof(Categories), DisableSyncStructure = true)]
    public class CategoriesLite2 : CategoriesBase
    {



    }
}
