using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace cyveliav6
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class Client
    {
    }
}
