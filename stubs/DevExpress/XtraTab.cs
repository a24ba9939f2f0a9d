// Stand-in for DevExpress.XtraTab (tab control and pages), built on the WinForms TabControl from the calls of FACTURAprj.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraTab
{
    public partial class PageAppearance
    {
        /// <summary>
        /// Header, HeaderActive and HeaderDisabled are never read in this stub, so the headers keep
        /// the WinForms look. DevExpress paints headers with them. Only PageClient reaches a page.
        /// </summary>
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject HeaderActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderDisabled { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    public partial class XtraTabPage : TabPage
    {
        public XtraTabPage() { Appearance.PageClient.Changed += (s, e) => Appearance.PageClient.ApplyTo(this); }
        public new PageAppearance Appearance { get; } = new PageAppearance();
        public bool PageEnabled { get; set; } = true;
        public int TabPageWidth { get; set; }
    }

    // The pages of an XtraTabControl, typed as XtraTabPage.
    public partial class XtraTabPageCollection : IEnumerable<XtraTabPage>
    {
        readonly TabControl.TabPageCollection pages;
        internal XtraTabPageCollection(TabControl.TabPageCollection pages) { this.pages = pages; }
        public XtraTabPage this[int index] { get { return (XtraTabPage)pages[index]; } }
        public int Count { get { return pages.Count; } }
        public void Add(XtraTabPage page) { pages.Add(page); }
        public void AddRange(XtraTabPage[] items) { foreach (var p in items) pages.Add(p); }
        public int IndexOf(XtraTabPage page) { return pages.IndexOf(page); }
        public IEnumerator<XtraTabPage> GetEnumerator() { foreach (TabPage p in pages) yield return (XtraTabPage)p; }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public partial class XtraTabControl : TabControl, ISupportInitialize
    {
        DefaultBoolean showTabHeader = DefaultBoolean.Default;
        public XtraTabControl() { TabPages = new XtraTabPageCollection(base.TabPages); }
        public new XtraTabPageCollection TabPages { get; }
        public XtraTabPage SelectedTabPage { get { return (XtraTabPage)SelectedTab; } set { SelectedTab = value; } }
        public int SelectedTabPageIndex { get { return SelectedIndex; } set { SelectedIndex = value; } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public PageAppearance AppearancePage { get; } = new PageAppearance();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public BorderStyles BorderStyle { get; set; }
        public BorderStyles BorderStylePage { get; set; }
        public string PaintStyleName { get; set; }
        public DefaultBoolean ShowHeaderFocus { get; set; }
        public int TabPageWidth { get; set; }
        // Without headers the pages are switched only by code.
        public DefaultBoolean ShowTabHeader
        {
            get { return showTabHeader; }
            set
            {
                showTabHeader = value;
                if (value != DefaultBoolean.False) return;
                // Setting True or Default later leaves the flat, one-pixel headers in place in
                // this stub, whereas DevExpress shows the headers again.
                base.Appearance = TabAppearance.FlatButtons; SizeMode = TabSizeMode.Fixed; ItemSize = new Size(0, 1);
            }
        }
        protected override void OnSelecting(TabControlCancelEventArgs e)
        {
            var p = e.TabPage as XtraTabPage;
            if (p != null && !p.PageEnabled && e.Action == TabControlAction.Selecting) e.Cancel = true;
            base.OnSelecting(e);
        }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
