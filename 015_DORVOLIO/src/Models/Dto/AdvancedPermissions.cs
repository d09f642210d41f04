using System;
using System.Collections.Generic;
using System.ComponentModel;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    /// <summary>
    /// Advanced permissions of a config entry.
    /// </summary>
    public class AdvancedPermissions
    {
    }
}
