// Stand-in for the DevExpress.XtraEditors controls (text, memo, date, spin, calc, combo, lookup, check and radio
// editors, labels, buttons, panels, style controller), built on WinForms controls from the calls of FACTURAprj.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraBars;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    /// <summary>
    /// Editors that wrap WinForms controls around a shared value model. BaseEdit keeps EditValue
    /// and a RepositoryItem from CreateProperties; each editor pushes that value into its inner
    /// control in UpdateDisplay and takes user input back through SetUserValue, whose fromUser flag
    /// keeps a typed value from being redrawn over. A changed EditValue is written into a bound
    /// EditValue field as it changes, and raised as EditValueChanged on both the editor and its
    /// Properties. Popup editors build a fresh control on each ShowPopup, host it in a
    /// ToolStripDropDown and close it after a pick; labels, buttons and panels take their colours
    /// from an AppearanceObject.
    /// </summary>
    public enum ImageLocation { Default, TopCenter, TopLeft, TopRight, MiddleCenter, MiddleLeft, MiddleRight, BottomCenter, BottomLeft, BottomRight }
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public interface IStyleController { AppearanceObject Appearance { get; } }
    public interface IDXDropDownControl { void Show(Control owner, Point location); }

    public partial class BaseControl : Control
    {
        /// <summary>
        /// StyleController is only stored; editors here never read its appearances, whereas
        /// DevExpress editors take their look from the assigned StyleController.
        /// </summary>
        public IStyleController StyleController { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        // Mono disables a form's controls around every modal dialog and raises EnabledChanged on each; .NET does not.
        bool enabledShown = true;
        public new event EventHandler EnabledChanged;
        protected override void OnEnabledChanged(EventArgs e)
        {
            base.OnEnabledChanged(e);
            var f = FindForm();
            if ((f == null || f.Enabled) && Enabled != enabledShown) { enabledShown = Enabled; EnabledChanged?.Invoke(this, e); }
        }
    }

    public partial class BaseStyleControl : BaseControl
    {
        public BaseStyleControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public BorderStyles BorderStyle { get; set; }
    }

    public abstract partial class BaseEdit : BaseControl
    {
        object editValue, shownRow;
        readonly RepositoryItem properties;
        protected bool fromUser, updating;
        public event EventHandler EditValueChanged;

        protected BaseEdit()
        {
            properties = CreateProperties();
            properties.PropertiesChanged += (s, e) => OnPropertiesChanged();
            properties.Appearance.Changed += (s, e) => properties.Appearance.ApplyTo(this);
            Size = new Size(100, 20);
            DataBindings.CollectionChanged += (s, e) => { var b = e.Element as Binding; if (b != null && e.Action == CollectionChangeAction.Add) b.Format += (o, a) => shownRow = RowOf(b.BindingManagerBase.Current); };
        }
        static object RowOf(object item) { return (item as DataRowView)?.Row ?? item; }
        protected abstract RepositoryItem CreateProperties();
        public RepositoryItem Properties { get { return properties; } }
        public bool ReadOnly { get { return properties.ReadOnly; } set { properties.ReadOnly = value; } }

        [Bindable(true)]
        public virtual object EditValue
        {
            get { return editValue; }
            set
            {
                bool same = Equals(editValue, value);
                editValue = value;
                if (same) return;
                if (!fromUser) UpdateDisplay();
                WriteBindings();
                OnEditValueChanged(EventArgs.Empty);
            }
        }
        protected virtual void OnEditValueChanged(EventArgs e)
        {
            EditValueChanged?.Invoke(this, e);
            properties.RaiseEditValueChanged(e);
        }
        protected void SetUserValue(object value)
        {
            if (properties.ReadOnly) { UpdateDisplay(); return; }
            fromUser = true;
            try { EditValue = value; } finally { fromUser = false; }
        }
        // Writes a changed EditValue into the bound field at once (Mono's CurrencyManager.EndCurrentEdit reads no control).
        // A value the program sets before the binding has brought in the current row (shownRow, from its Format) is left
        // out: that push replaces it, as on .NET.
        void WriteBindings()
        {
            foreach (Binding b in DataBindings)
            {
                var bm = b.BindingManagerBase;
                if (b.PropertyName != "EditValue" || b.DataSourceUpdateMode == DataSourceUpdateMode.Never || bm == null || bm.Position < 0 || bm.Position >= bm.Count) continue;
                if (!fromUser && shownRow != null && shownRow != RowOf(bm.Current)) continue;
                var p = TypeDescriptor.GetProperties(bm.Current).Find(b.BindingMemberInfo.BindingField, true);
                if (p != null && !RepositoryItem.SameValue(p.GetValue(bm.Current), editValue)) try { b.WriteValue(); } catch (Exception) { }
            }
        }
        // Bound to an empty list, .NET's Binding gives an Object property DBNull (Mono's gives nothing).
        protected override void OnBindingContextChanged(EventArgs e)
        {
            base.OnBindingContextChanged(e);
            foreach (Binding b in DataBindings)
                if (b.PropertyName == "EditValue" && b.BindingManagerBase != null && b.BindingManagerBase.Count == 0 && editValue == null) EditValue = DBNull.Value;
        }
        protected virtual void OnPropertiesChanged() { UpdateDisplay(); }
        protected internal virtual void UpdateDisplay() { Invalidate(); }
        public override string Text
        {
            get { return properties == null ? base.Text : properties.GetDisplayText(editValue); }
            set { if (properties == null) base.Text = value; else EditValue = ParseText(value); }
        }
        protected virtual object ParseText(string text) { return text; }
        protected Control Inner { get; set; }
        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); if (Inner != null && Inner.CanFocus) Inner.Focus(); }
        protected void Hook(Control c)
        {
            Inner = c;
            c.KeyDown += (s, e) => OnKeyDown(e);
            c.MouseUp += (s, e) => OnMouseUp(e);
        }
    }

    public partial class TextEdit : BaseEdit
    {
        protected internal readonly TextBox Box;
        public TextEdit()
        {
            Box = new TextBox { Dock = DockStyle.Fill, BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle };
            Controls.Add(Box);
            Hook(Box);
            Box.TextChanged += (s, e) => { if (!updating) SetUserValue(ParseText(Box.Text)); };
            Box.Enter += (s, e) => { if (!TextEditable) return; updating = true; Box.Text = Properties.GetEditText(EditValue); updating = false; };
            Box.LostFocus += (s, e) => UpdateDisplay();
            Height = Box.PreferredHeight;
            UpdateDisplay();
        }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemTextEdit(); }
        public new RepositoryItemTextEdit Properties { get { return (RepositoryItemTextEdit)base.Properties; } }
        protected virtual bool TextEditable { get { return true; } }
        protected internal override void UpdateDisplay()
        {
            if (Box == null) return;
            updating = true;
            try
            {
                var p = Properties;
                Box.ReadOnly = p.ReadOnly || !TextEditable;
                Box.BackColor = p.ReadOnly ? SystemColors.Control : SystemColors.Window;
                Box.MaxLength = p.MaxLength > 0 ? p.MaxLength : 32767;
                Box.CharacterCasing = p.CharacterCasing;
                bool editing = Box.Focused && TextEditable;
                // While typing, a value that is what the box already says leaves the box as it is.
                if (editing && RepositoryItem.SameValue(ParseText(Box.Text), EditValue)) return;
                var t = editing ? p.GetEditText(EditValue) : p.GetDisplayText(EditValue);
                if (Box.Text != t) Box.Text = t;
            }
            finally { updating = false; }
        }
        public override string Text
        {
            get { return Box != null && Box.Focused && TextEditable ? Box.Text : base.Text; }
            set { base.Text = value; }
        }
        static bool IsNumber(object v) { return v is decimal || v is double || v is float || v is int || v is long || v is short || v is byte; }
        // Turns typed text into an edit value of the type the editor holds (date, number or text).
        protected override object ParseText(string text)
        {
            var old = EditValue;
            var m = Properties.Mask.MaskType;
            bool isDate = m == MaskType.DateTime || m == MaskType.DateTimeAdvancingCaret || old is DateTime;
            if (text == "" && (isDate || IsNumber(old) || old == null || old is DBNull)) return null;
            if (isDate) { DateTime d; return DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, out d) ? d : old; }
            if (IsNumber(old) || m == MaskType.Numeric) return ParseNumber(text, old);
            return text;
        }
        protected static object ParseNumber(string text, object old)
        {
            decimal d;
            var t = text.Replace(CultureInfo.CurrentCulture.NumberFormat.PercentSymbol, "").Trim();
            if (!decimal.TryParse(t, NumberStyles.Any, CultureInfo.CurrentCulture, out d)) return old;
            if (text.Contains(CultureInfo.CurrentCulture.NumberFormat.PercentSymbol)) d /= 100;
            try { return IsNumber(old) ? Convert.ChangeType(d, old.GetType()) : d; } catch { return d; }
        }
    }

    public partial class MemoEdit : TextEdit
    {
        public MemoEdit() { Box.Multiline = true; Box.AcceptsReturn = true; Box.ScrollBars = ScrollBars.Vertical; }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemMemoEdit(); }
        public new RepositoryItemMemoEdit Properties { get { return (RepositoryItemMemoEdit)base.Properties; } }
        protected internal override void UpdateDisplay() { base.UpdateDisplay(); if (Box != null) Box.ScrollBars = Properties.ScrollBars; }
    }

    public partial class ButtonEdit : TextEdit
    {
        protected override RepositoryItem CreateProperties() { return new RepositoryItemButtonEdit(); }
        public new RepositoryItemButtonEdit Properties { get { return (RepositoryItemButtonEdit)base.Properties; } }
        protected override bool TextEditable { get { return Properties.TextEditStyle == TextEditStyles.Standard; } }
    }

    // A link: after Click it opens the link held in EditValue.
    public partial class HyperLinkEdit : ButtonEdit
    {
        public HyperLinkEdit() { Box.ForeColor = Color.Blue; Box.Font = new Font(Box.Font, FontStyle.Underline); Box.Cursor = Cursors.Hand; Box.ReadOnly = true; Box.Click += (s, e) => OnClick(e); }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemHyperLinkEdit(); }
        public new RepositoryItemHyperLinkEdit Properties { get { return (RepositoryItemHyperLinkEdit)base.Properties; } }
        protected override bool TextEditable { get { return false; } }
        protected internal override void UpdateDisplay()
        {
            base.UpdateDisplay();
            if (Box != null && (EditValue == null || EditValue is DBNull) && Properties.Caption != null) { updating = true; Box.Text = Properties.Caption; updating = false; }
        }
        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            var link = Convert.ToString(EditValue);
            if (link == "") link = Properties.Caption;
            if (!string.IsNullOrEmpty(link)) try { Process.Start(link); } catch (Exception ex) { MessageBox.Show(ex.Message); }
        }
    }

    // An editor with a drop-down button that opens a popup (calendar, list) and raises Closed when it closes.
    public partial class PopupBaseEdit : ButtonEdit
    {
        protected readonly Button DropButton = new Button { Dock = DockStyle.Right, Width = 18, Text = "\u25BE", TabStop = false, FlatStyle = FlatStyle.Flat };
        ToolStripDropDown popup;
        public event ClosedEventHandler Closed;
        public PopupBaseEdit()
        {
            DropButton.FlatAppearance.BorderSize = 0;
            Controls.Add(DropButton);
            Box.BringToFront();
            DropButton.Click += (s, e) => ShowPopup();
            Box.Click += (s, e) => { if (!TextEditable) ShowPopup(); };
            Box.KeyDown += (s, e) => { if (e.KeyCode == Keys.F4 || (e.Alt && e.KeyCode == Keys.Down)) { ShowPopup(); e.Handled = true; } };
        }
        protected virtual Control CreatePopupControl() { return null; }
        public void ShowPopup()
        {
            if (Properties.ReadOnly || !Enabled) return;
            var c = CreatePopupControl();
            if (c == null) return;
            popup = new ToolStripDropDown { Padding = Padding.Empty };
            popup.Items.Add(new ToolStripControlHost(c) { Margin = Padding.Empty, Padding = Padding.Empty, AutoSize = false, Size = c.Size });
            // Mono's drop-down keeps the keyboard after Close (only a click elsewhere gave it back): release it, as its dismissal does.
            // A closed drop-down is disposed, with the list it hosts (each opening makes a new one).
            popup.Closed += (s, e) => { typeof(ToolStrip).GetProperty("KeyboardActive", BindingFlags.NonPublic | BindingFlags.Instance)?.SetValue(s, false); popup = null; Box.Focus(); Closed?.Invoke(this, new ClosedEventArgs()); BeginInvoke(new Action(((ToolStripDropDown)s).Dispose)); };
            popup.Show(this, new Point(0, Height));
            c.Focus();
        }
        public void ClosePopup() { popup?.Close(); }
    }

    public partial class DateEdit : PopupBaseEdit
    {
        protected override RepositoryItem CreateProperties() { return new RepositoryItemDateEdit(); }
        public new RepositoryItemDateEdit Properties { get { return (RepositoryItemDateEdit)base.Properties; } }
        // Text, Nothing and DBNull given to a date editor become a DateTime or Nothing.
        public override object EditValue
        {
            get { return base.EditValue; }
            set
            {
                if (value is string) { DateTime d; value = DateTime.TryParse((string)value, CultureInfo.CurrentCulture, DateTimeStyles.None, out d) ? (object)d : null; }
                base.EditValue = value;
            }
        }
        public DateTime DateTime { get { return EditValue is DateTime ? (DateTime)EditValue : DateTime.MinValue; } set { EditValue = value; } }
        protected override object ParseText(string text)
        {
            DateTime d;
            if (text.Trim() == "") return null;
            return DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, out d) ? d : EditValue;
        }
        protected override Control CreatePopupControl()
        {
            var cal = new MonthCalendar { MaxSelectionCount = 1, Location = new Point(0, 0) };
            if (EditValue is DateTime) cal.SetDate((DateTime)EditValue);
            var panel = new Panel { Size = new Size(cal.Width, cal.Height + 28) };
            var today = new Button { Text = Localizer.Active.GetLocalizedString(StringId.DateEditToday), Location = new Point(4, cal.Height + 2), Width = 70, Visible = Properties.ShowToday };
            var clear = new Button { Text = Localizer.Active.GetLocalizedString(StringId.DateEditClear), Location = new Point(cal.Width - 74, cal.Height + 2), Width = 70 };
            panel.Controls.AddRange(new Control[] { cal, today, clear });
            cal.DateSelected += (s, e) => Pick(e.Start.Date);
            today.Click += (s, e) => Pick(DateTime.Today);
            clear.Click += (s, e) => Pick(null);
            return panel;
        }
        void Pick(object value) { SetUserValue(value); UpdateDisplay(); ClosePopup(); }
    }

    public partial class CalcEdit : PopupBaseEdit
    {
        /// <summary>
        /// This stub has no calculator drop-down: the button is hidden and no popup control is
        /// made, unlike the DevExpress CalcEdit, which opens a calculator.
        /// </summary>
        public CalcEdit() { DropButton.Visible = false; }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemCalcEdit(); }
        public new RepositoryItemCalcEdit Properties { get { return (RepositoryItemCalcEdit)base.Properties; } }
        protected override object ParseText(string text) { return text.Trim() == "" ? null : ParseNumber(text, EditValue ?? 0m); }
    }

    public partial class SpinEdit : ButtonEdit
    {
        /// <summary>
        /// This stub draws no spin buttons; only the Up and Down keys and the mouse wheel step the
        /// value, while a DevExpress SpinEdit also shows up and down buttons.
        /// </summary>
        public SpinEdit()
        {
            Box.TextAlign = HorizontalAlignment.Right;
            Box.KeyDown += (s, e) => { if (e.KeyCode == Keys.Up || e.KeyCode == Keys.Down) { Spin(e.KeyCode == Keys.Up ? 1 : -1); e.Handled = true; } };
            Box.MouseWheel += (s, e) => { if (Box.Focused) Spin(Math.Sign(e.Delta)); };
        }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemSpinEdit(); }
        public new RepositoryItemSpinEdit Properties { get { return (RepositoryItemSpinEdit)base.Properties; } }
        public decimal Value
        {
            get { try { return EditValue == null || EditValue is DBNull ? 0m : Convert.ToDecimal(EditValue); } catch { return 0m; } }
            set { EditValue = value; }
        }
        void Spin(int dir)
        {
            if (Properties.ReadOnly) return;
            var v = Value + dir * Properties.Increment;
            if (Properties.MaxValue != 0 || Properties.MinValue != 0) v = Math.Max(Properties.MinValue, Math.Min(Properties.MaxValue, v));
            SetUserValue(v);
            UpdateDisplay();
        }
        protected override object ParseText(string text)
        {
            if (text.Trim() == "") return null;
            var v = ParseNumber(text, null);
            if (!(v is decimal)) return EditValue;
            return Properties.IsFloatValue ? v : Math.Round((decimal)v);
        }
    }

    public partial class ComboBoxEdit : PopupBaseEdit
    {
        protected override RepositoryItem CreateProperties() { return new RepositoryItemComboBox(); }
        public new RepositoryItemComboBox Properties { get { return (RepositoryItemComboBox)base.Properties; } }
        public int SelectedIndex
        {
            get { return Properties.Items.FindIndex(i => RepositoryItem.SameValue(i, EditValue)); }
            set { EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value] : null; }
        }
        public object SelectedItem { get { return SelectedIndex < 0 ? null : Properties.Items[SelectedIndex]; } set { EditValue = value; } }
        protected override Control CreatePopupControl()
        {
            var list = new ListBox { IntegralHeight = false, Width = Math.Max(Width, 80), Height = Math.Min(Properties.Items.Count, 10) * 16 + 6 };
            list.Items.AddRange(Properties.Items.Select(i => (object)Convert.ToString(i)).ToArray());
            list.SelectedIndex = SelectedIndex;
            EventHandler pick = (s, e) => { if (list.SelectedIndex >= 0) { SetUserValue(Properties.Items[list.SelectedIndex]); UpdateDisplay(); } ClosePopup(); };
            list.Click += pick;
            list.PreviewKeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) pick(s, e); };
            return list;
        }
    }

    // A lookup: EditValue holds the key (ValueMember) of a row of Properties.DataSource, the box its DisplayMember.
    public partial class LookUpEditBase : PopupBaseEdit
    {
        IBindingList hooked;
        public LookUpEditBase()
        {
            Box.KeyDown += (s, e) =>
            {
                if (Properties.ReadOnly) return;
                if (e.KeyCode == Keys.Delete) { SetUserValue(null); UpdateDisplay(); e.Handled = true; }
                else if (!e.Alt && (e.KeyCode == Keys.Down || e.KeyCode == Keys.Up)) { var i = ItemIndex + (e.KeyCode == Keys.Down ? 1 : -1); if (i >= 0) { SetKey(i); } e.Handled = true; }
            };
        }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemLookUpEdit(); }
        public new RepositoryItemLookUpEditBase Properties { get { return (RepositoryItemLookUpEditBase)base.Properties; } }
        /// <summary>
        /// The box is read-only here, and keys only move through the list or clear the selection,
        /// while a DevExpress lookup by default lets the user type to find a row.
        /// </summary>
        protected override bool TextEditable { get { return false; } }
        protected override object ParseText(string text) { return Properties.GetKeyValueByDisplayText(text); }
        public int ItemIndex
        {
            get { return Properties.GetIndexByKeyValue(EditValue); }
            set { var rows = Properties.GetRows(); EditValue = rows != null && value >= 0 && value < rows.Count ? RepositoryItemLookUpEditBase.Field(rows[value], Properties.ValueMember) : null; }
        }
        public object GetSelectedDataRow() { return Properties.GetDataSourceRowByKeyValue(EditValue); }
        void SetKey(int i)
        {
            var rows = Properties.GetRows();
            if (rows == null || i >= rows.Count) return;
            SetUserValue(RepositoryItemLookUpEditBase.Field(rows[i], Properties.ValueMember));
            UpdateDisplay();
        }
        protected override void OnPropertiesChanged()
        {
            var list = Properties.GetRows() as IBindingList;
            if (list != hooked)
            {
                if (hooked != null) hooked.ListChanged -= ListChanged;
                hooked = list;
                if (hooked != null) hooked.ListChanged += ListChanged;
            }
            base.OnPropertiesChanged();
        }
        void ListChanged(object sender, ListChangedEventArgs e) { if (e.ListChangedType == ListChangedType.Reset || e.ListChangedType == ListChangedType.ItemAdded || e.ListChangedType == ListChangedType.ItemChanged) UpdateDisplay(); }
        protected virtual LookUpColumnInfoCollection PopupColumns { get { return null; } }
        protected virtual bool ShowHeader { get { return true; } }
        protected override Control CreatePopupControl()
        {
            var rows = Properties.GetRows();
            if (rows == null) return null;
            var cols = PopupColumns?.Where(c => c.Visible).ToList();
            if (cols == null || cols.Count == 0) cols = new[] { new LookUpColumnInfo(Properties.DisplayMember, "") }.ToList();
            var lv = new ListView { View = View.Details, FullRowSelect = true, MultiSelect = false, HideSelection = false, HeaderStyle = ShowHeader ? ColumnHeaderStyle.Nonclickable : ColumnHeaderStyle.None };
            int total = cols.Sum(c => c.Width);
            foreach (var c in cols) lv.Columns.Add(c.Caption, Math.Max(30, (Math.Max(Width, 160) - 4) * c.Width / Math.Max(1, total)), c.Alignment == HorzAlignment.Far ? HorizontalAlignment.Right : c.Alignment == HorzAlignment.Center ? HorizontalAlignment.Center : HorizontalAlignment.Left);
            foreach (var r in rows) lv.Items.Add(new ListViewItem(cols.Select(c => c.FormatInfo.Format(RepositoryItemLookUpEditBase.Field(r, c.FieldName))).ToArray()));
            lv.Size = new Size(Math.Max(Width, 160) + 22, Math.Min(rows.Count, Math.Max(Properties.DropDownRows, 1)) * 18 + (ShowHeader ? 26 : 6));
            int cur = ItemIndex;
            if (cur >= 0) { lv.Items[cur].Selected = true; lv.Items[cur].Focused = true; lv.EnsureVisible(cur); }
            EventHandler pick = (s, e) => { if (lv.SelectedIndices.Count > 0) SetKey(lv.SelectedIndices[0]); ClosePopup(); };
            lv.Click += pick;
            lv.PreviewKeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) pick(s, e); };
            return lv;
        }
    }

    public partial class LookUpEdit : LookUpEditBase
    {
        protected override RepositoryItem CreateProperties() { return new RepositoryItemLookUpEdit(); }
        public new RepositoryItemLookUpEdit Properties { get { return (RepositoryItemLookUpEdit)base.Properties; } }
        protected override LookUpColumnInfoCollection PopupColumns { get { return Properties.Columns; } }
        protected override bool ShowHeader { get { return Properties.ShowHeader; } }
    }

    public partial class GridLookUpEdit : LookUpEditBase
    {
        /// <summary>
        /// The drop-down is the same single-column ListView of DisplayMember that other lookups
        /// use, not the grid view with its columns that a DevExpress GridLookUpEdit shows.
        /// </summary>
        protected override RepositoryItem CreateProperties() { return new RepositoryItemGridLookUpEdit(); }
        public new RepositoryItemGridLookUpEdit Properties { get { return (RepositoryItemGridLookUpEdit)base.Properties; } }
    }

    // A check box whose EditValue follows Properties.ValueChecked / ValueUnchecked / ValueGrayed.
    public partial class CheckEdit : BaseEdit
    {
        readonly CheckBox box = new CheckBox { Dock = DockStyle.Fill, AutoCheck = false, ThreeState = true };
        bool settingState;
        public event EventHandler CheckedChanged;
        public CheckEdit()
        {
            Controls.Add(box);
            Hook(box);
            box.Click += (s, e) => { if (!Properties.ReadOnly) { SetUserState(box.CheckState == CheckState.Checked ? CheckState.Unchecked : CheckState.Checked); } };
            box.CheckStateChanged += (s, e) => CheckedChanged?.Invoke(this, EventArgs.Empty);
            UpdateDisplay();
        }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemCheckEdit(); }
        public new RepositoryItemCheckEdit Properties { get { return (RepositoryItemCheckEdit)base.Properties; } }
        public CheckState CheckState
        {
            get { return box.CheckState; }
            set { settingState = true; try { EditValue = Properties.GetValue(value); } finally { settingState = false; } box.CheckState = value; }
        }
        public bool Checked { get { return CheckState == CheckState.Checked; } set { CheckState = value ? CheckState.Checked : CheckState.Unchecked; } }
        void SetUserState(CheckState s) { settingState = true; try { SetUserValue(Properties.GetValue(s)); } finally { settingState = false; } box.CheckState = s; }
        protected internal override void UpdateDisplay()
        {
            if (box == null) return;
            box.Text = Properties.Caption;
            if (!settingState) box.CheckState = Properties.GetCheckState(EditValue);
        }
        public override string Text { get { return Properties?.Caption; } set { if (Properties != null) Properties.Caption = value; } }
    }

    // Radio buttons for Properties.Items; EditValue is the value of the checked item.
    public partial class RadioGroup : BaseEdit
    {
        readonly Panel panel = new Panel { Dock = DockStyle.Fill };
        int lastIndex = -1;
        public event EventHandler SelectedIndexChanged;
        public RadioGroup()
        {
            Controls.Add(panel);
            Properties.Items.Changed += (s, e) => Rebuild();
            panel.Layout += (s, e) => Arrange();
        }
        protected override RepositoryItem CreateProperties() { return new RepositoryItemRadioGroup(); }
        public new RepositoryItemRadioGroup Properties { get { return (RepositoryItemRadioGroup)base.Properties; } }
        public int SelectedIndex
        {
            get { return Properties.GetIndex(EditValue); }
            set { EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value].Value : null; }
        }
        // As in DevExpress: the selected item's Value as text; setting it has no effect.
        public override string Text { get { int i = SelectedIndex; return i < 0 ? "" : Convert.ToString(Properties.Items[i].Value, CultureInfo.CurrentCulture); } set { } }
        void Rebuild()
        {
            panel.Controls.Clear();
            for (int i = 0; i < Properties.Items.Count; i++)
            {
                int k = i;
                var rb = new RadioButton { Text = Properties.Items[i].Description, AutoCheck = false, TabStop = i == 0 };
                rb.Click += (s, e) => { if (!Properties.ReadOnly) { SetUserValue(Properties.Items[k].Value); UpdateDisplay(); } };
                panel.Controls.Add(rb);
            }
            if (panel.Controls.Count > 0) Inner = panel.Controls[0];
            UpdateDisplay();
        }
        void Arrange()
        {
            int n = panel.Controls.Count;
            if (n == 0) return;
            bool vertical = panel.Height >= n * 22;
            for (int i = 0; i < n; i++)
                panel.Controls[i].Bounds = vertical ? new Rectangle(4, i * panel.Height / n, panel.Width - 8, panel.Height / n)
                                                    : new Rectangle(4 + i * (panel.Width - 8) / n, 0, (panel.Width - 8) / n, panel.Height);
        }
        protected internal override void UpdateDisplay()
        {
            if (panel == null) return;
            int idx = SelectedIndex;
            for (int i = 0; i < panel.Controls.Count; i++) ((RadioButton)panel.Controls[i]).Checked = i == idx;
            if (idx >= 0 && idx < panel.Controls.Count) Inner = panel.Controls[idx];
        }
        protected override void OnEditValueChanged(EventArgs e)
        {
            if (fromUser) UpdateDisplay();
            base.OnEditValueChanged(e);
            int idx = SelectedIndex;
            if (idx != lastIndex) { lastIndex = idx; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }
    }

    public partial class LabelControl : BaseStyleControl
    {
        public LabelControl() { SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true); BackColor = Color.Transparent; TabStop = false; }
        /// <summary>
        /// AutoSizeMode is only stored: the label keeps the size it is given, whereas a DevExpress
        /// LabelControl by default grows to fit its text.
        /// </summary>
        public LabelAutoSizeMode AutoSizeMode { get; set; }
        public bool ShowLineShadow { get; set; }
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }
        protected override void OnPaint(PaintEventArgs e)
        {
            var h = Appearance.TextOptions.HAlignment;
            var f = TextFormatFlags.WordBreak | (h == HorzAlignment.Far ? TextFormatFlags.Right : h == HorzAlignment.Center ? TextFormatFlags.HorizontalCenter : TextFormatFlags.Left);
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, Enabled ? ForeColor : SystemColors.GrayText, f);
        }
    }

    public partial class BaseButton : BaseStyleControl
    {
        protected readonly Button Button = new Button { Dock = DockStyle.Fill, UseVisualStyleBackColor = true };
        public BaseButton()
        {
            Controls.Add(Button);
            Button.Click += (s, e) => OnClick(e);
        }
        public bool AllowFocus { get { return Button.TabStop; } set { Button.TabStop = value; SetStyle(ControlStyles.Selectable, value); } }
        /// <summary>
        /// ButtonStyle and ShowFocusRectangle are only stored and do not change how the WinForms
        /// button is drawn, unlike in DevExpress.
        /// </summary>
        public BorderStyles ButtonStyle { get; set; }
        public DefaultBoolean ShowFocusRectangle { get; set; }
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Button.Text = Text; }
        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); Button.Focus(); }
    }

    public partial class SimpleButton : BaseButton
    {
        object imageList; int imageIndex = -1; Image image; ImageLocation imageLocation;
        public Image Image { get { return image; } set { image = value; ShowImage(); } }
        public object ImageList { get { return imageList; } set { imageList = value; ShowImage(); } }
        public int ImageIndex { get { return imageIndex; } set { imageIndex = value; ShowImage(); } }
        public ImageLocation ImageLocation { get { return imageLocation; } set { imageLocation = value; ShowImage(); } }
        void ShowImage()
        {
            var img = image;
            if (img == null && imageIndex >= 0)
            {
                var ic = imageList as ImageCollection; var il = imageList as ImageList;
                img = ic != null ? ic.GetImage(imageIndex) : il != null && imageIndex < il.Images.Count ? il.Images[imageIndex] : null;
            }
            Button.Image = img;
            // ImageLocation maps onto only two layouts when there is both text and an image: names
            // starting with Top put the image above the text, and every other value puts it before
            // the text (left-aligned for names ending in Left, otherwise centred). MiddleRight and
            // the Bottom values therefore do not place the image to the right of or below the
            // text, as they do in DevExpress.
            var loc = imageLocation.ToString();
            Button.ImageAlign = loc.StartsWith("Top") ? ContentAlignment.TopCenter : loc.EndsWith("Left") ? ContentAlignment.MiddleLeft : ContentAlignment.MiddleCenter;
            Button.TextImageRelation = string.IsNullOrEmpty(Text) || img == null ? TextImageRelation.Overlay : loc.StartsWith("Top") ? TextImageRelation.ImageAboveText : TextImageRelation.ImageBeforeText;
        }
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); ShowImage(); }
    }

    // A button that opens its PopupMenu; the chosen item reaches the menu's BarManager.ItemClick.
    public partial class DropDownButton : SimpleButton
    {
        public IDXDropDownControl DropDownControl { get; set; }
        public BarManager MenuManager { get; set; }
        protected override void OnClick(EventArgs e) { base.OnClick(e); DropDownControl?.Show(this, new Point(0, Height)); }
    }

    public partial class PanelControl : BaseStyleControl, ISupportInitialize
    {
        public PanelControl() { SetStyle(ControlStyles.ResizeRedraw, true); BorderStyle = BorderStyles.Default; }
        public ContentAlignment ContentImageAlignment { get; set; }
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (BorderStyle != BorderStyles.NoBorder) ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid);
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class StyleController : Component, IStyleController, ISupportInitialize
    {
        public StyleController() { }
        public StyleController(IContainer container) { container?.Add(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// AppearanceDisabled, AppearanceReadOnly and AppearanceFocused are kept, but no editor
        /// here reads them; in DevExpress they style editors in those states.
        /// </summary>
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public void BeginInit() { }
        public void EndInit() { }
    }
}
