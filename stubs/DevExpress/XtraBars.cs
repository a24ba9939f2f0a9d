// Stand-in for DevExpress.XtraBars (bar manager, popup menu, dock controls) and DevExpress.XtraBars.Ribbon
// (backstage view), written from the calls of FACTURAprj.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraEditors;

namespace DevExpress.XtraBars
{
    public partial class BarItem : Component
    {
        /// <summary>
        /// Bar, menu and backstage classes rebuilt from WinForms controls. A PopupMenu shows its
        /// linked items' captions in a ContextMenuStrip and reports a click through
        /// BarManager.RaiseItemClick. A BackstageViewControl lists its tab items as buttons in a
        /// left strip and shows only the selected tab's ContentControl beside it.
        /// </summary>
        public string Caption { get; set; }
        public int Id { get; set; }
        public string Name { get; set; }
        public BarManager Manager { get; set; }
    }
    public partial class BarButtonItem : BarItem { }
    public partial class BarItemCollection : List<BarItem> { }

    public partial class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }
    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public partial class BarDockControl : Control { }
    public partial class BarDockControlCollection : List<BarDockControl> { }

    public partial class BarManager : Component, ISupportInitialize
    {
        public BarManager() { }
        public BarManager(IContainer container) { container?.Add(this); }
        public event ItemClickEventHandler ItemClick;
        public BarDockControlCollection DockControls { get; } = new BarDockControlCollection();
        public ContainerControl Form { get; set; }
        public BarItemCollection Items { get; } = new BarItemCollection();
        public int MaxItemId { get; set; }
        public void RaiseItemClick(BarItem item) { ItemClick?.Invoke(this, new ItemClickEventArgs(item)); }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }
    public partial class LinksInfo : List<LinkPersistInfo> { }

    // A menu of bar items; the chosen one is reported to Manager.ItemClick.
    public partial class PopupMenu : Component, ISupportInitialize, IDXDropDownControl
    {
        public PopupMenu() { }
        public PopupMenu(IContainer container) { container?.Add(this); }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarManager Manager { get; set; }
        public string Name { get; set; }
        /// <summary>
        /// A click raises only the BarManager's ItemClick; DevExpress also raises the item's own
        /// ItemClick, which this stub's BarItem does not have.
        /// </summary>
        public void Show(Control owner, Point location)
        {
            var menu = new ContextMenuStrip();
            foreach (var link in LinksPersistInfo)
            {
                var item = link.Item;
                menu.Items.Add(item.Caption, null, (s, e) => (item.Manager ?? Manager)?.RaiseItemClick(item));
            }
            menu.Show(owner, location);
        }
        public void ShowPopup(Point screenPoint) { Show(null, screenPoint); }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraBars.Ribbon
{
    public enum BackstageViewPaintStyle { Default, Flat, Skin }
    public enum BackstageViewStyle { Default, Office2010, Office2013 }
    public enum RibbonControlColorScheme { Default, Yellow, Blue, Green, Orange, DarkBlue, Teal, Red, Purple, Black }

    public partial class BackstageViewItemBase : Component
    {
        public string Caption { get; set; }
        public string Name { get; set; }
    }
    public partial class BackstageViewTabItem : BackstageViewItemBase
    {
        public AppearanceObject AppearanceHover { get; } = new AppearanceObject();
        public AppearanceObject AppearanceSelected { get; } = new AppearanceObject();
        public BackstageViewClientControl ContentControl { get; set; }
        public DefaultBoolean AllowGlyphSkinning { get; set; }
        public bool Selected { get; set; }
    }
    public partial class BackstageViewItemCollection : List<BackstageViewItemBase> { }

    public partial class BackstageViewItemEventArgs : EventArgs
    {
        public BackstageViewItemEventArgs(BackstageViewItemBase item) { Item = item; }
        public BackstageViewItemBase Item { get; }
    }
    public delegate void BackstageViewItemEventHandler(object sender, BackstageViewItemEventArgs e);

    public partial class BackstageViewClientControl : ScrollableControl
    {
        public BackstageViewClientControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    // A list of tab captions on the left; the selected tab's ContentControl fills the rest.
    public partial class BackstageViewControl : Control, ISupportInitialize
    {
        const int StripWidth = 170;
        readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Left, Width = StripWidth, FlowDirection = FlowDirection.TopDown, BackColor = Color.FromArgb(30, 30, 30) };
        BackstageViewTabItem selected;
        public BackstageViewControl() { Controls.Add(strip); Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public event BackstageViewItemEventHandler SelectedTabChanged;
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public BackstageViewItemCollection Items { get; } = new BackstageViewItemCollection();
        /// <summary>
        /// CaptionHorizontalAlignment, ColorScheme, ItemsContentPadding, PaintStyle and Style are
        /// only stored; the strip always uses the fixed dark colours and left-aligned captions
        /// below, whereas in DevExpress these settings change how the view is drawn.
        /// </summary>
        public ItemHorizontalAlignment CaptionHorizontalAlignment { get; set; }
        public RibbonControlColorScheme ColorScheme { get; set; }
        public Padding ItemsContentPadding { get; set; }
        public BackstageViewPaintStyle PaintStyle { get; set; }
        public BackstageViewStyle Style { get; set; }
        IEnumerable<BackstageViewTabItem> Tabs { get { return Items.OfType<BackstageViewTabItem>(); } }
        public BackstageViewTabItem SelectedTab
        {
            get { return selected; }
            set
            {
                if (selected == value) return;
                selected = value;
                foreach (var t in Tabs) { t.Selected = t == value; if (t.ContentControl != null) t.ContentControl.Visible = t == value; }
                if (value?.ContentControl != null) value.ContentControl.Bounds = new Rectangle(StripWidth, 0, Math.Max(0, Width - StripWidth), Height);
                BuildStrip();
                if (value != null) SelectedTabChanged?.Invoke(this, new BackstageViewItemEventArgs(value));
            }
        }
        public int SelectedTabIndex { get { return Tabs.ToList().IndexOf(selected); } set { SelectedTab = value >= 0 && value < Tabs.Count() ? Tabs.ElementAt(value) : null; } }
        protected override void OnResize(EventArgs e) { base.OnResize(e); if (selected?.ContentControl != null) selected.ContentControl.Bounds = new Rectangle(StripWidth, 0, Math.Max(0, Width - StripWidth), Height); }
        void BuildStrip()
        {
            strip.Controls.Clear();
            foreach (var t in Tabs)
            {
                var tab = t;
                var b = new Button { Text = t.Caption, Width = StripWidth - 8, Height = 36, FlatStyle = FlatStyle.Flat, ForeColor = Color.White, TextAlign = ContentAlignment.MiddleLeft, BackColor = t == selected ? Color.FromArgb(70, 70, 70) : strip.BackColor };
                b.FlatAppearance.BorderSize = 0;
                b.Click += (s, e) => SelectedTab = tab;
                strip.Controls.Add(b);
            }
        }
        protected override void OnCreateControl() { base.OnCreateControl(); BuildStrip(); if (selected == null) SelectedTab = Tabs.FirstOrDefault(t => t.Selected) ?? Tabs.FirstOrDefault(); }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
