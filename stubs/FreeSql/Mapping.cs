// Stands in for FreeSql's entity mapping: reads the FreeSql attributes (Table, Column, Navigate,
// JsonMap), the Aop ConfigEntity/ConfigEntityProperty events and the type handlers into one
// TableMap per entity, and hands that to linq2db as its mapping metadata.
using System;
using System.Collections;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using FreeSql.Aop;
using FreeSql.DataAnnotations;
using FreeSql.Internal;
using FreeSql.Internal.Model;
using LinqToDB.Common;
using LinqToDB.Mapping;
using ColumnAttribute = FreeSql.DataAnnotations.ColumnAttribute;
using TableAttribute = FreeSql.DataAnnotations.TableAttribute;
using LinqToDB.Metadata;
using Newtonsoft.Json;
using L2 = LinqToDB.Mapping;

namespace FreeSql
{
    internal class ColumnMap
    {
        public PropertyInfo Property;
        public string Name;
        public ColumnAttribute Attribute;
        public ColumnInfo Info;
        public bool IsPrimary, IsIdentity;
        public Type DbType;            // the CLR type stored, when it differs from the property's
        public IValueConverter Converter;
        public Type CsType => Property.PropertyType;
    }

    internal class TableMap
    {
        public Type Type;
        public string Name;
        public bool DisableSync;
        public List<ColumnMap> Columns = new List<ColumnMap>();
        public Dictionary<PropertyInfo, AssociationAttribute> Navigates = new Dictionary<PropertyInfo, AssociationAttribute>();
        public List<IndexAttribute> Indexes = new List<IndexAttribute>();
        public IEnumerable<ColumnMap> Primary => Columns.Where(c => c.IsPrimary);
        public ColumnMap Identity => Columns.FirstOrDefault(c => c.IsIdentity);

