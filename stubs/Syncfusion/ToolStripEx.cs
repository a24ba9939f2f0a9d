// Stand-in for Syncfusion's ToolStripEx (Syncfusion.Windows.Forms.Tools): a WinForms ToolStrip with the
// appearance properties FACTURAprj's designers set; they change nothing here.
using System.Drawing;
using System.Windows.Forms;

namespace Syncfusion.Windows.Forms.Tools
{
    public enum LauncherStyle { Unspecified, Office11, Office12, Office2007, Excel12, Microsoft11, VS2005, VS2010, Metro }
    public enum ToolStripBorderStyle { None, StaticEdge, Etched }
    public enum ToolStripExStyle { Default, Office2007, Office2007Blue, Office2007Lunar, Office2010, Office2010Blue, Office2013, VS2010, Metro }

    public partial class ToolStripEx : ToolStrip
    {
        public ToolStripBorderStyle BorderStyle { get; set; }
        public Image Image { get; set; }
        public LauncherStyle LauncherStyle { get; set; }
        public bool Office12Mode { get; set; }
        public bool ShowCaption { get; set; }
        public bool ShowLauncher { get; set; }
        public ToolStripExStyle VisualStyle { get; set; }

        // As on .NET, an item's PerformClick reaches ItemClicked (Mono raises only the item's Click);
        // a mouse click, which Mono already reports to ItemClicked before Click, is not reported twice.
        ToolStripItem reported;
        protected override void OnItemClicked(ToolStripItemClickedEventArgs e) { reported = e.ClickedItem; base.OnItemClicked(e); }
        protected override void OnItemAdded(ToolStripItemEventArgs e)
        {
            base.OnItemAdded(e);
            e.Item.Click += (s, a) =>
            {
                if (reported != s) OnItemClicked(new ToolStripItemClickedEventArgs((ToolStripItem)s));
                reported = null;
            };
        }
    }
}
