// Stand-in for the views and columns of DevExpress.XtraGrid (GridView, BandedGridView, CardView, GridColumn,
// GridBand, their options and events), written from the calls of FACTURAprj. The views read and write the rows of
// their GridControl's list; most options and all appearances are kept only.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.BandedGrid;

namespace DevExpress.XtraGrid.Columns
{
    public partial class OptionsColumn
    {
        /// <summary>
        /// Imitates the XtraGrid views and columns over the rows of a GridControl's list, and a
        /// change to columns, bands or the bound grid asks the grid to rebuild only while the view
        /// is that grid's MainView.
        /// </summary>
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public bool ReadOnly { get; set; }
        public DefaultBoolean AllowSort { get; set; } = DefaultBoolean.Default;
        public bool FixedWidth { get; set; }
    }

    public partial class GridColumn : Component
    {
        string caption = ""; bool visible; int visibleIndex = -1, width = 75;
        internal ColumnView View;
        GridColumnSummaryItem summaryItem;
        public GridColumn() { Summary = new GridColumnSummaryItemCollection(this); }
        public string Name { get; set; }
        public string FieldName { get; set; } = "";
        public string Caption { get { return caption; } set { caption = value; View?.GridControl?.CaptionChanged(this); } }
        public bool Visible { get { return visible; } set { visible = value; if (!value) visibleIndex = -1; View?.LayoutChanged(); } }
        public int VisibleIndex { get { return visibleIndex; } set { visibleIndex = value; visible = value >= 0; View?.LayoutChanged(); } }
        public int Width { get { return width; } set { width = value; View?.LayoutChanged(); } }
        public RepositoryItem ColumnEdit { get; set; }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public GridColumnSummaryItemCollection Summary { get; }
        public GridColumnSummaryItem SummaryItem
        {
            get
            {
                var s = Summary.OfType<GridColumnSummaryItem>().FirstOrDefault();
                return s ?? summaryItem ?? (summaryItem = new GridColumnSummaryItem { Column = this });
            }
        }
        public string SummaryText { get { return SummaryItem.SummaryText; } }
    }

    public partial class GridColumnCollection : List<GridColumn>
    {
        readonly ColumnView owner;
        internal GridColumnCollection(ColumnView owner) { this.owner = owner; }
        public GridColumn this[string fieldName] { get { return Find(c => c.FieldName == fieldName); } }
        public new void AddRange(IEnumerable<GridColumn> columns) { foreach (var c in columns) { c.View = owner; Add(c); } owner.LayoutChanged(); }
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    using DevExpress.XtraGrid.Columns;

    public enum ScrollVisibility { Never, Always, Auto }
    public enum ShowFilterPanelMode { Default, ShowAlways, Never }