        public ColumnMap Find(string name) =>
            Columns.FirstOrDefault(c => string.Equals(c.Property.Name, name, StringComparison.OrdinalIgnoreCase))
            ?? Columns.FirstOrDefault(c => string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase));
    }

    internal class Mapper : IMetadataReader
    {
        readonly FreeSqlImpl _orm;
        readonly ConcurrentDictionary<Type, TableMap> _tables = new ConcurrentDictionary<Type, TableMap>();
        readonly string _id = Guid.NewGuid().ToString("N");

        public Mapper(FreeSqlImpl orm) { _orm = orm; }

        static readonly HashSet<Type> Scalars = new HashSet<Type>
        {
            typeof(string), typeof(bool), typeof(byte), typeof(sbyte), typeof(short), typeof(ushort), typeof(int), typeof(uint),
            typeof(long), typeof(ulong), typeof(float), typeof(double), typeof(decimal), typeof(char), typeof(DateTime),
            typeof(DateTimeOffset), typeof(TimeSpan), typeof(Guid), typeof(byte[])
        };

        internal static bool IsScalar(Type t)
        {
            t = Nullable.GetUnderlyingType(t) ?? t;
            return t.IsEnum || Scalars.Contains(t);
        }

        internal static Type ElementOf(Type t)
        {
            if (t == typeof(string) || t == typeof(byte[])) return null;
            var ie = t.IsGenericType && t.GetGenericTypeDefinition() == typeof(IEnumerable<>) ? t
                : t.GetInterfaces().FirstOrDefault(i => i.IsGenericType && i.GetGenericTypeDefinition() == typeof(IEnumerable<>));
            return ie?.GetGenericArguments()[0];
        }

        static bool IsEntity(Type t) =>
            t.IsClass && !IsScalar(t) && !typeof(IEnumerable).IsAssignableFrom(t) && t != typeof(object)
            && !(t.Namespace ?? "").StartsWith("System");

        string Convert(string name)
        {
            switch (_orm.NameConvert)
            {
                case NameConvertType.ToLower: return name.ToLowerInvariant();
                case NameConvertType.ToUpper: return name.ToUpperInvariant();
                default: return name;
            }
        }

        public TableMap Table(Type type) => _tables.GetOrAdd(type, Build);

        TableMap Build(Type type)
        {
            var ta = type.GetCustomAttributes(typeof(TableAttribute), true).OfType<TableAttribute>().FirstOrDefault();
            var modify = new TableAttribute { Name = ta?.Name, DisableSyncStructure = ta?.DisableSyncStructure ?? false };
            _orm.AopImpl.Raise(new ConfigEntityEventArgs { EntityType = type, ModifyResult = modify });
            var map = new TableMap { Type = type, Name = Convert(modify.Name ?? type.Name), DisableSync = modify.DisableSyncStructure };
            map.Indexes.AddRange(type.GetCustomAttributes(typeof(IndexAttribute), true).OfType<IndexAttribute>());
            var navs = new List<PropertyInfo>();
            foreach (var p in type.GetProperties(BindingFlags.Public | BindingFlags.Instance))
            {
                if (!p.CanRead || !p.CanWrite || p.GetIndexParameters().Length > 0) continue;
                var ca = p.GetCustomAttributes(typeof(ColumnAttribute), true).OfType<ColumnAttribute>().FirstOrDefault();
                if (ca?.IsIgnore == true) continue;
                var json = p.IsDefined(typeof(JsonMapAttribute), true);
                Utils.TypeHandlers.TryGetValue(p.PropertyType, out var handler);
                if (!IsScalar(p.PropertyType) && !json && handler == null)
                {
                    if (p.IsDefined(typeof(NavigateAttribute), true) || IsEntity(p.PropertyType) || (ElementOf(p.PropertyType) is Type el && IsEntity(el)))
                        navs.Add(p);
                    continue;
                }
                var attr = new ColumnAttribute
                {
                    Name = ca?.Name, IsIdentity = ca?.IsIdentity ?? false, IsPrimary = ca?.IsPrimary ?? false, _isNullable = ca?._isNullable,
                    StringLength = ca?.StringLength ?? 0, DbType = ca?.DbType, InsertValueSql = ca?.InsertValueSql, MapType = ca?.MapType, Position = ca?.Position ?? 0,
                    CanInsert = ca?.CanInsert ?? true, CanUpdate = ca?.CanUpdate ?? true
                };
                _orm.AopImpl.Raise(new ConfigEntityPropertyEventArgs { EntityType = type, Property = p, ModifyResult = attr });
                var col = new ColumnMap { Property = p, Name = Convert(attr.Name ?? p.Name), Attribute = attr, IsIdentity = attr.IsIdentity, IsPrimary = attr.IsPrimary };
                col.Info = new ColumnInfo { EntityType = type, CsName = p.Name, CsType = p.PropertyType, Property = p, Attribute = attr };
                if (json) { col.DbType = typeof(string); col.Converter = MakeConverter(p.PropertyType, typeof(string), v => v == null ? null : JsonConvert.SerializeObject(v), (s, t) => s == null ? null : JsonConvert.DeserializeObject((string)s, t)); }
                else if (handler != null) { col.DbType = typeof(string); col.Converter = MakeConverter(p.PropertyType, typeof(string), v => v == null ? null : handler.Serialize(v)?.ToString(), (s, t) => s == null ? null : handler.Deserialize(s)); }
                else if (attr.MapType != null && (Nullable.GetUnderlyingType(attr.MapType) ?? attr.MapType) != (Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType))
                {
                    col.DbType = attr.MapType;
                    col.Converter = MakeConverter(p.PropertyType, attr.MapType, v => ChangeType(v, attr.MapType), ChangeType);
                }
                map.Columns.Add(col);
            }
            if (!map.Columns.Any(c => c.IsPrimary))
            {
                var pk = map.Columns.FirstOrDefault(c => c.IsIdentity) ?? map.Columns.FirstOrDefault(c => string.Equals(c.Property.Name, "id", StringComparison.OrdinalIgnoreCase));
                if (pk != null) pk.IsPrimary = true;
                // an int/long key named Id with no identity declared is numbered by the database
                if (pk != null && !map.Columns.Any(c => c.IsIdentity) && (pk.CsType == typeof(int) || pk.CsType == typeof(long))) pk.IsIdentity = true;
            }
            map.Columns.Sort((a, b) => Order(a).CompareTo(Order(b)));
            _tables[type] = map;   // navigations may look back at this type
            foreach (var p in navs)
            {
                var assoc = Navigate(map, p);
                if (assoc != null) map.Navigates[p] = assoc;
            }
            return map;
        }

        static int Order(ColumnMap c) => c.Attribute.Position > 0 ? c.Attribute.Position - 10000 : c.Attribute.Position < 0 ? 10000 + c.Attribute.Position : 0;

        AssociationAttribute Navigate(TableMap map, PropertyInfo p)
        {
            var na = p.GetCustomAttributes(typeof(NavigateAttribute), true).OfType<NavigateAttribute>().FirstOrDefault();
            var element = ElementOf(p.PropertyType);
            if (element == null)
            {
                var other = Table(p.PropertyType);
                var otherKey = na?.TempPrimary ?? other.Primary.FirstOrDefault()?.Property.Name;
                var thisKey = na?.Bind ?? new[] { p.Name + otherKey, p.Name + "_" + otherKey, otherKey }.FirstOrDefault(k => k != null && map.Find(k) != null);
                if (thisKey == null || otherKey == null) return null;
                return new AssociationAttribute { ThisKey = thisKey, OtherKey = otherKey, CanBeNull = true };
            }
            var many = Table(element);
            var key = na?.TempPrimary ?? map.Primary.FirstOrDefault()?.Property.Name;
            var bind = na?.Bind ?? new[] { map.Type.Name + key, map.Type.Name + "_" + key, key }.FirstOrDefault(k => k != null && many.Find(k) != null);
            if (key == null || bind == null) return null;
            return new AssociationAttribute { ThisKey = key, OtherKey = bind, CanBeNull = true };
        }

        internal static object ChangeType(object value, Type type)
        {
            if (value == null || value is DBNull) return null;
            var t = Nullable.GetUnderlyingType(type) ?? type;
            if (t.IsInstanceOfType(value)) return value;
            if (t.IsEnum) return value is string s ? Enum.Parse(t, s) : Enum.ToObject(t, value);
            if (t == typeof(Guid)) return Guid.Parse(value.ToString());
            if (t == typeof(string)) return value.ToString();
            if (value.GetType().IsEnum) value = System.Convert.ChangeType(value, Enum.GetUnderlyingType(value.GetType()));
            return System.Convert.ChangeType(value, t, System.Globalization.CultureInfo.InvariantCulture);
        }

        static IValueConverter MakeConverter(Type model, Type provider, Func<object, object> to, Func<object, Type, object> from)
        {
            var m = typeof(Mapper).GetMethod(nameof(Converter), BindingFlags.NonPublic | BindingFlags.Static).MakeGenericMethod(model, provider);
            return (IValueConverter)m.Invoke(null, new object[] { to, from });
        }

        static IValueConverter Converter<TModel, TProvider>(Func<object, object> to, Func<object, Type, object> from) =>
            new ValueConverter<TModel, TProvider>(v => (TProvider)to(v), v => (TModel)from(v, typeof(TModel)), true);

        // linq2db's metadata: what the TableMap says, as linq2db attributes.
        public MappingAttribute[] GetAttributes(Type type)
        {
            if (!IsEntity(type) || type.IsDefined(typeof(System.Runtime.CompilerServices.CompilerGeneratedAttribute), false)) return Array.Empty<MappingAttribute>();
            return new MappingAttribute[] { new L2.TableAttribute(Table(type).Name) { IsColumnAttributeRequired = true } };
        }

        public MappingAttribute[] GetAttributes(Type type, MemberInfo memberInfo)
        {
            if (!(memberInfo is PropertyInfo p) || !IsEntity(type) || type.IsDefined(typeof(System.Runtime.CompilerServices.CompilerGeneratedAttribute), false))
                return Array.Empty<MappingAttribute>();
            var map = Table(type);
            if (map.Navigates.TryGetValue(p, out var assoc) || type.GetProperty(p.Name) is PropertyInfo tp && map.Navigates.TryGetValue(tp, out assoc))
                return new MappingAttribute[] { assoc };
            var col = map.Columns.FirstOrDefault(c => c.Property.Name == p.Name);
            if (col == null) return new MappingAttribute[] { new NotColumnAttribute() };
            var a = new L2.ColumnAttribute(col.Name)
            {
                IsPrimaryKey = col.IsPrimary, IsIdentity = col.IsIdentity, CanBeNull = col.Attribute._isNullable ?? !(col.IsPrimary || (col.CsType.IsValueType && Nullable.GetUnderlyingType(col.CsType) == null)),
            };
            if (col.IsPrimary) a.PrimaryKeyOrder = map.Columns.IndexOf(col);
            // set only when left out: an explicit value would also overrule an identity's own skip
            if (!col.Attribute.CanInsert) a.SkipOnInsert = true;
            if (!col.Attribute.CanUpdate) a.SkipOnUpdate = true;
            if (col.Attribute.DbType != null) a.DbType = col.Attribute.DbType;
            else if (col.Attribute.StringLength > 0 && (col.DbType ?? col.CsType) == typeof(string)) a.Length = col.Attribute.StringLength;
            else if (col.Attribute.StringLength < 0 || col.Converter != null && col.DbType == typeof(string)) a.DbType = _orm.TextType;
            if (col.Converter == null) return new MappingAttribute[] { a };
            return new MappingAttribute[] { a, new ValueConverterAttribute { ValueConverter = col.Converter } };
        }

        public MemberInfo[] GetDynamicColumns(Type type) => Array.Empty<MemberInfo>();
        public string GetObjectID() => _id;
    }
}
