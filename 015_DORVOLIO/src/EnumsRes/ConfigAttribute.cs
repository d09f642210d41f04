/*
 * Attribute that tags a member with a configuration group name, an optional subgroup name and a
 * key type; the three constructors fill in progressively more of these.
 */
using System;
namespace DORVOLIO.EnumsRes
{
    /// <summary>
    /// 配置文件属性
    /// </summary>
    public class ConfigAttribute : Attribute
    {
        /// <summary>
        /// Stays Text unless the three-argument constructor sets it; the private setter fixes it
        /// once the attribute is built.
        /// </summary>
        public KeyType KeyType { get; private set; } = KeyType.Text;

        public ConfigAttribute(string groupName)
        {
            this.GroupName = groupName;
        }

        public ConfigAttribute(string groupName, string subGroupName)
        {
            this.GroupName = groupName;
            this.SubGroupName = subGroupName;
        }

        public ConfigAttribute(string groupName, string subGroupName, KeyType keyType)
        {
            this.GroupName = groupName;
            this.SubGroupName = subGroupName;
            this.KeyType = keyType;
        }


        public string GroupName { get; }

        public string SubGroupName { get; }
    }

}
