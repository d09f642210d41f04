/*
 * Subclasses TaskList without new members, reusing its columns, defaults and change notifications
 * under a separate type.
 */
using DORVOLIO.Models.Dto;
using DORVOLIO.Models.Entity;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using DORVOLIO.EnumsRes;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    [AutoGenerateClass(Searchable = true, Filterable = true, Sortable = true)]
    public class TaskList2 : TaskList
    {

    }
}
