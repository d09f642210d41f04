using System;
using System.Collections.Generic;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DORVOLIO.Models.Entity
{
    [JsonObject(MemberSerialization.OptIn)]
    public partial class MemberVoucherPlot
    {
        [JsonProperty, Column(IsIdentity = true, IsPrimary = true)]
        public int ID { get; set; }
        [JsonProperty]
        public int ValueThresholdMonthly { get; set; }
        [JsonProperty]
        public bool BirthdayVouchers { get; set; }
        [JsonProperty]
        public int MembersDay { get; set; }
        [JsonProperty]
        public int ValueThresholdAnnual { get; set; }
        [JsonProperty]
        public int MembersDayoffValue { get; set; }
        [JsonProperty]
        public int MembersPrivilegeCardUptoAmount { get; set; }
        [JsonProperty]
        public int MembersPrivilegeCardValue { get; set; }
        [JsonProperty]
        public int MembersDayUptoAmount { get; set; }
        [JsonProperty]
        public Enums.会员日活动方式 MembersDayType { get; set; }
    }
}
