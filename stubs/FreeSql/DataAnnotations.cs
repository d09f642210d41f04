// Stands in for FreeSql.DataAnnotations: the mapping attributes that the entities carry. They are
// read by Mapping.cs into linq2db's mapping.
using System;

namespace FreeSql.DataAnnotations
{
    [AttributeUsage(AttributeTargets.Class | AttributeTargets.Struct)]
    public class TableAttribute : Attribute
    {
        public string Name { get; set; }
        /// <summary>CodeFirst leaves the table of such an entity as it is.</summary>
        public bool DisableSyncStructure { get; set; }
    }

    [AttributeUsage(AttributeTargets.Property | AttributeTargets.Field)]
    public class ColumnAttribute : Attribute
    {
        public string Name { get; set; }
        public bool IsIdentity { get; set; }
        public bool IsPrimary { get; set; }
        public bool IsNullable { get => _isNullable ?? false; set => _isNullable = value; }
        internal bool? _isNullable;
        public bool IsIgnore { get; set; }
        /// <summary>False for a column the database computes: inserts (updates) leave it out.</summary>
        public bool CanInsert { get; set; } = true;
        public bool CanUpdate { get; set; } = true;
        /// <summary>Length of a string column; -1 or -2 for an unbounded one.</summary>
        public int StringLength { get; set; }
        public string DbType { get; set; }
        public string InsertValueSql { get; set; }
        /// <summary>The type stored in the database in place of the property's type.</summary>
        public Type MapType { get; set; }
        public int Position { get; set; }
    }

    /// <summary>A navigation: bind names the key property (on this entity for a reference, on the
    /// other entity for a list); TempPrimary names the other side's key in place of its primary.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public class NavigateAttribute : Attribute
    {
        public NavigateAttribute(string bind) { Bind = bind; }
        public string Bind { get; set; }
        public string TempPrimary { get; set; }
    }

    [AttributeUsage(AttributeTargets.Class, AllowMultiple = true)]
    public class IndexAttribute : Attribute
    {
        public IndexAttribute(string name, string fields, bool isUnique = false) { Name = name; Fields = fields; IsUnique = isUnique; }
        public string Name { get; set; }
        /// <summary>Comma separated property names, each optionally followed by DESC.</summary>
        public string Fields { get; set; }
        public bool IsUnique { get; set; }
    }

    /// <summary>Stores the property as JSON text (Extensions.JsonMap; active after UseJsonMap()).</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public class JsonMapAttribute : Attribute { }
}
