// Stand-in for the DevExpress record navigators (DataNavigator over a BindingSource, ControlNavigator of a grid),
// written from the calls of FACTURAprj: buttons, DoClick and the "Rec. {0} di {1}" text.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
    public enum NavigatorButtonType { Custom, First, PrevPage, Prev, Next, NextPage, Last, Append, Remove, Edit, EndEdit, CancelEdit }
    public enum NavigatorButtonsTextLocation { None, Begin, Center, End }
    public interface INavigatableControl { void DoAction(NavigatorButtonType type); }

    public partial class NavigatorButtonBase
    {
        bool enabled = true, visible = true; int imageIndex = -1; string hint;
        internal NavigatorButtonsBase Owner;
        internal NavigatorButtonBase(NavigatorButtonType type) { ButtonType = type; }
        public NavigatorButtonType ButtonType { get; }
        public bool Enabled { get { return enabled; } set { enabled = value; Owner?.Changed(); } }
        public bool Visible { get { return visible; } set { visible = value; Owner?.Changed(); } }
        public int ImageIndex { get { return imageIndex; } set { imageIndex = value; Owner?.Changed(); } }
        public string Hint { get { return hint; } set { hint = value; Owner?.Changed(); } }
        internal string DefaultHint
        {
            get
            {
                switch (ButtonType)
                {
                    case NavigatorButtonType.First: return Localizer.Active.GetLocalizedString(StringId.NavigatorFirstButtonHint);
                    case NavigatorButtonType.Prev: return Localizer.Active.GetLocalizedString(StringId.NavigatorPreviousButtonHint);
                    case NavigatorButtonType.Next: return Localizer.Active.GetLocalizedString(StringId.NavigatorNextButtonHint);
                    case NavigatorButtonType.Last: return Localizer.Active.GetLocalizedString(StringId.NavigatorLastButtonHint);
                    case NavigatorButtonType.Append: return Localizer.Active.GetLocalizedString(StringId.NavigatorAppendButtonHint);
                    case NavigatorButtonType.Remove: return Localizer.Active.GetLocalizedString(StringId.NavigatorRemoveButtonHint);
                    case NavigatorButtonType.EndEdit: return Localizer.Active.GetLocalizedString(StringId.NavigatorEndEditButtonHint);
                    case NavigatorButtonType.CancelEdit: return Localizer.Active.GetLocalizedString(StringId.NavigatorCancelEditButtonHint);
                    default: return "";
                }
            }
        }
    }
    public partial class NavigatorButton : NavigatorButtonBase { internal NavigatorButton(NavigatorButtonType type) : base(type) { } }

    public partial class NavigatorButtonsBase
    {
        internal readonly NavigatorBase Navigator;
        internal readonly List<NavigatorButton> All = new List<NavigatorButton>();
        object imageList;
        internal NavigatorButtonsBase(NavigatorBase navigator)
        {
            Navigator = navigator;
            First = Add(NavigatorButtonType.First); PrevPage = Add(NavigatorButtonType.PrevPage); Prev = Add(NavigatorButtonType.Prev);
            Next = Add(NavigatorButtonType.Next); NextPage = Add(NavigatorButtonType.NextPage); Last = Add(NavigatorButtonType.Last);
            Append = Add(NavigatorButtonType.Append); Remove = Add(NavigatorButtonType.Remove); Edit = Add(NavigatorButtonType.Edit);
            EndEdit = Add(NavigatorButtonType.EndEdit); CancelEdit = Add(NavigatorButtonType.CancelEdit);
            Edit.Visible = false;
        }
        NavigatorButton Add(NavigatorButtonType t) { var b = new NavigatorButton(t) { Owner = this }; All.Add(b); return b; }
        internal void Changed() { Navigator.RefreshButtons(); }
        public NavigatorButton First { get; }
        public NavigatorButton PrevPage { get; }
        public NavigatorButton Prev { get; }
        public NavigatorButton Next { get; }
        public NavigatorButton NextPage { get; }
        public NavigatorButton Last { get; }
        public NavigatorButton Append { get; }
        public NavigatorButton Remove { get; }
        public NavigatorButton Edit { get; }
        public NavigatorButton EndEdit { get; }
        public NavigatorButton CancelEdit { get; }
        public object ImageList { get { return imageList; } set { imageList = value; Changed(); } }
        /// <summary>
        /// In this stub the value is only stored and never read, so holding a button down acts
        /// once. In DevExpress, when this is true, the action repeats while the button is held.
        /// </summary>
        public bool EnabledAutoRepeat { get; set; }
        public void DoClick(NavigatorButtonBase button) { Navigator.DoAction(button.ButtonType); }
    }
    public partial class DataNavigatorButtons : NavigatorButtonsBase { internal DataNavigatorButtons(NavigatorBase n) : base(n) { } }
    public partial class ControlNavigatorButtons : NavigatorButtonsBase { internal ControlNavigatorButtons(NavigatorBase n) : base(n) { } }

    // A row of buttons and a "record {0} of {1}" text.
    public abstract partial class NavigatorBase : BaseStyleControl
    {
        readonly ToolTip tips = new ToolTip();
        readonly Dictionary<NavigatorButton, Button> shown = new Dictionary<NavigatorButton, Button>();
        string textFormat;
        NavigatorButtonsTextLocation textLocation = NavigatorButtonsTextLocation.Center;
        protected NavigatorBase() { SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer, true); Size = new Size(200, 24); }
        internal abstract NavigatorButtonsBase ButtonsBase { get; }
        public string TextStringFormat { get { return textFormat ?? Localizer.Active.GetLocalizedString(StringId.NavigatorTextStringFormat); } set { textFormat = value; RefreshButtons(); } }
        public NavigatorButtonsTextLocation TextLocation { get { return textLocation; } set { textLocation = value; RefreshButtons(); } }
        /// <summary>
        /// In this stub the value is only stored: every button is a flat WinForms button with no
        /// border, whatever this is set to. DevExpress paints the navigator's buttons in the chosen
        /// border style.
        /// </summary>
        public BorderStyles ButtonStyle { get; set; }
        public bool ShowToolTips { get; set; } = true;
        internal abstract void DoAction(NavigatorButtonType type);
        protected abstract int Position { get; }
        protected abstract int RecordCount { get; }
        protected override void OnCreateControl() { base.OnCreateControl(); RefreshButtons(); }

        internal void RefreshButtons()
        {
            var bs = ButtonsBase;
            if (bs == null) return;
            int x = 2, pos = Position, count = RecordCount;
            foreach (var nb in bs.All)
            {
                Button b;
                if (!shown.TryGetValue(nb, out b))
                {
                    b = new Button { FlatStyle = FlatStyle.Flat, TabStop = false, Size = new Size(22, 20), ImageAlign = ContentAlignment.MiddleCenter };
                    b.FlatAppearance.BorderSize = 0;
                    b.Click += (s, e) => bs.DoClick(nb);
                    shown[nb] = b;
                    Controls.Add(b);
                }
                b.Visible = nb.Visible;
                var il = bs.ImageList as ImageList; var ic = bs.ImageList as DevExpress.Utils.ImageCollection;
                b.Image = nb.ImageIndex < 0 ? null : il != null && nb.ImageIndex < il.Images.Count ? il.Images[nb.ImageIndex] : ic?.GetImage(nb.ImageIndex);
                // When a button has no image, this stub writes a text glyph on it. DevExpress
                // draws its own skin images for the standard buttons.
                b.Text = b.Image == null ? Glyph(nb.ButtonType) : "";
                tips.SetToolTip(b, ShowToolTips ? nb.Hint ?? nb.DefaultHint : null);
                var t2 = nb.ButtonType;
                bool auto = t2 == NavigatorButtonType.First || t2 == NavigatorButtonType.Prev || t2 == NavigatorButtonType.PrevPage ? pos > 0
                          : t2 == NavigatorButtonType.Next || t2 == NavigatorButtonType.Last || t2 == NavigatorButtonType.NextPage ? pos < count - 1
                          : t2 == NavigatorButtonType.Remove ? count > 0 : true;
                b.Enabled = nb.Enabled && auto;
                if (!nb.Visible) continue;
                b.Location = new Point(x, (Height - b.Height) / 2);
                x += b.Width + 1;
            }
            buttonsWidth = x;
            Invalidate();
        }
        int buttonsWidth;
        static string Glyph(NavigatorButtonType t)
        {
            switch (t)
            {
                case NavigatorButtonType.First: return "|<";
                case NavigatorButtonType.PrevPage: return "<<";
                case NavigatorButtonType.Prev: return "<";
                case NavigatorButtonType.Next: return ">";
                case NavigatorButtonType.NextPage: return ">>";
                case NavigatorButtonType.Last: return ">|";
                case NavigatorButtonType.Append: return "+";
                case NavigatorButtonType.Remove: return "-";
                case NavigatorButtonType.EndEdit: return "\u2713";
                case NavigatorButtonType.CancelEdit: return "x";
                default: return "";
            }
        }
        public string DisplayText { get { return string.Format(TextStringFormat, RecordCount == 0 ? 0 : Position + 1, RecordCount); } }
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (textLocation == NavigatorButtonsTextLocation.None) return;
            var r = new Rectangle(buttonsWidth + 2, 0, Math.Max(0, Width - buttonsWidth - 4), Height);
            var f = TextFormatFlags.VerticalCenter | TextFormatFlags.SingleLine | (textLocation == NavigatorButtonsTextLocation.End ? TextFormatFlags.Right : textLocation == NavigatorButtonsTextLocation.Begin ? TextFormatFlags.Left : TextFormatFlags.HorizontalCenter);
            TextRenderer.DrawText(e.Graphics, DisplayText, Font, r, Enabled ? ForeColor : SystemColors.GrayText, f);
        }
    }

    // Navigates and edits the list of a BindingSource (or any list through the form's BindingContext).
    public partial class DataNavigator : NavigatorBase
    {
        object dataSource; string dataMember = "";
        CurrencyManager cm; BindingSource bs;
        public DataNavigator() { Buttons = new DataNavigatorButtons(this); }
        public DataNavigatorButtons Buttons { get; }
        internal override NavigatorButtonsBase ButtonsBase { get { return Buttons; } }
        public object DataSource { get { return dataSource; } set { dataSource = value; Bind(); } }
        public string DataMember { get { return dataMember; } set { dataMember = value ?? ""; Bind(); } }
        protected override void OnBindingContextChanged(EventArgs e) { base.OnBindingContextChanged(e); Bind(); }
        void Bind()
        {
            if (bs != null) { bs.ListChanged -= Refresh; bs.PositionChanged -= Refresh; }
            if (cm != null) { cm.PositionChanged -= Refresh; cm.ItemChanged -= Refresh; }
            bs = dataMember == "" ? dataSource as BindingSource : null;
            cm = bs != null || dataSource == null || BindingContext == null ? null : BindingContext[dataSource, dataMember] as CurrencyManager;
            if (bs != null) { bs.ListChanged += Refresh; bs.PositionChanged += Refresh; }
            if (cm != null) { cm.PositionChanged += Refresh; cm.ItemChanged += Refresh; }
            RefreshButtons();
        }
        void Refresh(object sender, EventArgs e) { RefreshButtons(); }
        protected override int Position { get { return bs != null ? bs.Position : cm == null ? -1 : cm.Position; } }
        protected override int RecordCount { get { return bs != null ? bs.Count : cm == null ? 0 : cm.Count; } }
        internal override void DoAction(NavigatorButtonType type)
        {
            if (bs == null && cm == null) return;
            int count = RecordCount;
            switch (type)
            {
                case NavigatorButtonType.First: SetPosition(0); break;
                case NavigatorButtonType.Prev: SetPosition(Position - 1); break;
                case NavigatorButtonType.Next: SetPosition(Position + 1); break;
                case NavigatorButtonType.Last: SetPosition(count - 1); break;
                case NavigatorButtonType.PrevPage: SetPosition(Math.Max(0, Position - 10)); break;
                case NavigatorButtonType.NextPage: SetPosition(Math.Min(count - 1, Position + 10)); break;
                case NavigatorButtonType.Append: if (bs != null) bs.AddNew(); else cm.AddNew(); if (RecordCount > count) SetPosition(RecordCount - 1); break;
                case NavigatorButtonType.Remove: if (count > 0) { if (bs != null) bs.RemoveCurrent(); else cm.RemoveAt(cm.Position); } break;
                case NavigatorButtonType.EndEdit: if (bs != null) bs.EndEdit(); else cm.EndCurrentEdit(); break;
                case NavigatorButtonType.CancelEdit: if (bs != null) bs.CancelEdit(); else cm.CancelCurrentEdit(); break;
            }
            RefreshButtons();
        }
        void SetPosition(int p) { if (p < 0 || p >= RecordCount) return; if (bs != null) bs.Position = p; else cm.Position = p; }
    }

    // The navigator of a grid: its buttons act on NavigatableControl.
    public partial class ControlNavigator : NavigatorBase
    {
        public ControlNavigator() { Buttons = new ControlNavigatorButtons(this); }
        public ControlNavigatorButtons Buttons { get; }
        internal override NavigatorButtonsBase ButtonsBase { get { return Buttons; } }
        public INavigatableControl NavigatableControl { get; set; }
        internal override void DoAction(NavigatorButtonType type) { NavigatableControl?.DoAction(type); RefreshButtons(); }
        // Set by the navigated control to show its position and count.
        public int CurrentPosition { get; set; }
        public int CurrentCount { get; set; }
        /// <summary>
        /// DevExpress's navigator asks the INavigatableControl itself for its position, its record
        /// count and which actions are enabled. In this stub the interface has only DoAction, so
        /// the buttons follow CurrentPosition and CurrentCount. Both stay 0 unless the control sets
        /// them, and with 0 and 0 every move button and Remove are disabled: for example, Next
        /// needs 0 &lt; -1.
        /// </summary>
        protected override int Position { get { return CurrentPosition; } }
        protected override int RecordCount { get { return CurrentCount; } }
    }
}
