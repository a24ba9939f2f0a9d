// Stand-in for DevExpress XtraReports (DevExpress.XtraReports.UI): the report object model the program's
// report classes are built from (bands of labels, table cells, panels, lines, page info), parameters by
// name, data filled from the report's own DataAdapter, calculated fields, BeforePrint events, and
// CreateDocument, which lays the rows out top to bottom into A4 pages of positioned text and lines.
// Units are hundredths of an inch. Written from the program's callers; no vendor code was used.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using System.Linq;
using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.Drawing;

namespace DevExpress.XtraReports.UI
{
    public partial class XRControlCollection : List<XRControl>
    {
        public void AddRange(XRControl[] controls) { base.AddRange(controls); }
    }

    public partial class XRBinding
    {
        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString = null)
        { PropertyName = propertyName; DataMember = dataMember; FormatString = formatString; }
        public string PropertyName { get; set; }
        public string DataMember { get; set; }
        public string FormatString { get; set; }
    }

    public partial class XRBindingCollection : List<XRBinding>
    {
        public void AddRange(XRBinding[] bindings) { base.AddRange(bindings); }
    }

    public enum SummaryRunning { None, Report }
    public enum SummaryFunc { Sum, Count }

    public partial class XRSummary
    {
        public XRSummary() { }
        public XRSummary(SummaryRunning running, SummaryFunc func, string formatString)
        { Running = running; Func = func; FormatString = formatString; }
        public SummaryRunning Running { get; set; }
        public SummaryFunc Func { get; set; }
        public string FormatString { get; set; }
    }

    public partial class XRControl : Component
    {
        internal static readonly Font DefaultFont = new Font("Arial", 9f);
        public string Name { get; set; }
        public virtual string Text { get; set; } = "";
        public PointF LocationF { get; set; }
        public SizeF SizeF { get; set; }
        public float WidthF { get => SizeF.Width; set => SizeF = new SizeF(value, SizeF.Height); }
        public float HeightF { get => SizeF.Height; set => SizeF = new SizeF(SizeF.Width, value); }
        public Font Font { get; set; } = DefaultFont;
        public Color ForeColor { get; set; } = Color.Black;
        public Color BackColor { get; set; } = Color.Transparent;
        public Color BorderColor { get; set; } = Color.Black;
        public BorderSide Borders { get; set; }
        public TextAlignment TextAlignment { get; set; } = TextAlignment.TopLeft;
        public bool WordWrap { get; set; } = true;
        public bool CanGrow { get; set; } = true;
        public bool Visible { get; set; } = true;
        public XRControlCollection Controls { get; } = new XRControlCollection();
        public XRBindingCollection DataBindings { get; } = new XRBindingCollection();
        public XRSummary Summary { get; set; }
        public event PrintEventHandler BeforePrint;
        internal void RaiseBeforePrint(PrintEventArgs e) { BeforePrint?.Invoke(this, e); }
    }

    public partial class XRLabel : XRControl { }
    public partial class XRTableCell : XRLabel { }
    public partial class XRPanel : XRControl { }
    public partial class XRLine : XRControl { public float LineWidth { get; set; } = 1f; }

    /// <summary>Page number text; Format takes {0} = page, {1} = page count.</summary>
    public partial class XRPageInfo : XRLabel { public string Format { get; set; } = "{0} / {1}"; }

    /// <summary>Vertical line at LocationF.X from the top of StartBand to the bottom of EndBand on every page.</summary>
    public partial class XRCrossBandLine : XRControl
    {
        public Band StartBand { get; set; }
        public Band EndBand { get; set; }
        public float LineWidth { get; set; } = 1f;
    }

    public abstract partial class Band : XRControl { }
    public partial class ReportHeaderBand : Band { }
    public partial class PageHeaderBand : Band { }
    public partial class DetailBand : Band { }
    public partial class PageFooterBand : Band { }
    public partial class ReportFooterBand : Band { }

    public partial class BandCollection : List<Band>
    {
        public void AddRange(Band[] bands) { base.AddRange(bands); }
    }

    /// <summary>A column added to the report's data: Expression in DataColumn.Expression syntax.</summary>
    public partial class CalculatedField : Component
    {
        public string Name { get; set; }
        public string Expression { get; set; }
        public Type FieldType { get; set; } = typeof(object);
    }

    public partial class Parameter : Component
    {
        public string Name { get; set; }
        public object Value { get; set; }
    }

    public partial class ParameterCollection : List<Parameter>
    {
        public Parameter this[string name] => this.First(p => p.Name == name);
        public void AddRange(Parameter[] ps) { base.AddRange(ps); }
    }

    public partial class XtraReportWatermark
    {
        public string Text { get; set; } = "";
        public DirectionMode TextDirection { get; set; } = DirectionMode.ForwardDiagonal;
        public Font Font { get; set; } = new Font("Verdana", 72f);
        public Color ForeColor { get; set; } = Color.Red;
        public int TextTransparency { get; set; } = 50;
        public bool ShowBehind { get; set; } = true;
    }

    internal enum ItemKind { Text, Line, Fill }

    /// <summary>One positioned element of a laid-out page (a line of text, a line or a filled box).</summary>
    internal sealed class PageItem
    {
        public ItemKind Kind;
        public RectangleF R;            // Text/Fill box; Line: from (Left,Top) to (Right,Bottom)
        public string Text;
        public Font Font;
        public Color Color;
        public StringAlignment Align;
        public float Width;
        public bool PageInfo;           // Text is a page-number format
    }

    internal sealed class ReportPage
    {
        public readonly List<PageItem> Items = new List<PageItem>();
        public readonly List<Tuple<Band, float, float>> Placed = new List<Tuple<Band, float, float>>();
    }

    public partial class XtraReport : Component
    {
        public BandCollection Bands { get; } = new BandCollection();
        public XRControlCollection CrossBandControls { get; } = new XRControlCollection();
        public List<CalculatedField> CalculatedFields { get; } = new List<CalculatedField>();
        public ParameterCollection Parameters { get; } = new ParameterCollection();
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        /// <summary>Filled into a new DataTable by CreateDocument; "@Name" in its SQL takes Parameters("Name").</summary>
        public DbDataAdapter DataAdapter { get; set; }
        public Margins Margins { get; set; } = new Margins(50, 50, 50, 50);
        public bool Landscape { get; set; }
        public float Dpi => 100f;
        public ExportOptions ExportOptions { get; } = new ExportOptions();
        public XtraReportWatermark Watermark { get; } = new XtraReportWatermark();
        public int RowCount { get; private set; }
        public event PrintEventHandler BeforePrint;

        internal float PageWidth => Landscape ? 1169f : 827f;
        internal float PageHeight => Landscape ? 827f : 1169f;
        internal List<ReportPage> Pages;
        DataTable table;
        int current;

        public object GetCurrentColumnValue(string columnName)
        {
            if (table == null || current >= table.Rows.Count || !table.Columns.Contains(columnName)) return DBNull.Value;
            return table.Rows[current][columnName];
        }

        DataTable GetData()
        {
            if (DataAdapter != null)
            {
                var cmd = DataAdapter.SelectCommand;
                cmd.Parameters.Clear();
                foreach (var p in Parameters)
                    if (cmd.CommandText.Contains("@" + p.Name))
                    {
                        var dp = cmd.CreateParameter();
                        dp.ParameterName = "@" + p.Name;
                        dp.Value = p.Value ?? DBNull.Value;
                        cmd.Parameters.Add(dp);
                    }
                var t = new DataTable();
                DataAdapter.Fill(t);
                DataSource = t;
            }
            var dt = DataSource as DataTable;
            if (DataSource is DataSet ds) dt = string.IsNullOrEmpty(DataMember) ? ds.Tables[0] : ds.Tables[DataMember];
            if (dt != null)
                foreach (var f in CalculatedFields)
                    if (!dt.Columns.Contains(f.Name)) dt.Columns.Add(f.Name, f.FieldType, f.Expression);
            return dt;
        }

        /// <summary>Runs the report over its data and lays it out into pages.</summary>
        public void CreateDocument()
        {
            table = GetData();
            current = 0;
            int rows = table == null ? 1 : table.Rows.Count;
            RowCount = table == null ? 0 : rows;
            BeforePrint?.Invoke(this, new PrintEventArgs());
            new Layout(this).Run(rows);
        }

        string Format(object v, string fmt)
        {
            if (v == null || v == DBNull.Value) return "";
            return string.IsNullOrEmpty(fmt) ? Convert.ToString(v, CultureInfo.CurrentCulture)
                                             : string.Format(CultureInfo.CurrentCulture, fmt, v);
        }

        void BindText(XRControl c)
        {
            var b = c.DataBindings.FirstOrDefault(x => x.PropertyName == "Text");
            if (b == null || table == null) return;
            if (c.Summary != null && c.Summary.Running == SummaryRunning.Report)
            {
                object v = c.Summary.Func == SummaryFunc.Count ? (object)table.Rows.Count
                    : table.Rows.Cast<DataRow>().Sum(r => r[b.DataMember] == DBNull.Value ? 0m : Convert.ToDecimal(r[b.DataMember]));
                c.Text = Format(v, c.Summary.FormatString ?? b.FormatString);
            }
            else c.Text = Format(GetCurrentColumnValue(b.DataMember), b.FormatString);
        }

        sealed class Layout
        {
            readonly XtraReport rep;
            readonly List<ReportPage> pages = new List<ReportPage>();
            ReportPage page;
            float y, bottom;
            static readonly Graphics meas = Graphics.FromImage(new Bitmap(1, 1));
            static readonly Dictionary<Font, Font> worldFonts = new Dictionary<Font, Font>();

            public Layout(XtraReport r) { rep = r; meas.PageUnit = GraphicsUnit.Pixel; }

            internal static Font World(Font f)
            {
                lock (worldFonts)
                {
                    if (!worldFonts.TryGetValue(f, out var w))
                        worldFonts[f] = w = new Font(f.FontFamily, f.SizeInPoints * 100f / 72f, f.Style, GraphicsUnit.World);
                    return w;
                }
            }

            T Band<T>() where T : Band => rep.Bands.OfType<T>().FirstOrDefault();

            public void Run(int rows)
            {
                NewPage();
                var detail = Band<DetailBand>();
                for (int i = 0; i < rows; i++) Place(detail, i);
                Place(Band<ReportFooterBand>(), Math.Max(0, rows - 1));
                EndPage();
                foreach (var p in pages)
                    foreach (var it in p.Items.Where(x => x.PageInfo))
                        it.Text = string.Format(it.Text, pages.IndexOf(p) + 1, pages.Count);
                rep.Pages = pages;
            }

            void NewPage()
            {
                page = new ReportPage();
                pages.Add(page);
                y = rep.Margins.Top;
                var pf = Band<PageFooterBand>();
                bottom = rep.PageHeight - rep.Margins.Bottom - (pf?.HeightF ?? 0);
                if (pages.Count == 1) Place(Band<ReportHeaderBand>(), 0, false);
                Place(Band<PageHeaderBand>(), rep.current, false);
            }

            void EndPage()
            {
                var pf = Band<PageFooterBand>();
                if (pf != null) { y = bottom; Place(pf, rep.current, false); }
                foreach (var cl in rep.CrossBandControls.OfType<XRCrossBandLine>())
                {
                    var s = page.Placed.FirstOrDefault(p => p.Item1 == cl.StartBand);
                    var e = page.Placed.LastOrDefault(p => p.Item1 == cl.EndBand);
                    if (s == null || e == null) continue;
                    float x = rep.Margins.Left + cl.LocationF.X;
                    page.Items.Add(new PageItem { Kind = ItemKind.Line, R = RectangleF.FromLTRB(x, s.Item2 + cl.LocationF.Y, x, e.Item3), Color = cl.ForeColor, Width = cl.LineWidth });
                }
            }

            void Place(Band band, int row, bool mayBreak = true)
            {
                if (band == null || !band.Visible) return;
                rep.current = row;
                var be = new PrintEventArgs();
                band.RaiseBeforePrint(be);
                if (be.Cancel) return;
                var items = new List<PageItem>();
                float h = Math.Max(band.HeightF, Render(band.Controls, 0, 0, items));
                if (mayBreak && y + h > bottom && page.Items.Count > 0 && page.Placed.Any(p => !(p.Item1 is PageHeaderBand)))
                {
                    EndPage();
                    NewPage();
                    rep.current = row;
                    items.Clear();
                    h = Math.Max(band.HeightF, Render(band.Controls, 0, 0, items));
                }
                foreach (var it in items) it.R.Offset(rep.Margins.Left, y);
                page.Items.AddRange(items);
                page.Placed.Add(Tuple.Create(band, y, y + h));
                y += h;
            }

            float Render(XRControlCollection controls, float ox, float oy, List<PageItem> items)
            {
                float bottom = 0;
                foreach (var c in controls)
                {
                    if (!c.Visible || c is XRCrossBandLine) continue;
                    rep.BindText(c);
                    var e = new PrintEventArgs();
                    c.RaiseBeforePrint(e);
                    if (e.Cancel) continue;
                    var r = new RectangleF(ox + c.LocationF.X, oy + c.LocationF.Y, c.WidthF, c.HeightF);
                    PageItem fill = null;
                    if (c.BackColor.A > 0) items.Add(fill = new PageItem { Kind = ItemKind.Fill, Color = c.BackColor });
                    if (c is XRLine ln)
                        items.Add(new PageItem { Kind = ItemKind.Line, R = new RectangleF(r.X, r.Y + r.Height / 2, r.Width, 0), Color = c.ForeColor, Width = ln.LineWidth });
                    else if (c is XRLabel)
                        r.Height = Text(c, r, items);
                    if (c.Controls.Count > 0)
                        r.Height = Math.Max(r.Height, Render(c.Controls, r.X, r.Y, items) - r.Y);
                    if (fill != null) fill.R = r;
                    Borders(c, r, items);
                    bottom = Math.Max(bottom, r.Bottom);
                }
                return bottom;
            }

            float Text(XRControl c, RectangleF r, List<PageItem> items)
            {
                var f = World(c.Font);
                float lh = f.GetHeight(meas), pad = 2f, w = r.Width - 2 * pad;
                var lines = Wrap(c.Text ?? "", f, c.WordWrap ? w : float.MaxValue);
                float th = lines.Count * lh, h = c.CanGrow ? Math.Max(r.Height, th + 2 * pad) : r.Height;
                int a = (int)c.TextAlignment;       // row-major 3x3: Top/Middle/Bottom x Left/Center/Right
                float ty = r.Y + pad + (a / 3 == 0 ? 0 : (h - 2 * pad - th) / (a / 3 == 1 ? 2 : 1));
                var align = a % 3 == 0 ? StringAlignment.Near : a % 3 == 1 ? StringAlignment.Center : StringAlignment.Far;
                foreach (var s in lines)
                {
                    items.Add(new PageItem { Kind = ItemKind.Text, R = new RectangleF(r.X + pad, ty, w, lh), Text = s, Font = c.Font, Color = c.ForeColor, Align = align, PageInfo = c is XRPageInfo });
                    ty += lh;
                }
                if (c is XRPageInfo pi && items.Count > 0) items[items.Count - 1].Text = pi.Format;
                return h;
            }

            static List<string> Wrap(string text, Font f, float width)
            {
                var res = new List<string>();
                foreach (var para in text.Replace("\r\n", "\n").Split('\n'))
                {
                    string line = "";
                    foreach (var word in para.Split(' '))
                    {
                        string t = line.Length == 0 ? word : line + " " + word;
                        if (line.Length > 0 && meas.MeasureString(t, f, PointF.Empty, StringFormat.GenericTypographic).Width > width)
                        { res.Add(line); line = word; }
                        else line = t;
                    }
                    res.Add(line);
                }
                return res;
            }

            static void Borders(XRControl c, RectangleF r, List<PageItem> items)
            {
                void L(float x1, float y1, float x2, float y2) =>
                    items.Add(new PageItem { Kind = ItemKind.Line, R = RectangleF.FromLTRB(x1, y1, x2, y2), Color = c.BorderColor, Width = 1f });
                if ((c.Borders & BorderSide.Left) != 0) L(r.Left, r.Top, r.Left, r.Bottom);
                if ((c.Borders & BorderSide.Top) != 0) L(r.Left, r.Top, r.Right, r.Top);
                if ((c.Borders & BorderSide.Right) != 0) L(r.Right, r.Top, r.Right, r.Bottom);
                if ((c.Borders & BorderSide.Bottom) != 0) L(r.Left, r.Bottom, r.Right, r.Bottom);
            }
        }
    }
}
