// Stand-in for DevExpress.XtraGrid (GridControl, its summaries and format conditions), written from the calls of
// FACTURAprj: a Control hosting a DataGridView in virtual mode over the list of a BindingSource, or over the child rows
// of its current row when DataMember names a DataRelation. Row handle = 0-based index in that list.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public enum FormatConditionEnum { None, Expression }

    // Conditional row/cell colours: appearance only.
    public partial class StyleFormatCondition
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool ApplyToRow { get; set; }
        public GridColumn Column { get; set; }
        public FormatConditionEnum Condition { get; set; }
        public string Expression { get; set; }
    }
    public partial class StyleFormatConditionCollection : List<StyleFormatCondition> { }

    public partial class GridSummaryItem
    {
        internal GridColumn Column;
        public SummaryItemType SummaryType { get; set; } = SummaryItemType.None;
        public string FieldName { get; set; }
        public string DisplayFormat { get; set; }
        // The sum over the view's current rows, computed when read.
        public object SummaryValue
        {
            // Only a Sum is computed in this stub; any other SummaryType (a count, average,
            // minimum or maximum) gives null and so an empty footer text, unlike DevExpress, which
            // computes those summaries too.
            get { return SummaryType == SummaryItemType.Sum && Column?.View != null ? (object)Column.View.Sum(FieldName ?? Column.FieldName) : null; }
        }
        internal string SummaryText
        {
            get
            {
                var v = SummaryValue;
                if (v == null) return "";
                return string.IsNullOrEmpty(DisplayFormat) ? Convert.ToString(v, CultureInfo.CurrentCulture) : string.Format(CultureInfo.CurrentCulture, DisplayFormat, v);
            }
        }
    }

    public partial class GridColumnSummaryItem : GridSummaryItem
    {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
        { SummaryType = summaryType; FieldName = fieldName; DisplayFormat = displayFormat; }
    }

    public partial class GridColumnSummaryItemCollection : List<GridSummaryItem>
    {
        readonly GridColumn owner;
        internal GridColumnSummaryItemCollection(GridColumn owner) { this.owner = owner; }
        public new void AddRange(IEnumerable<GridSummaryItem> items) { foreach (var i in items) { i.Column = owner; Add(i); } }
    }

    public partial class ViewRepositoryCollection : List<BaseView>
    {
        readonly GridControl owner;
        internal ViewRepositoryCollection(GridControl owner) { this.owner = owner; }
        public new void AddRange(IEnumerable<BaseView> views) { foreach (var v in views) { v.GridControl = owner; Add(v); } }
    }

    public partial class GridControl : Control, ISupportInitialize, INavigatableControl
    {
        internal readonly DataGridView Cells = new DataGridView();
        readonly Panel footer = new Panel { Dock = DockStyle.Bottom, Height = 22, Visible = false };
        object dataSource; string dataMember; BaseView mainView;
        BindingSource parent; DataRow parentRow; IList list;
        int focused = -1, initCount; bool syncing; object editStart; string searchText = "";
        internal readonly HashSet<int> Checked = new HashSet<int>();

        public GridControl()
        {
            EmbeddedNavigator = new ControlNavigator { NavigatableControl = this };
            ViewCollection = new ViewRepositoryCollection(this);
            var g = Cells;
            g.Dock = DockStyle.Fill; g.VirtualMode = true; g.AllowUserToAddRows = false; g.AllowUserToDeleteRows = false;
            g.AllowUserToResizeRows = false; g.MultiSelect = false; g.BackgroundColor = SystemColors.Window;
            g.CellValueNeeded += (s, e) => e.Value = CellValue(e.RowIndex, e.ColumnIndex);
            g.CellValuePushed += (s, e) => PushValue(e.RowIndex, e.ColumnIndex, e.Value);
            g.CellBeginEdit += (s, e) => { e.Cancel = !CanEdit(e.ColumnIndex); editStart = CellValue(e.RowIndex, e.ColumnIndex); };
            g.CellContentClick += (s, e) => { if (g.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn && g.IsCurrentCellInEditMode) EditorChanged(); };
            g.EditingControlShowing += (s, e) =>
            {
                e.Control.TextChanged -= EditorTextChanged; e.Control.TextChanged += EditorTextChanged;
                e.Control.KeyDown -= EditorKeyDown; e.Control.KeyDown += EditorKeyDown;
            };
            g.CurrentCellChanged += (s, e) => { if (!syncing && g.CurrentCell != null) { FocusedRow = g.CurrentCell.RowIndex; searchText = ""; } };
            g.KeyPress += (s, e) => e.Handled = IncrementalSearch(e.KeyChar);
            g.DoubleClick += (s, e) => OnDoubleClick(e);
            g.Scroll += (s, e) => footer.Invalidate();
            g.ColumnWidthChanged += (s, e) => footer.Invalidate();
            footer.Paint += PaintFooter;
            Controls.Add(g); Controls.Add(footer);
        }

        public object DataSource { get { return dataSource; } set { dataSource = value; Bind(); } }
        public string DataMember { get { return dataMember; } set { dataMember = value; Bind(); } }
        public BaseView MainView { get { return mainView; } set { mainView = value; if (value != null) value.GridControl = this; Build(); } }
        public ViewRepositoryCollection ViewCollection { get; }
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public ControlNavigator EmbeddedNavigator { get; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public void BeginInit() { initCount++; }
        public void EndInit() { if (initCount > 0) initCount--; Bind(); }

        internal ColumnView View { get { return mainView as ColumnView; } }
        internal IList List { get { return list; } }
        internal int RowCount { get { return list?.Count ?? 0; } }
        internal bool Initializing { get { return initCount > 0 || (mainView != null && mainView.Initializing); } }
        bool ListMode { get { return parent != null && list == parent; } }

        // The focused row: the position of the BindingSource for a plain list, its own index for child rows.
        internal int FocusedRow
        {
            get { return ListMode ? parent.Position : Math.Min(focused, RowCount - 1); }
            set
            {
                value = Math.Max(Math.Min(value, RowCount - 1), RowCount > 0 ? 0 : -1);
                if (ListMode) parent.Position = value; else focused = value;
                SyncCurrentCell();
            }
        }

        void Bind()
        {
            if (initCount > 0) return;
            if (parent != null) { parent.CurrentChanged -= ParentCurrentChanged; parent.ListChanged -= ParentListChanged; parent.PositionChanged -= ParentPositionChanged; }
            parent = dataSource as BindingSource;
            if (parent != null) { parent.CurrentChanged += ParentCurrentChanged; parent.ListChanged += ParentListChanged; parent.PositionChanged += ParentPositionChanged; }
            SetList(ResolveList());
            Build();
        }

        IList ResolveList()
        {
            parentRow = null;
            if (dataSource == null) return null;
            if (string.IsNullOrEmpty(dataMember)) return parent ?? ListBindingHelper.GetList(dataSource) as IList;
            if (parent == null) return ListBindingHelper.GetList(dataSource, dataMember) as IList;
            var drv = ParentRowView;
            if (drv == null || !drv.Row.Table.ChildRelations.Contains(dataMember)) return null;
            parentRow = drv.Row;
            return drv.CreateChildView(dataMember);
        }

        void ParentCurrentChanged(object sender, EventArgs e)
        {
            if (ListMode || dataSource == null) return;
            if (ParentRowView?.Row != parentRow || parentRow == null) SetList(ResolveList());
        }
        // Mono's BindingSource.Current throws at position -1 while its list is being reset (.NET gives null).
        DataRowView ParentRowView { get { return parent.Position >= 0 && parent.Position < parent.Count ? parent.Current as DataRowView : null; } }
        void ParentListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.Reset || e.ListChangedType == ListChangedType.ItemAdded) ParentCurrentChanged(sender, e);
            // Mono's child view keeps the parent key it was made with: follow a key change (the id given on insert).
            else if (e.ListChangedType == ListChangedType.ItemChanged && parentRow != null && parentRow.RowState != DataRowState.Detached && list != null && list.Count != parentRow.GetChildRows(dataMember).Length) SetList(ResolveList());
        }
        void ParentPositionChanged(object sender, EventArgs e) { if (ListMode) SyncCurrentCell(); else ParentCurrentChanged(sender, e); }

        void SetList(IList l)
        {
            var old = list as IBindingList;
            if (old != null) old.ListChanged -= ListChanged;
            list = l;
            var bl = l as IBindingList;
            if (bl != null) bl.ListChanged += ListChanged;
            focused = RowCount > 0 ? 0 : -1;
            Checked.Clear();
            RefreshRows();
        }

        void ListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.Reset) Checked.Clear();
            if (focused < 0 && RowCount > 0) focused = 0;
            if (e.ListChangedType == ListChangedType.ItemChanged && e.NewIndex >= 0 && e.NewIndex < Cells.RowCount) { Cells.InvalidateRow(e.NewIndex); footer.Invalidate(); }
            else RefreshRows();
        }

        internal void RefreshRows()
        {
            int n = Cells.ColumnCount == 0 ? 0 : RowCount;
            syncing = true;
            try { if (Cells.RowCount != n) { if (n == 0) Cells.Rows.Clear(); else Cells.RowCount = n; } }
            finally { syncing = false; }
            Cells.Invalidate(); footer.Invalidate();
            SyncCurrentCell();
        }

        void SyncCurrentCell()
        {
            int f = FocusedRow;
            if (syncing || f < 0 || f >= Cells.RowCount || Cells.ColumnCount == 0) return;
            if (Cells.CurrentCell != null && Cells.CurrentCell.RowIndex == f) return;
            syncing = true;
            try { Cells.CurrentCell = Cells[Cells.CurrentCell?.ColumnIndex ?? FirstColumn(), f]; }
            finally { syncing = false; }
        }
        int FirstColumn() { var c = Cells.Columns.GetFirstColumn(DataGridViewElementStates.Visible); return c?.Index ?? 0; }

        // Builds the displayed columns from the main view (band order for banded views).
        internal void Build()
        {
            var v = View;
            if (v == null || Initializing) return;
            syncing = true;
            try
            {
                Cells.Columns.Clear();
                var gv = v as GridView;
                if (gv != null && gv.CheckBoxSelect) Cells.Columns.Add(new DataGridViewCheckBoxColumn { Width = 30, HeaderText = "", SortMode = DataGridViewColumnSortMode.NotSortable });
                foreach (var c in v.DisplayedColumns())
                {
                    DataGridViewColumn dc = c.ColumnEdit is RepositoryItemCheckEdit ? (DataGridViewColumn)new DataGridViewCheckBoxColumn() : new DataGridViewTextBoxColumn();
                    // Every column is built NotSortable, so clicking a header never reorders the
                    // rows here, unlike the DevExpress grid, which sorts by a column when its
                    // header is clicked unless sorting is switched off.
                    dc.HeaderText = c.Caption; dc.Width = Math.Max(c.Width, 5); dc.Tag = c; dc.SortMode = DataGridViewColumnSortMode.NotSortable;
                    // Columns fill the grid's width, those of fixed width apart.
                    if (!c.OptionsColumn.FixedWidth) { dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill; dc.FillWeight = Math.Max(c.Width, 5); }
                    var h = c.AppearanceCell.TextOptions.HAlignment;
                    if (h == HorzAlignment.Far) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                    else if (h == HorzAlignment.Center) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                    Cells.Columns.Add(dc);
                }
                bool editable = v.OptionsBehavior.Editable;
                Cells.EditMode = editable ? DataGridViewEditMode.EditOnEnter : DataGridViewEditMode.EditProgrammatically;
                Cells.SelectionMode = editable ? DataGridViewSelectionMode.CellSelect : DataGridViewSelectionMode.FullRowSelect;
                Cells.RowHeadersVisible = gv == null || gv.OptionsView.ShowIndicator;
                if (gv != null && gv.OptionsView.RowAutoHeight) { Cells.DefaultCellStyle.WrapMode = DataGridViewTriState.True; Cells.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells; }
                footer.Visible = gv != null && gv.OptionsView.ShowFooter;
            }
            finally { syncing = false; }
            RefreshRows();
        }

        // Sets the header text of a displayed column after its caption changes.
        internal void CaptionChanged(GridColumn c)
        {
            foreach (DataGridViewColumn dc in Cells.Columns) if (dc.Tag == c) dc.HeaderText = c.Caption;
        }

        object CellValue(int row, int col)
        {
            var c = Cells.Columns[col].Tag as GridColumn;
            if (c == null) return Checked.Contains(row);
            var v = View.GetRowCellValue(row, c);
            var ce = c.ColumnEdit as RepositoryItemCheckEdit;
            if (ce != null) return ce.GetCheckState(v) == CheckState.Checked;
            return View.GetDisplayText(c, v);
        }

        void PushValue(int row, int col, object value)
        {
            var c = Cells.Columns[col].Tag as GridColumn;
            if (Equals(value, editStart)) return;
            editStart = value;
            if (c == null)
            {
                if (true.Equals(value)) Checked.Add(row); else Checked.Remove(row);
                return;
            }
            if (!CanEdit(col)) return;
            var ce = c.ColumnEdit as RepositoryItemCheckEdit;
            var le = c.ColumnEdit as RepositoryItemLookUpEditBase;
            object v = ce != null ? ce.GetValue(true.Equals(value) ? CheckState.Checked : CheckState.Unchecked)
                : le != null ? le.GetKeyValueByDisplayText(Convert.ToString(value)) : value;
            View.SetRowCellValue(row, c, v);
        }

        bool CanEdit(int col)
        {
            var c = Cells.Columns[col].Tag as GridColumn;
            if (c == null) return true;
            return View.OptionsBehavior.Editable && c.OptionsColumn.AllowEdit && c.OptionsColumn.AllowFocus && !c.OptionsColumn.ReadOnly && !(c.ColumnEdit?.ReadOnly ?? false);
        }

        // AllowIncrementalSearch: the characters typed locate, from the focused row on, the first row whose text in the
        // focused column starts with them; moving the focus ends the search.
        bool IncrementalSearch(char ch)
        {
            var c = Cells.CurrentCell?.OwningColumn.Tag as GridColumn;
            if (View == null || !View.OptionsBehavior.AllowIncrementalSearch || c == null || Cells.IsCurrentCellInEditMode || char.IsControl(ch)) return false;
            var text = searchText + ch;
            for (int i = Math.Max(FocusedRow, 0); i < RowCount; i++)
                if (View.GetDisplayText(c, View.GetRowCellValue(i, c)).StartsWith(text, StringComparison.CurrentCultureIgnoreCase)) { searchText = text; FocusedRow = i; break; }
            return true;
        }

        void EditorKeyDown(object sender, KeyEventArgs e) { if (e.KeyCode == Keys.Enter) Cells.EndEdit(); }
        void EditorTextChanged(object sender, EventArgs e) { if (Cells.IsCurrentCellInEditMode && !Equals(((Control)sender).Text, editStart)) EditorChanged(); }

        // The in-place editor changed: CellValueChanging, then the repository item's EditValueChanged (a ticked row of
        // the selection column is taken at once).
        void EditorChanged()
        {
            var cell = Cells.CurrentCell;
            var c = cell?.OwningColumn.Tag as GridColumn;
            if (c == null) { PostEditor(); return; }
            View.RaiseCellValueChanging(new CellValueChangedEventArgs(cell.RowIndex, c, cell.EditedFormattedValue));
            c.ColumnEdit?.RaiseEditValueChanged(EventArgs.Empty);
        }

        // Writes the value being edited into the row.
        internal bool PostEditor()
        {
            if (!Cells.IsCurrentCellInEditMode) return true;
            return Cells.CommitEdit(DataGridViewDataErrorContexts.Commit);
        }

        internal void CellChanged(int row)
        {
            if (row >= 0 && row < Cells.RowCount) Cells.InvalidateRow(row);
            footer.Invalidate();
        }

        internal void InvalidateFooter() { footer.Invalidate(); }

        void PaintFooter(object sender, PaintEventArgs e)
        {
            foreach (DataGridViewColumn dc in Cells.Columns)
            {
                var c = dc.Tag as GridColumn;
                if (c == null || c.Summary.Count == 0 || !dc.Displayed) continue;
                var r = Cells.GetColumnDisplayRectangle(dc.Index, false);
                TextRenderer.DrawText(e.Graphics, c.SummaryText, Font, new Rectangle(r.X, 2, r.Width - 2, footer.Height - 4), ForeColor,
                    TextFormatFlags.Right | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
            }
        }

        internal void EditRow(bool commit)
        {
            Cells.EndEdit();
            int f = FocusedRow;
            var row = f >= 0 ? list[f] as IEditableObject : null;
            if (row == null) return;
            if (commit) row.EndEdit(); else row.CancelEdit();
        }

        // The buttons of EmbeddedNavigator act on the grid's current list.
        public void DoAction(NavigatorButtonType type)
        {
            switch (type)
            {
                case NavigatorButtonType.First: FocusedRow = 0; break;
                case NavigatorButtonType.Prev: FocusedRow = FocusedRow - 1; break;
                case NavigatorButtonType.Next: FocusedRow = FocusedRow + 1; break;
                case NavigatorButtonType.Last: FocusedRow = RowCount - 1; break;
                case NavigatorButtonType.EndEdit: EditRow(true); break;
                case NavigatorButtonType.CancelEdit: EditRow(false); break;
                case NavigatorButtonType.Append:
                    var bl = list as IBindingList;
                    if (bl == null) return;
                    EditRow(true); bl.AddNew();
                    FocusedRow = RowCount - 1;
                    break;
                case NavigatorButtonType.Remove:
                    int f = FocusedRow;
                    if (f < 0) return;
                    Cells.CancelEdit(); list.RemoveAt(f);
                    FocusedRow = f;
                    break;
            }
        }
    }
}
