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
    /// Category of the restaurant products (table Categories).
    /// </summary>
    public class ResCategories : DataTableBase
    {
    }
}
