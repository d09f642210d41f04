/*
 * Holds an issued token with its type, notes, completion flag and timestamps, raising
 * DataTableBase change notifications from each setter only when a value actually changes. Unlike
 * the other entities here, it carries no opt-in JSON attribute.
 */
using static DORVOLIO.Enums;
using System;
using System.ComponentModel;


namespace DORVOLIO.Models.Entity
{
    public class Tokens : DORVOLIO.Models.Dto.DataTableBase
    {
        private int ID0;
        /// <summary>
        /// A new token defaults to the 登录POS_管理员 type and is stamped with DateTime.Now at
        /// construction.
        /// </summary>
        private EnumsTokenType type0 = EnumsTokenType.登录POS_管理员;
        private string token0;
        private string description;
        private string remark;
        private bool isComplete;
        private DateTime createTime = DateTime.Now;
        /// <summary>
        /// updateTime starts null, and nothing in this class sets it; it changes only when
        /// UpdateTime is assigned.
        /// </summary>
        private DateTime? updateTime;

        /// <summary>
        /// ID is an identity column, so the database assigns it on insert.
        /// </summary>
        [FreeSql.DataAnnotations.Column(IsIdentity = true)]
        public int ID { get => ID0; set { if (ID0 == value) return; ID0 = value; OnPropertyChanged(nameof(ID)); } }
        [DisplayName("方式")]
        public EnumsTokenType Type { get => type0; set { if (type0 == value) return; type0 = value; OnPropertyChanged(nameof(Type)); } }
        /// <summary>
        /// Strings are compared by value, so assigning identical text raises no notification.
        /// </summary>
        public string Token { get => token0; set { if (token0 == value) return; token0 = value; OnPropertyChanged(nameof(Token)); } }
        [DisplayName("说明")]
        public string Description { get => description; set { if (description == value) return; description = value; OnPropertyChanged(nameof(Description)); } }
        [DisplayName("使用备注")]
        public string Remark { get => remark; set { if (remark == value) return; remark = value; OnPropertyChanged(nameof(Remark)); } }
        /// <summary>
        /// 完成
        /// </summary>
        [DisplayName("完成")]
        public bool IsComplete { get => isComplete; set { if (isComplete == value) return; isComplete = value; OnPropertyChanged(nameof(IsComplete)); } }
        /// <summary>
        /// 创建时间
        /// </summary>
        [DisplayName("创建时间")]
        public DateTime CreateTime { get => createTime; set { if (createTime == value) return; createTime = value; OnPropertyChanged(nameof(CreateTime)); } }
        /// <summary>
        /// 更新时间
        /// </summary>
        [DisplayName("更新时间")]
        public DateTime? UpdateTime { get => updateTime; set { if (updateTime == value) return; updateTime = value; OnPropertyChanged(nameof(UpdateTime)); } }
    }
}
