// Stand-in for the DevExpress TileControl (the menu of tiles), written from the calls of FACTURAprj:
// groups of tiles with an image and a text; clicking a tile raises ItemClick with the tile.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraEditors
{
    public enum TileControlImageToTextAlignment { Default, None, Left, Top, Right, Bottom }
    public enum TileItemContentAlignment { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight, Manual }
    public enum TileItemSize { Default, Small, Medium, Wide, Large }

    public partial class TileItemEventArgs : EventArgs
    {
        public TileItemEventArgs(TileItem item) { Item = item; }
        public TileItem Item { get; }
    }
    public delegate void TileItemClickEventHandler(object sender, TileItemEventArgs e);

    public partial class TileItemAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Hovered { get; } = new AppearanceObject();
    }

    public partial class TileItemElement
    {
        public string Text { get; set; }
        public int ImageIndex { get; set; } = -1;
        public TileItemContentAlignment ImageAlignment { get; set; }
        public TileControlImageToTextAlignment ImageToTextAlignment { get; set; }
        public int ImageToTextIndent { get; set; }
        public TileItemContentAlignment TextAlignment { get; set; }
    }
    public partial class TileItemElementCollection : List<TileItemElement> { }

    public partial class TileItem : Component
    {
        public TileItemAppearances AppearanceItem { get; } = new TileItemAppearances();
        public TileItemElementCollection Elements { get; } = new TileItemElementCollection();
        public int Id { get; set; }
        public TileItemSize ItemSize { get; set; }
        public string Name { get; set; }
        public object Tag { get; set; }
        public DefaultBoolean AllowGlyphSkinning { get; set; }
        // The text of the tile: that of its first element.
        public string Text { get { return Elements.Count > 0 ? Elements[0].Text : ""; } set { if (Elements.Count == 0) Elements.Add(new TileItemElement()); Elements[0].Text = value; } }
    }
    public partial class TileItemCollection : List<TileItem> { }

    public partial class TileGroup : Component
    {
        public TileItemCollection Items { get; } = new TileItemCollection();
        public string Text { get; set; }
        public string Name { get; set; }
    }
    public partial class TileGroupCollection : List<TileGroup> { }

    public partial class TileControl : ScrollableControl
    {
        public TileControl() { AutoScroll = true; }
        public event TileItemClickEventHandler ItemClick;
        public AppearanceObject AppearanceGroupText { get; } = new AppearanceObject();
        public TileItemAppearances AppearanceItem { get; } = new TileItemAppearances();
        public TileGroupCollection Groups { get; } = new TileGroupCollection();
        public object Images { get; set; }
        public int ItemSize { get; set; } = 120;
        public int MaxId { get; set; }
        public Size DragSize { get; set; }
        public int IndentBetweenGroups { get; set; } = 56;
        public int IndentBetweenItems { get; set; } = 8;
        public TileItemContentAlignment ItemImageAlignment { get; set; }
        public int RowCount { get; set; }
        public VertAlignment VerticalContentAlignment { get; set; }
        protected override void OnCreateControl() { base.OnCreateControl(); BuildTiles(); }
        protected override void OnResize(EventArgs e) { base.OnResize(e); if (Created) BuildTiles(); }

        // Lays the tiles out in columns, group after group, each group headed by its text.
        void BuildTiles()
        {
            SuspendLayout();
            Controls.Clear();
            int gap = Math.Max(IndentBetweenItems, 2), size = ItemSize, top = 40, x = 20;
            int rows = RowCount > 0 ? RowCount : Math.Max(1, (Height - top) / (size + gap));
            var groupFont = AppearanceGroupText.Font ?? new Font(Font.FontFamily, 11f);
            foreach (var g in Groups)
            {
                if (g.Items.Count == 0) continue;
                Controls.Add(new Label { Text = g.Text, Location = new Point(x, 8), AutoSize = true, Font = groupFont, BackColor = Color.Transparent, ForeColor = AppearanceGroupText.ForeColor.IsEmpty ? ForeColor : AppearanceGroupText.ForeColor });
                int col = 0, row = 0, colWidth = 0;
                foreach (var it in g.Items)
                {
                    // DevExpress makes a Large tile two rows tall as well as two columns wide, and
                    // a Small tile half as tall as a medium one. In this stub every tile is
                    // ItemSize high and only the width changes: with the default 120 and a gap of
                    // 8, Wide and Large are 248 wide and Small is 60.
                    int w = it.ItemSize == TileItemSize.Wide || it.ItemSize == TileItemSize.Large ? 2 * size + gap : it.ItemSize == TileItemSize.Small ? size / 2 : size;
                    var b = new Button { FlatStyle = FlatStyle.Flat, Size = new Size(w, size), Location = new Point(x + col, top + row * (size + gap)), Text = it.Text, Tag = it, TextImageRelation = TextImageRelation.ImageAboveText, ForeColor = Color.White, TabStop = false };
                    b.FlatAppearance.BorderSize = 0;
                    // This stub applies only the Normal appearance and never reads Hovered.
                    // DevExpress switches a tile to its Hovered appearance when the mouse is over
                    // it.
                    var n = it.AppearanceItem.Normal;
                    b.BackColor = n.BackColor.IsEmpty ? Color.FromArgb(40, 120, 200) : n.BackColor;
                    b.Font = n.Font ?? AppearanceItem.Normal.Font ?? Font;
                    if (!n.ForeColor.IsEmpty) b.ForeColor = n.ForeColor;
                    var ic = Images as ImageCollection;
                    if (ic != null && it.Elements.Count > 0) b.Image = ic.GetImage(it.Elements.FirstOrDefault(el => el.ImageIndex >= 0)?.ImageIndex ?? -1);
                    b.Click += (s, e) => ItemClick?.Invoke(this, new TileItemEventArgs((TileItem)((Control)s).Tag));
                    Controls.Add(b);
                    colWidth = Math.Max(colWidth, w);
                    if (++row >= rows) { row = 0; col += colWidth + gap; colWidth = 0; }
                }
                x += col + colWidth + (row == 0 ? -gap : 0) + Math.Max(IndentBetweenGroups, 24);
            }
            ResumeLayout();
        }
    }
}
