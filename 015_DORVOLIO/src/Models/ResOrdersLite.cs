using DORVOLIO.Models.Dto;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models
{
    /// <summary>
    /// Order header of the restaurant (table Orders).
    /// </summary>
    public class ResOrdersLite : DataTableBase
    {
    }
}
