// Stand-in for BootstrapBlazor.Components (the Blazor UI library, not to be had for net48): the table/editor
// attributes the models carry, their enums, SelectedItem, and the component types the models name by typeof.
// The attributes only carry their values; no Blazor table or editor reads them in this program.
using System;

namespace BootstrapBlazor.Components
{
    /// <summary>Stands in for BootstrapBlazor's AutoGenerateClassAttribute: table options for a model class.</summary>
    [AttributeUsage(AttributeTargets.Class, AllowMultiple = false, Inherited = true)]
    public class AutoGenerateClassAttribute : Attribute
    {
        public bool Searchable { get; set; }
        public bool Sortable { get; set; }
        public bool Filterable { get; set; }
        public bool TextWrap { get; set; }
        public bool ShowTips { get; set; }
    }

    /// <summary>Stands in for BootstrapBlazor's AutoGenerateColumnAttribute: how a property shows as a column.</summary>
    [AttributeUsage(AttributeTargets.Property | AttributeTargets.Field, AllowMultiple = false, Inherited = true)]
    public class AutoGenerateColumnAttribute : Attribute
    {
        public string FormatString { get; set; }
        public Alignment Align { get; set; }
        public bool Visible { get; set; } = true;
        public bool Ignore { get; set; }
        public bool Readonly { get; set; }
        public bool TextWrap { get; set; }
        public bool TextEllipsis { get; set; }
        public bool ShowTips { get; set; }
        public bool IsPopover { get; set; }
        public bool Sortable { get; set; }
        public bool Filterable { get; set; }
        public bool DefaultSort { get; set; }
        public SortOrder DefaultSortOrder { get; set; }
        public bool ShowSearchWhenSelect { get; set; }
        public bool IsReadonlyWhenAdd { get; set; }
        public bool IsReadonlyWhenEdit { get; set; }
        public bool IsVisibleWhenAdd { get; set; } = true;
        public bool IsVisibleWhenEdit { get; set; } = true;
        public int Width { get; set; }
        public int Order { get; set; }
        public int GroupOrder { get; set; }
        public string GroupName { get; set; }
        public string Step { get; set; }
        public string LookupServiceKey { get; set; }
        public BreakPoint ShownWithBreakPoint { get; set; }
        public Type ComponentType { get; set; }
    }

    public enum Alignment { None, Left, Center, Right }

    public enum SortOrder { Unset, Asc, Desc }

    public enum BreakPoint { None, Large, ExtraLarge, ExtraLargeDevice }

    /// <summary>Stands in for BootstrapBlazor's SelectedItem: one choice of a list, shown by Text, chosen by Value.</summary>
    public class SelectedItem
    {
        public SelectedItem() { }

        public SelectedItem(string value, string text)
        {
            Value = value;
            Text = text;
        }

        /// <summary>The callers' third argument: the object the choice stands for (an enum value).</summary>
        public SelectedItem(string value, string text, object tag) : this(value, text)
        {
            Tag = tag;
        }

        public string Value { get; set; } = "";
        public string Text { get; set; } = "";
        public object Tag { get; set; }

        public override string ToString() => Text;
    }

    /// <summary>Named by the models as a column's editor (typeof only).</summary>
    public class Textarea { }

    /// <summary>Named by the models as a column's editor (typeof only).</summary>
    public class ColorPicker { }

    /// <summary>Named by the models as a column's editor (typeof only).</summary>
    public class BootstrapPassword { }
}
