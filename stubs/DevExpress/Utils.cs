// Stand-in for DevExpress.Utils, DevExpress.Data, DevExpress.LookAndFeel, DevExpress.Skins and DevExpress.UserSkins
// (appearances, formats, image collections, look-and-feel switches), written from the calls of FACTURAprj.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.IO;
using DevExpress.Utils.Drawing;

namespace DevExpress.Utils
{
    /// <summary>
    /// Plain appearance, format and image helpers built on System.Drawing: an AppearanceObject
    /// raises Changed when its back colour, fore colour or font is set, and the stub controls that
    /// subscribe copy it onto themselves; FormatInfo turns values into text, and ImageCollection
    /// cuts its strip into images of ImageSize width.
    /// </summary>
    public enum DefaultBoolean { True, False, Default }
    public enum EditorShowMode { Default, MouseDown, MouseUp, Click, MouseDownFocused }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, Wrap, NoWrap }

    public partial class AppearanceOptions
    {
        public bool UseBackColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public partial class TextOptions
    {
        public HorzAlignment HAlignment { get; set; }
        public WordWrap WordWrap { get; set; }
    }

    public partial class AppearanceObject
    {
        Color backColor, foreColor; Font font;
        public event EventHandler Changed;
        public Color BackColor { get { return backColor; } set { backColor = value; Options.UseBackColor = true; OnChanged(); } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; Options.UseForeColor = true; OnChanged(); } }
        public Font Font { get { return font; } set { font = value; Options.UseFont = true; OnChanged(); } }
        public Color BorderColor { get; set; }
        public LinearGradientMode GradientMode { get; set; }
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();
        protected void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public void DrawBackground(GraphicsCache cache, Rectangle bounds)
        {
            using (var b = new SolidBrush(backColor.IsEmpty ? SystemColors.Control : backColor)) cache.Graphics.FillRectangle(b, bounds);
        }
        public void DrawString(GraphicsCache cache, string text, Rectangle bounds)
        {
            var f = StringFormat.GenericDefault.Clone() as StringFormat;
            f.Alignment = TextOptions.HAlignment == HorzAlignment.Far ? StringAlignment.Far : TextOptions.HAlignment == HorzAlignment.Center ? StringAlignment.Center : StringAlignment.Near;
            f.LineAlignment = StringAlignment.Center;
            using (var b = new SolidBrush(foreColor.IsEmpty ? SystemColors.ControlText : foreColor))
                cache.Graphics.DrawString(text, font ?? SystemFonts.DefaultFont, b, bounds, f);
        }
        // Copies the colours and font set here onto a control.
        internal void ApplyTo(System.Windows.Forms.Control c)
        {
            if (!backColor.IsEmpty) try { c.BackColor = backColor; } catch (ArgumentException) { } // a control without transparency keeps its colour
            if (!foreColor.IsEmpty) c.ForeColor = foreColor;
            if (font != null) c.Font = font;
        }
    }

    public partial class FormatInfo
    {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";
        // Formats a value with FormatString, either "c2"-like or composite "{0:c2}".
        public string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            var fs = FormatString;
            if (FormatType == FormatType.None || string.IsNullOrEmpty(fs)) return Convert.ToString(value, CultureInfo.CurrentCulture);
            try
            {
                if (fs.Contains("{0")) return string.Format(CultureInfo.CurrentCulture, fs, value);
                var f = value as IFormattable;
                return f != null ? f.ToString(fs, CultureInfo.CurrentCulture) : value.ToString();
            }
            catch (FormatException) { return Convert.ToString(value, CultureInfo.CurrentCulture); }
        }
    }

    public partial class Images : List<Image>
    {
        /// <summary>
        /// The name is dropped in this stub, so images can only be found by index; in DevExpress,
        /// SetKeyName gives the image a key.
        /// </summary>
        public void SetKeyName(int index, string name) { }
    }

    // The image strip of an ImageCollection as a form's .resx holds it: one PNG with the images side by side.
    [TypeConverter(typeof(ImageCollectionStreamerConverter))]
    public partial class ImageCollectionStreamer
    {
        public Image Strip { get; }
        public ImageCollectionStreamer(Image strip) { Strip = strip; }
    }

    public class ImageCollectionStreamerConverter : TypeConverter
    {
        public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType) { return sourceType == typeof(byte[]) || base.CanConvertFrom(context, sourceType); }
        public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value)
        {
            var bytes = value as byte[];
            if (bytes == null) return base.ConvertFrom(context, culture, value);
            return new ImageCollectionStreamer(new Bitmap(new MemoryStream(bytes)));
        }
    }

    public partial class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }
        public Size ImageSize { get; set; } = new Size(16, 16);
        public Images Images { get; } = new Images();
        ImageCollectionStreamer stream;
        public ImageCollectionStreamer ImageStream
        {
            get { return stream; }
            set
            {
                stream = value; Images.Clear();
                if (value?.Strip == null) return;
                int w = Math.Max(1, ImageSize.Width), h = value.Strip.Height;
                for (int x = 0; x + w <= value.Strip.Width; x += w)
                {
                    var bmp = new Bitmap(w, h);
                    using (var g = Graphics.FromImage(bmp)) g.DrawImage(value.Strip, new Rectangle(0, 0, w, h), new Rectangle(x, 0, w, h), GraphicsUnit.Pixel);
                    Images.Add(bmp);
                }
            }
        }
        internal Image GetImage(int index) { return index >= 0 && index < Images.Count ? Images[index] : null; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.Utils.Drawing
{
    public enum ItemHorizontalAlignment { Default, Near, Center, Far, Stretch }
    public partial class GraphicsCache
    {
        public GraphicsCache(Graphics g) { Graphics = g; }
        public Graphics Graphics { get; }
    }
}

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }
}

namespace DevExpress.LookAndFeel
{
    public enum LookAndFeelStyle { Flat, UltraFlat, Style3D, Office2003, WindowsXP, Skin }
    // Look and feel: appearance only.
    public partial class UserLookAndFeel
    {
        public static UserLookAndFeel Default { get; } = new UserLookAndFeel();
        /// <summary>
        /// These settings are only stored here and change no painting, unlike DevExpress, where
        /// SkinName and Style switch the drawn look.
        /// </summary>
        public string SkinName { get; set; }
        public bool UseWindowsXPTheme { get; set; }
        public LookAndFeelStyle Style { get; set; }
        public bool UseDefaultLookAndFeel { get; set; } = true;
    }
}

namespace DevExpress.Skins
{
    public static partial class SkinManager { public static void EnableFormSkins() { } }
}

namespace DevExpress.UserSkins
{
    public static partial class BonusSkins { public static void Register() { } }
}
