// Stand-in for DevExpress.XtraEditors.Controls and DevExpress.XtraEditors.Mask: the item, column and button
// collections of the editors, their enums and the Localizer, written from the calls of FACTURAprj.
using System;
using System.Collections.Generic;
using DevExpress.Data;
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { Default, NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003 }
    public enum ButtonPredefines { Ellipsis, Glyph, Close, Right, Left, Up, Down, OK, Plus, Minus, Redo, Undo, Combo, SpinUp, SpinDown, SpinRight, SpinLeft, Delete, Search, Clear }
    public enum StyleIndeterminate { Unchecked, Checked, Inactive, InactiveChecked }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
    public enum StringId { NavigatorFirstButtonHint, NavigatorPreviousButtonHint, NavigatorNextButtonHint, NavigatorLastButtonHint, NavigatorAppendButtonHint, NavigatorRemoveButtonHint, NavigatorEndEditButtonHint, NavigatorCancelEditButtonHint, NavigatorTextStringFormat, DateEditToday, DateEditClear, OK, Cancel }

    public partial class ClosedEventArgs : EventArgs { }
    public delegate void ClosedEventHandler(object sender, ClosedEventArgs e);

    // The texts the editors and navigators show; Active is replaced by a subclass to translate them.
    public partial class Localizer
    {
        static Localizer active;
        public static Localizer Active { get { return active ?? (active = new Localizer()); } set { active = value; } }
        public virtual string Language { get { return "English"; } }
        public virtual string GetLocalizedString(StringId id)
        {
            switch (id)
            {
                case StringId.NavigatorFirstButtonHint: return "First";
                case StringId.NavigatorPreviousButtonHint: return "Previous";
                case StringId.NavigatorNextButtonHint: return "Next";
                case StringId.NavigatorLastButtonHint: return "Last";
                case StringId.NavigatorAppendButtonHint: return "Append";
                case StringId.NavigatorRemoveButtonHint: return "Delete";
                case StringId.NavigatorEndEditButtonHint: return "End Edit";
                case StringId.NavigatorCancelEditButtonHint: return "Cancel Edit";
                case StringId.NavigatorTextStringFormat: return "Record {0} of {1}";
                case StringId.DateEditToday: return "Today";
                case StringId.DateEditClear: return "Clear";
                case StringId.OK: return "OK";
                default: return "Cancel";
            }
        }
    }

    public partial class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Ellipsis) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        public ButtonPredefines Kind { get; set; }
    }
    public partial class EditorButtonCollection : List<EditorButton> { }

    public partial class ComboBoxItemCollection : List<object>
    {
        public new int Add(object item) { base.Add(item); return Count - 1; }
    }

    public partial class LookUpColumnInfo
    {
        public LookUpColumnInfo(string fieldName, string caption) : this(fieldName, caption, 20, FormatType.None, "", true, HorzAlignment.Default) { }
        public LookUpColumnInfo(string fieldName, string caption, int width, FormatType formatType, string formatString, bool visible, HorzAlignment alignment)
            : this(fieldName, caption, width, formatType, formatString, visible, alignment, ColumnSortOrder.None) { }
        public LookUpColumnInfo(string fieldName, string caption, int width, FormatType formatType, string formatString, bool visible, HorzAlignment alignment, ColumnSortOrder sortOrder)
        {
            FieldName = fieldName; Caption = caption; Width = width; Visible = visible; Alignment = alignment; SortOrder = sortOrder;
            FormatInfo.FormatType = formatType; FormatInfo.FormatString = formatString;
        }
        public string FieldName { get; set; }
        public string Caption { get; set; }
        public int Width { get; set; }
        public bool Visible { get; set; }
        public HorzAlignment Alignment { get; set; }
        public ColumnSortOrder SortOrder { get; set; }
        public FormatInfo FormatInfo { get; } = new FormatInfo();
    }
    public partial class LookUpColumnInfoCollection : List<LookUpColumnInfo> { }

    public partial class RadioGroupItem
    {
        public RadioGroupItem() { }
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public object Value { get; set; }
        public string Description { get; set; }
    }
    public partial class RadioGroupItemCollection : List<RadioGroupItem>
    {
        /// <summary>
        /// Only Add and AddRange raise Changed in this stub; Remove, Insert, Clear and setting an
        /// item by index raise nothing, unlike DevExpress, whose item collection reports every
        /// change to its owner.
        /// </summary>
        internal event EventHandler Changed;
        public new void AddRange(IEnumerable<RadioGroupItem> items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
        public new void Add(RadioGroupItem item) { base.Add(item); Changed?.Invoke(this, EventArgs.Empty); }
    }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom }
    public partial class MaskProperties
    {
        public MaskType MaskType { get; set; }
        public string EditMask { get; set; } = "";
        public bool UseMaskAsDisplayFormat { get; set; }
    }
}
