// Stands in for FreeSql.Aop: the event arguments of the events that the callers hook.
using System;
using System.Data.Common;
using System.Reflection;
using FreeSql.DataAnnotations;
using FreeSql.Internal.Model;

namespace FreeSql.Aop
{
    public class CommandBeforeEventArgs : EventArgs
    {
        public DbCommand Command { get; internal set; }
    }

    public class CommandAfterEventArgs : EventArgs
    {
        public DbCommand Command { get; internal set; }
        public Exception Exception { get; internal set; }
        public long ElapsedMilliseconds { get; internal set; }
    }

    public enum AuditValueType { Update, Insert, InsertOrUpdate }

    public class AuditValueEventArgs : EventArgs
    {
        public AuditValueType AuditValueType { get; internal set; }
        public ColumnInfo Column { get; internal set; }
        public PropertyInfo Property { get; internal set; }
        public object Object { get; internal set; }
        public object Value { get => _value; set { _value = value; ValueIsChanged = true; } }
        internal object _value;
        internal bool ValueIsChanged;
    }

    public class ConfigEntityEventArgs : EventArgs
    {
        public Type EntityType { get; internal set; }
        public TableAttribute ModifyResult { get; internal set; }
    }

    public class ConfigEntityPropertyEventArgs : EventArgs
    {
        public Type EntityType { get; internal set; }
        public PropertyInfo Property { get; internal set; }
        public ColumnAttribute ModifyResult { get; internal set; }
    }

    public enum CurdType { Select, Delete, Update, Insert, InsertOrUpdate }

    public class CurdBeforeEventArgs : EventArgs
    {
        public Type EntityType { get; internal set; }
        public CurdType CurdType { get; internal set; }
        public string Sql { get; internal set; }
    }

    public class CurdAfterEventArgs : CurdBeforeEventArgs
    {
        public Exception Exception { get; internal set; }
        public object ExecuteResult { get; internal set; }
        public long ElapsedMilliseconds { get; internal set; }
    }
}
