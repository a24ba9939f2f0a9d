// Stand-in for DevExpress.XtraEditors.Repository: the settings objects behind each editor's Properties and the
// in-place editors of grid columns (display text, lookup of keys, check values), written from the calls of FACTURAprj.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository
{
    public partial class RepositoryItem : Component, ISupportInitialize
    {
        bool readOnly;
        public event EventHandler EditValueChanged;
        internal event EventHandler PropertiesChanged;
        public void RaiseEditValueChanged(EventArgs e) { EditValueChanged?.Invoke(this, e); }
        protected void OnPropertiesChanged() { PropertiesChanged?.Invoke(this, EventArgs.Empty); }
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; OnPropertiesChanged(); } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public bool AllowFocused { get; set; } = true;
        public bool AutoHeight { get; set; } = true;
        public BorderStyles BorderStyle { get; set; }
        public string Name { get; set; }
        public virtual string GetDisplayText(object editValue) { return DisplayFormat.Format(editValue); }
        // Text shown while the editor has the focus.
        public virtual string GetEditText(object editValue)
        {
            if (editValue == null || editValue is DBNull) return "";
            if (EditFormat.FormatType != FormatType.None) return EditFormat.Format(editValue);
            return editValue is DateTime ? ((DateTime)editValue).ToString("d") : Convert.ToString(editValue, CultureInfo.CurrentCulture);
        }
        /// <summary>
        /// BeginInit does nothing in this stub, so each setter that calls OnPropertiesChanged fires
        /// PropertiesChanged at once, even between BeginInit and EndInit. DevExpress holds change
        /// notifications until EndInit.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { OnPropertiesChanged(); }

        // Equality of edit values across numeric types (a database Int64 against a designer's Short or Boolean).
        internal static bool SameValue(object a, object b)
        {
            if (a is DBNull) a = null;
            if (b is DBNull) b = null;
            if (a == null || b == null) return a == null && b == null;
            if (a.Equals(b)) return true;
            if (a is string || b is string || !(a is IConvertible) || !(b is IConvertible) || a is DateTime || b is DateTime) return string.Equals(a.ToString(), b.ToString());
            try { return Convert.ToDecimal(a) == Convert.ToDecimal(b); } catch { return false; }
        }
    }

    public partial class RepositoryItemCollection : List<RepositoryItem> { }

    public partial class RepositoryItemTextEdit : RepositoryItem
    {
        int maxLength; CharacterCasing casing;
        public DefaultBoolean AllowNullInput { get; set; } = DefaultBoolean.Default;
        public CharacterCasing CharacterCasing { get { return casing; } set { casing = value; OnPropertiesChanged(); } }
        public int MaxLength { get { return maxLength; } set { maxLength = value; OnPropertiesChanged(); } }
        public MaskProperties Mask { get; } = new MaskProperties();
        public string NullText { get; set; } = "";
        public bool ValidateOnEnterKey { get; set; }
        public override string GetDisplayText(object editValue)
        {
            if (editValue == null || editValue is DBNull) return NullText;
            if (Mask.UseMaskAsDisplayFormat && Mask.MaskType != MaskType.None && !string.IsNullOrEmpty(Mask.EditMask) && editValue is IFormattable)
            {
                // A numeric "P" mask shows the value as it is with the percent sign; only "p" multiplies it by 100 (.NET's P always does).
                var v = Mask.MaskType == MaskType.Numeric && Mask.EditMask[0] == 'P' ? Convert.ToDecimal(editValue) / 100 : editValue;
                return ((IFormattable)v).ToString(Mask.EditMask, CultureInfo.CurrentCulture);
            }
            return base.GetDisplayText(editValue);
        }
    }

    public partial class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public ScrollBars ScrollBars { get; set; } = ScrollBars.Vertical;
    }

    public partial class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        TextEditStyles style;
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get { return style; } set { style = value; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemHyperLinkEdit : RepositoryItemButtonEdit
    {
        public string Caption { get; set; }
    }

    public partial class RepositoryItemPopupBase : RepositoryItemButtonEdit { }

    public partial class RepositoryItemCalcEdit : RepositoryItemPopupBase { }

    public partial class RepositoryItemTimeEdit : RepositoryItemButtonEdit { }

    public partial class RepositoryItemDateEdit : RepositoryItemPopupBase
    {
        public RepositoryItemDateEdit() { DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "d"; }
        public DefaultBoolean CalendarTimeEditing { get; set; }
        public RepositoryItemTimeEdit CalendarTimeProperties { get; } = new RepositoryItemTimeEdit();
        public bool ShowToday { get; set; } = true;
    }

    public partial class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
    }

    public partial class RepositoryItemSpinEdit : RepositoryItemButtonEdit
    {
        public RepositoryItemSpinEdit() { Mask.MaskType = MaskType.Numeric; }   // a spin editor's mask is numeric
        public decimal Increment { get; set; } = 1;
        public bool IsFloatValue { get; set; } = true;
        public decimal MaxValue { get; set; }
        public decimal MinValue { get; set; }
    }

    public partial class RepositoryItemCheckEdit : RepositoryItem
    {
        public string Caption { get; set; } = "Check";
        public StyleIndeterminate NullStyle { get; set; }
        public object ValueChecked { get; set; } = true;
        public object ValueUnchecked { get; set; } = false;
        public object ValueGrayed { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public CheckState GetCheckState(object v)
        {
            if (SameValue(v, ValueChecked)) return CheckState.Checked;
            if (SameValue(v, ValueUnchecked)) return CheckState.Unchecked;
            if (v == null || v is DBNull) return NullStyle == StyleIndeterminate.Unchecked ? CheckState.Unchecked : NullStyle == StyleIndeterminate.Checked ? CheckState.Checked : CheckState.Indeterminate;
            if (SameValue(v, ValueGrayed)) return CheckState.Indeterminate;
            return CheckState.Indeterminate;
        }
        public object GetValue(CheckState s) { return s == CheckState.Checked ? ValueChecked : s == CheckState.Unchecked ? ValueUnchecked : ValueGrayed; }
        public override string GetDisplayText(object editValue) { return GetCheckState(editValue).ToString(); }
    }

    public partial class RepositoryItemRadioGroup : RepositoryItem
    {
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int GetIndex(object value) { return Items.FindIndex(i => SameValue(i.Value, value)); }
        public override string GetDisplayText(object editValue) { int i = GetIndex(editValue); return i < 0 ? "" : Items[i].Description; }
    }

    public partial class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        object dataSource;
        public object DataSource { get { return dataSource; } set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get; set; } = "";
        public string ValueMember { get; set; } = "";
        public int DropDownRows { get; set; } = 7;

        // The rows of the data source (DataRowViews of a BindingSource, DataView or DataTable).
        public IList GetRows()
        {
            var ds = dataSource;
            if (ds is DataTable) return ((DataTable)ds).DefaultView;
            if (ds is DataSet) return ((DataSet)ds).Tables.Count > 0 ? ((DataSet)ds).Tables[0].DefaultView : null;
            if (ds is IListSource) return ((IListSource)ds).GetList();
            return ds as IList;
        }
        internal static object Field(object row, string member)
        {
            if (row == null || string.IsNullOrEmpty(member)) return row;
            var p = TypeDescriptor.GetProperties(row).Find(member, true);
            return p?.GetValue(row);
        }
        public int GetIndexByKeyValue(object key)
        {
            var rows = GetRows();
            if (rows == null || key == null || key is DBNull) return -1;
            for (int i = 0; i < rows.Count; i++) if (SameValue(Field(rows[i], ValueMember), key)) return i;
            return -1;
        }
        public object GetDataSourceRowByKeyValue(object keyValue)
        {
            int i = GetIndexByKeyValue(keyValue);
            return i < 0 ? null : GetRows()[i];
        }
        public object GetKeyValueByDisplayText(string displayText)
        {
            var rows = GetRows();
            if (rows != null)
                foreach (var r in rows) if (string.Equals(Convert.ToString(Field(r, DisplayMember)), displayText)) return Field(r, ValueMember);
            return null;
        }
        public override string GetDisplayText(object editValue)
        {
            var row = GetDataSourceRowByKeyValue(editValue);
            return row == null ? (editValue == null || editValue is DBNull ? NullText : "") : Convert.ToString(Field(row, DisplayMember));
        }
    }

    public partial class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase
    {
        public LookUpColumnInfoCollection Columns { get; } = new LookUpColumnInfoCollection();
        public bool ShowHeader { get; set; } = true;
    }

    public partial class RepositoryItemGridLookUpEdit : RepositoryItemLookUpEditBase { }
}
