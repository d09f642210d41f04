using DORVOLIO.Models.Dto;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Position, size and look of an element of a store map.
    /// </summary>
    public class MapElementBase : DataTableBase
    {
    }
}
