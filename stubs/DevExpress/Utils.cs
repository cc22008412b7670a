// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.
// Appearance settings (stored; the controls that own them read them), text options, image collections, tool tips.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using DevExpress.Utils.Drawing;

namespace DevExpress.Utils
{
    /// <summary>
    /// Appearance and text options that the stub controls store and read, where each unset colour,
    /// font or alignment falls back to the parent appearance given to the constructor; image
    /// collections whose missing indices give a blank picture; and tool tip containers that only
    /// hold their items.
    /// </summary>
    public enum DefaultBoolean { Default, False, True }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, Wrap, NoWrap }
    public enum Trimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum Locations { Default, Left, Top, Right, Bottom }

    // Colours, font and text layout of an element. A value that is not set comes from the parent appearance
    // (constructor argument), else from the Windows Forms defaults. Setting a value turns its Use* option on.
    public class AppearanceObject
    {
        readonly AppearanceObject parent;
        Color backColor = Color.Empty, backColor2 = Color.Empty, borderColor = Color.Empty, foreColor = Color.Empty;
        Font font; AppearanceOptions options; TextOptions textOptions;

        public AppearanceObject() { }
        public AppearanceObject(AppearanceObject parentAppearance) { parent = parentAppearance; }

        public AppearanceOptions Options => options ?? (options = new AppearanceOptions());
        public TextOptions TextOptions => textOptions ?? (textOptions = new TextOptions(parent?.TextOptions));

        public Color BackColor { get => !backColor.IsEmpty ? backColor : parent?.BackColor ?? Color.Empty; set { backColor = value; Options.UseBackColor = !value.IsEmpty; } }
        public Color BackColor2 { get => !backColor2.IsEmpty ? backColor2 : parent?.BackColor2 ?? Color.Empty; set => backColor2 = value; }
        public Color BorderColor { get => !borderColor.IsEmpty ? borderColor : parent?.BorderColor ?? Color.Empty; set { borderColor = value; Options.UseBorderColor = !value.IsEmpty; } }
        public Color ForeColor { get => !foreColor.IsEmpty ? foreColor : parent?.ForeColor ?? Color.Empty; set { foreColor = value; Options.UseForeColor = !value.IsEmpty; } }
        public Font Font { get => font ?? parent?.Font ?? Control.DefaultFont; set { font = value; Options.UseFont = value != null; } }

        // Fills the rectangle with the back colour (nothing when none is set).
        public void DrawBackground(GraphicsCache cache, Rectangle bounds)
        {
            if (BackColor.IsEmpty || cache?.Graphics == null) return;
            cache.FillRectangle(BackColor, bounds);
        }

        public void DrawString(GraphicsCache cache, string text, Rectangle bounds)
        {
            if (cache?.Graphics == null || string.IsNullOrEmpty(text)) return;
            using (var brush = new SolidBrush(ForeColorOrDefault))
            using (var format = GetStringFormat())
                cache.Graphics.DrawString(text, Font, brush, bounds, format);
        }

        public Size CalcDefaultTextSize(Graphics g)
        {
            var size = g != null ? g.MeasureString("Wg", Font) : (SizeF)TextRenderer.MeasureText("Wg", Font);
            return new Size((int)Math.Ceiling(size.Width), (int)Math.Ceiling(size.Height));
        }

        public Brush GetForeBrush(GraphicsCache cache) => cache != null ? cache.GetSolidBrush(ForeColorOrDefault) : new SolidBrush(ForeColorOrDefault);

        public StringFormat GetStringFormat()
        {
            var t = TextOptions;
            var f = new StringFormat();
            f.Alignment = t.HAlignment == HorzAlignment.Center ? StringAlignment.Center : t.HAlignment == HorzAlignment.Far ? StringAlignment.Far : StringAlignment.Near;
            f.LineAlignment = t.VAlignment == VertAlignment.Top ? StringAlignment.Near : t.VAlignment == VertAlignment.Bottom ? StringAlignment.Far : StringAlignment.Center;
            if (t.WordWrap == WordWrap.NoWrap) f.FormatFlags |= StringFormatFlags.NoWrap;
            switch (t.Trimming)
            {
                case Trimming.None: f.Trimming = StringTrimming.None; break;
                case Trimming.Character: f.Trimming = StringTrimming.Character; break;
                case Trimming.Word: f.Trimming = StringTrimming.Word; break;
                case Trimming.EllipsisWord: f.Trimming = StringTrimming.EllipsisWord; break;
                case Trimming.EllipsisPath: f.Trimming = StringTrimming.EllipsisPath; break;
                default: f.Trimming = StringTrimming.EllipsisCharacter; break;
            }
            return f;
        }

        Color ForeColorOrDefault => ForeColor.IsEmpty ? SystemColors.ControlText : ForeColor;
    }

    public class AppearanceObjectEx : AppearanceObject
    {
        public AppearanceObjectEx() { }
        public AppearanceObjectEx(AppearanceObject parentAppearance) : base(parentAppearance) { }
    }

    public class AppearanceOptions
    {
        public bool UseBackColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public class TextOptions
    {
        readonly TextOptions parent;
        HorzAlignment hAlignment; VertAlignment vAlignment; WordWrap wordWrap; Trimming trimming;
        public TextOptions() { }
        internal TextOptions(TextOptions parent) { this.parent = parent; }
        public HorzAlignment HAlignment { get => hAlignment != HorzAlignment.Default ? hAlignment : parent?.HAlignment ?? HorzAlignment.Default; set => hAlignment = value; }
        public VertAlignment VAlignment { get => vAlignment != VertAlignment.Default ? vAlignment : parent?.VAlignment ?? VertAlignment.Default; set => vAlignment = value; }
        public WordWrap WordWrap { get => wordWrap != WordWrap.Default ? wordWrap : parent?.WordWrap ?? WordWrap.Default; set => wordWrap = value; }
        public Trimming Trimming { get => trimming != Trimming.Default ? trimming : parent?.Trimming ?? Trimming.Default; set => trimming = value; }
    }

    public class FormatInfo
    {
        public FormatType FormatType { get; set; }
    }

    // Images of an ImageCollection. Images(i) never returns Nothing: an index without an image gives a blank one.
    public class ImageCollection : Component, ISupportInitialize
    {
        Images images; ImageCollectionStreamer imageStream;
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }
        public Images Images => images ?? (images = new Images());
        public ImageCollectionStreamer ImageStream
        {
            get => imageStream;
            // The stub's streamer holds at most one bitmap, and that bitmap replaces the whole
            // list, unlike DevExpress, whose serialized ImageStream restores every image of the
            // collection.
            set { imageStream = value; if (value?.image != null) { Images.list.Clear(); Images.list.Add(value.image); } }
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    // The designer's serialized image list (a resource). Here the stream holds one picture (or none).
    public class ImageCollectionStreamer
    {
        internal readonly Image image;
        public ImageCollectionStreamer() { }
        public ImageCollectionStreamer(Stream stream)
        {
            try { using (var img = Image.FromStream(stream)) image = new Bitmap(img); } catch (ArgumentException) { }
        }
    }

    public class Images
    {
        static Image blank;
        internal readonly List<Image> list = new List<Image>();
        readonly Dictionary<int, string> keys = new Dictionary<int, string>();
        public void SetKeyName(int index, string name) { keys[index] = name; }
        public Image this[int index] => index >= 0 && index < list.Count && list[index] != null ? list[index] : Blank;
        static Image Blank => blank ?? (blank = new Bitmap(16, 16));
    }

    // Tool tips (designer only; not shown).
    public class SuperToolTip
    {
        ToolTipItemCollection items;
        public ToolTipItemCollection Items => items ?? (items = new ToolTipItemCollection());
    }

    public class BaseToolTipItem { }
    public class ToolTipItem : BaseToolTipItem { public string Text { get; set; } }
    public class ToolTipTitleItem : BaseToolTipItem { public string Text { get; set; } }
    public class ToolTipItemCollection : Collection<BaseToolTipItem> { }
}