    public partial class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value) { RowHandle = rowHandle; Column = column; Value = value; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object Value { get; }
    }
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);

    public partial class CustomColumnDisplayTextEventArgs : EventArgs
    {
        public CustomColumnDisplayTextEventArgs(GridColumn column, object value, string displayText) { Column = column; Value = value; DisplayText = displayText; }
        public GridColumn Column { get; }
        public object Value { get; }
        public string DisplayText { get; set; }
    }
    public delegate void CustomColumnDisplayTextEventHandler(object sender, CustomColumnDisplayTextEventArgs e);

    public partial class ColumnViewOptionsBehavior
    {
        public DefaultBoolean AllowAddRows { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowDeleteRows { get; set; } = DefaultBoolean.Default;
        public bool AllowIncrementalSearch { get; set; }
        public bool AutoUpdateTotalSummary { get; set; } = true;
        public bool Editable { get; set; } = true;
        public EditorShowMode EditorShowMode { get; set; }
        public bool SummariesIgnoreNullValues { get; set; }
        public bool CopyToClipboardWithColumnHeaders { get; set; } = true;
    }
    public partial class ColumnViewOptionsFilter { public bool AllowColumnMRUFilterList { get; set; } = true; }
    public partial class ColumnViewOptionsFind
    {
        public bool AllowFindPanel { get; set; } = true;
        public bool ShowFindButton { get; set; } = true;
    }

    public partial class BaseView : Component, ISupportInitialize
    {
        GridControl grid; int initCount;
        public string Name { get; set; }
        public string ViewCaption { get; set; }
        public GridControl GridControl { get { return grid; } set { grid = value; LayoutChanged(); } }
        public void BeginInit() { initCount++; }
        public void EndInit() { if (initCount > 0) initCount--; LayoutChanged(); }
        internal bool Initializing { get { return initCount > 0; } }
        internal void LayoutChanged() { if (grid != null && grid.MainView == this) grid.Build(); }
    }

    public partial class ColumnView : BaseView
    {
        public ColumnView() { Columns = new GridColumnCollection(this); }
        public event CellValueChangedEventHandler CellValueChanged;
        public event CellValueChangedEventHandler CellValueChanging;
        public event CustomColumnDisplayTextEventHandler CustomColumnDisplayText;
        public GridColumnCollection Columns { get; }
        public StyleFormatConditionCollection FormatConditions { get; } = new StyleFormatConditionCollection();
        public ColumnViewOptionsBehavior OptionsBehavior { get; } = new ColumnViewOptionsBehavior();
        public ColumnViewOptionsFilter OptionsFilter { get; } = new ColumnViewOptionsFilter();
        public ColumnViewOptionsFind OptionsFind { get; } = new ColumnViewOptionsFind();
        public ScrollVisibility VertScrollVisibility { get; set; } = ScrollVisibility.Auto;

        public int DataRowCount { get { return GridControl?.RowCount ?? 0; } }
        /// <summary>
        /// Here this always equals DataRowCount, whereas DevExpress also counts group rows in a
        /// grouped view.
        /// </summary>
        public int RowCount { get { return DataRowCount; } }
        int Focused { get { return GridControl?.FocusedRow ?? -1; } }

        public object GetRow(int rowHandle)
        {
            var l = GridControl?.List;
            return l != null && rowHandle >= 0 && rowHandle < l.Count ? l[rowHandle] : null;
        }
        public object GetRowCellValue(int rowHandle, GridColumn column) { return column == null ? null : GetRowCellValue(rowHandle, column.FieldName); }
        public object GetRowCellValue(int rowHandle, string fieldName)
        {
            // Only DataRowView rows are read in this stub, so a row of any other list, such as
            // plain objects, gives null for every cell, unlike DevExpress, which also reads the
            // properties of such objects.
            var r = GetRow(rowHandle) as DataRowView;
            return r != null && r.Row.Table.Columns.Contains(fieldName) ? r[fieldName] : null;
        }
        public object GetFocusedRowCellValue(string fieldName) { return GetRowCellValue(Focused, fieldName); }

        public void SetRowCellValue(int rowHandle, GridColumn column, object value) { SetRowCellValue(rowHandle, column, column?.FieldName, value); }
        public void SetFocusedRowCellValue(string fieldName, object value) { SetRowCellValue(Focused, Columns[fieldName], fieldName, value); }
        void SetRowCellValue(int rowHandle, GridColumn column, string fieldName, object value)
        {
            // Likewise only a DataRowView row is written here: for rows of any other kind the call
            // does nothing, unlike DevExpress, which also sets the property of a plain object row.
            var r = GetRow(rowHandle) as DataRowView;
            var dc = r == null || fieldName == null ? null : r.Row.Table.Columns[fieldName];
            if (dc == null) return;
            r[fieldName] = ToType(value, dc.DataType);
            GridControl.CellChanged(rowHandle);
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
        }

        // A value converted to the type of the data column, texts read in the current culture.
        static object ToType(object value, Type t)
        {
            var s = value as string;
            if (value == null || value is DBNull || (s != null && s.Trim().Length == 0 && t != typeof(string))) return DBNull.Value;
            if (t.IsInstanceOfType(value)) return value;
            if (s != null && (t == typeof(decimal) || t == typeof(double) || t == typeof(float) || t == typeof(int) || t == typeof(long) || t == typeof(short) || t == typeof(byte)))
                return Convert.ChangeType(decimal.Parse(s, NumberStyles.Any, CultureInfo.CurrentCulture), t, CultureInfo.CurrentCulture);
            return Convert.ChangeType(value, t, CultureInfo.CurrentCulture);
        }

        internal void RaiseCellValueChanging(CellValueChangedEventArgs e) { CellValueChanging?.Invoke(this, e); }

        // The text of a cell: the lookup text of a key, else the column's or editor's format, then CustomColumnDisplayText
        // (a null cell comes to it as Nothing).
        internal string GetDisplayText(GridColumn c, object v)
        {
            string text;
            var ed = c.ColumnEdit;
            if (ed != null && (ed is RepositoryItemLookUpEditBase || c.DisplayFormat.FormatType == FormatType.None)) text = ed.GetDisplayText(v);
            else if (c.DisplayFormat.FormatType == FormatType.None && v is DateTime) text = ((DateTime)v).ToString("d", CultureInfo.CurrentCulture);
            else text = c.DisplayFormat.Format(v);
            if (CustomColumnDisplayText == null) return text;
            var e = new CustomColumnDisplayTextEventArgs(c, v is DBNull ? null : v, text);
            CustomColumnDisplayText(this, e);
            return e.DisplayText;
        }

        internal decimal Sum(string fieldName)
        {
            decimal s = 0;
            for (int i = 0; i < DataRowCount; i++)
            {
                var v = GetRowCellValue(i, fieldName);
                if (v != null && !(v is DBNull)) s += Convert.ToDecimal(v, CultureInfo.CurrentCulture);
            }
            return s;
        }

        // The columns shown, in order.
        internal virtual IEnumerable<GridColumn> DisplayedColumns()
        {
            return Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex < 0 ? int.MaxValue : c.VisibleIndex);
        }

        public void MoveFirst() { if (GridControl != null) GridControl.FocusedRow = 0; }
        public void MoveNext() { if (GridControl != null) GridControl.FocusedRow = Focused + 1; }
        public bool PostEditor() { return GridControl?.PostEditor() ?? false; }
        /// <summary>
        /// Always gives true in this stub, unlike DevExpress, which gives false when the row fails
        /// validation and is not saved.
        /// </summary>
        public bool UpdateCurrentRow() { GridControl?.EditRow(true); return true; }

        public int SelectedRowsCount { get { return GetSelectedRows().Length; } }
        /// <summary>
        /// Only the focused row counts here, even with MultiSelect on in row or cell mode, unlike
        /// DevExpress, which then returns every selected row.
        /// </summary>
        public virtual int[] GetSelectedRows() { return Focused >= 0 ? new[] { Focused } : new int[0]; }
        public void ClearSelection() { GridControl?.Checked.Clear(); GridControl?.Cells.Invalidate(); }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    using DevExpress.XtraGrid.Columns;
    using DevExpress.XtraGrid.Views.Base;

    public enum DrawFocusRectStyle { None, CellFocus, RowFocus }
    public enum GridMultiSelectMode { RowSelect, CellSelect, CheckBoxRowSelect }

    public partial class GridOptionsCustomization
    {
        public bool AllowFilter { get; set; } = true;
        public bool AllowColumnMoving { get; set; } = true;
        public bool AllowColumnResizing { get; set; } = true;
    }
    public partial class GridOptionsDetail { public bool AllowZoomDetail { get; set; } = true; }
    public partial class GridOptionsMenu
    {
        public bool EnableColumnMenu { get; set; } = true;
        public bool EnableFooterMenu { get; set; } = true;
        public bool EnableGroupPanelMenu { get; set; } = true;
    }
    public partial class GridOptionsNavigation { public bool EnterMoveNextColumn { get; set; } }
    public partial class GridOptionsSelection
    {
        public bool MultiSelect { get; set; }
        public GridMultiSelectMode MultiSelectMode { get; set; }
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool UseIndicatorForSelection { get; set; } = true;
    }
    public partial class GridOptionsView
    {
        public bool RowAutoHeight { get; set; }
        public bool ShowFooter { get; set; }
        public bool ShowGroupPanel { get; set; } = true;
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        public bool ShowDetailButtons { get; set; } = true;
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public DefaultBoolean ShowHorizontalLines { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean ShowVerticalLines { get; set; } = DefaultBoolean.Default;
        public bool ShowIndicator { get; set; } = true;
    }
    public partial class GridViewAppearances
    {
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
    }

    public partial class FooterCellInfoArgs { public string DisplayText { get; set; } }
    public partial class FooterCellCustomDrawEventArgs : EventArgs
    {
        public FooterCellCustomDrawEventArgs(GraphicsCache cache, Rectangle bounds, GridColumn column, AppearanceObject appearance, FooterCellInfoArgs info)
        { Cache = cache; Bounds = bounds; Column = column; Appearance = appearance; Info = info; }
        public GraphicsCache Cache { get; }
        public Rectangle Bounds { get; }
        public GridColumn Column { get; }
        public AppearanceObject Appearance { get; }
        public FooterCellInfoArgs Info { get; }
        public bool Handled { get; set; }
    }

    public partial class GridView : ColumnView
    {
        GridOptionsView optionsView; GridOptionsCustomization optionsCustomization; GridViewAppearances appearance;
        protected virtual GridOptionsView CreateOptionsView() { return new GridOptionsView(); }
        protected virtual GridOptionsCustomization CreateOptionsCustomization() { return new GridOptionsCustomization(); }
        protected virtual GridViewAppearances CreateAppearance() { return new GridViewAppearances(); }
        public GridOptionsView OptionsView { get { return optionsView ?? (optionsView = CreateOptionsView()); } }
        public GridOptionsCustomization OptionsCustomization { get { return optionsCustomization ?? (optionsCustomization = CreateOptionsCustomization()); } }
        public GridViewAppearances Appearance { get { return appearance ?? (appearance = CreateAppearance()); } }
        public GridOptionsDetail OptionsDetail { get; } = new GridOptionsDetail();
        public GridOptionsMenu OptionsMenu { get; } = new GridOptionsMenu();
        public GridOptionsNavigation OptionsNavigation { get; } = new GridOptionsNavigation();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public int ColumnPanelRowHeight { get; set; } = -1;
        public Rectangle CustomizationFormBounds { get; set; }
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public int RowHeight { get; set; } = -1;

        internal bool CheckBoxSelect { get { return OptionsSelection.MultiSelect && OptionsSelection.MultiSelectMode == GridMultiSelectMode.CheckBoxRowSelect; } }
        // Rows ticked in the check-box column, else the focused row.
        public override int[] GetSelectedRows()
        {
            if (!CheckBoxSelect || GridControl == null) return base.GetSelectedRows();
            GridControl.PostEditor();
            return GridControl.Checked.Where(i => i < DataRowCount).OrderBy(i => i).ToArray();
        }
        // Summaries are computed when read: these only repaint the footer.
        public void UpdateSummary() { GridControl?.InvalidateFooter(); }
        public void UpdateTotalSummary() { GridControl?.InvalidateFooter(); }
    }
}

namespace DevExpress.XtraGrid.Views.BandedGrid
{
    using DevExpress.XtraGrid.Columns;
    using DevExpress.XtraGrid.Views.Grid;

    public partial class BandedGridColumn : GridColumn
    {
        internal GridBand OwnerBand;
        public bool AutoFillDown { get; set; }
    }
    public partial class BandedGridColumnCollection : List<BandedGridColumn>
    {
        readonly GridBand owner;
        internal BandedGridColumnCollection(GridBand owner) { this.owner = owner; }
        public new void Add(BandedGridColumn column) { column.OwnerBand = owner; base.Add(column); owner.View?.LayoutChanged(); }
    }

    public partial class GridBand : Component
    {
        internal BandedGridView View;
        public GridBand() { Columns = new BandedGridColumnCollection(this); }
        public string Name { get; set; }
        public string Caption { get; set; }
        public BandedGridColumnCollection Columns { get; }
        public int VisibleIndex { get; set; }
        public int Width { get; set; }
    }
    public partial class GridBandCollection : List<GridBand>
    {
        readonly BandedGridView owner;
        internal GridBandCollection(BandedGridView owner) { this.owner = owner; }
        public new void AddRange(IEnumerable<GridBand> bands) { foreach (var b in bands) { b.View = owner; Add(b); } owner.LayoutChanged(); }
    }

    public partial class BandedGridOptionsCustomization : GridOptionsCustomization
    {
        public bool AllowBandMoving { get; set; } = true;
        public bool AllowBandResizing { get; set; } = true;
    }
    public partial class BandedGridOptionsView : GridOptionsView { public bool ShowBands { get; set; } = true; }
    public partial class BandedGridViewAppearances : GridViewAppearances { public AppearanceObject BandPanel { get; } = new AppearanceObject(); }

    public partial class BandedGridView : GridView
    {
        public BandedGridView() { Bands = new GridBandCollection(this); }
        protected override GridOptionsView CreateOptionsView() { return new BandedGridOptionsView(); }
        protected override GridOptionsCustomization CreateOptionsCustomization() { return new BandedGridOptionsCustomization(); }
        protected override GridViewAppearances CreateAppearance() { return new BandedGridViewAppearances(); }
        public new BandedGridOptionsView OptionsView { get { return (BandedGridOptionsView)base.OptionsView; } }
        public new BandedGridOptionsCustomization OptionsCustomization { get { return (BandedGridOptionsCustomization)base.OptionsCustomization; } }
        public new BandedGridViewAppearances Appearance { get { return (BandedGridViewAppearances)base.Appearance; } }
        public GridBandCollection Bands { get; }
        public int BandPanelRowHeight { get; set; } = -1;

        // The visible columns of each band, bands in their order.
        internal override IEnumerable<GridColumn> DisplayedColumns()
        {
            if (Bands.Count == 0) return base.DisplayedColumns();
            return Bands.OrderBy(b => b.VisibleIndex).SelectMany(b => b.Columns.Where(c => c.Visible)).Cast<GridColumn>();
        }
    }
}

namespace DevExpress.XtraGrid.Views.Card
{
    public partial class CardView : DevExpress.XtraGrid.Views.Base.ColumnView
    {
        public int FocusedCardTopFieldIndex { get; set; }
    }
}
