using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Dto
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class BarcodePrintDto
    {
    }
}
