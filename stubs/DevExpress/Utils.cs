// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils,
// only the types and members that the program uses.
namespace DevExpress.Utils
{
    public class AppearanceObject
    {
        public AppearanceObject(global::DevExpress.Utils.AppearanceObject p0) { }
        public AppearanceObject() { }
        public System.Drawing.Color BackColor { get; set; }
        public System.Drawing.Color BackColor2 { get; set; }
        public System.Drawing.Color BorderColor { get; set; }
        public System.Drawing.Font Font { get; set; }
        public System.Drawing.Color ForeColor { get; set; }
        private global::DevExpress.Utils.AppearanceOptions _Options;
        public global::DevExpress.Utils.AppearanceOptions Options { get { return _Options ?? (_Options = new global::DevExpress.Utils.AppearanceOptions()); } set { _Options = value; } }
        private global::DevExpress.Utils.TextOptions _TextOptions;
        public global::DevExpress.Utils.TextOptions TextOptions { get { return _TextOptions ?? (_TextOptions = new global::DevExpress.Utils.TextOptions()); } set { _TextOptions = value; } }
        public object CalcDefaultTextSize(System.Drawing.Graphics p0) { return default(object); }
        public object DrawBackground(global::DevExpress.Utils.Drawing.GraphicsCache p0, System.Drawing.Rectangle p1) { return default(object); }
        public object DrawString(global::DevExpress.Utils.Drawing.GraphicsCache p0, string p1, System.Drawing.Rectangle p2) { return default(object); }
        public object GetForeBrush(global::DevExpress.Utils.Drawing.GraphicsCache p0) { return default(object); }
        public object GetStringFormat() { return default(object); }
    }
    public class AppearanceObjectEx
    {
    }
    public class AppearanceOptions
    {
        public bool UseBackColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseTextOptions { get; set; }
    }
    public enum DefaultBoolean { Default, False, True }
    public class FormatInfo
    {
        public global::DevExpress.Utils.FormatType FormatType { get; set; }
    }
    public enum FormatType { DateTime, None, Numeric }
    public enum HorzAlignment { Center, Far, Near }
    public class ImageCollection : System.ComponentModel.Component
    {
        public ImageCollection(System.ComponentModel.IContainer p0) { }
        public ImageCollection() { }
        private global::DevExpress.Utils.ImageCollectionStreamer _ImageStream;
        public global::DevExpress.Utils.ImageCollectionStreamer ImageStream { get { return _ImageStream ?? (_ImageStream = new global::DevExpress.Utils.ImageCollectionStreamer()); } set { _ImageStream = value; } }
        private global::DevExpress.Utils.Images _Images;
        public global::DevExpress.Utils.Images Images { get { return _Images ?? (_Images = new global::DevExpress.Utils.Images()); } set { _Images = value; } }
    }
    public class ImageCollectionStreamer
    {
    }
    public class Images
    {
        public object SetKeyName(int p0, string p1) { return default(object); }
        public System.Drawing.Image this[int p0] { get { return default(System.Drawing.Image); } }
        public System.Drawing.Image this[short p0] { get { return default(System.Drawing.Image); } }
    }
    public enum Locations { Left, Top }
    public class SuperToolTip
    {
        private global::DevExpress.Utils.ToolTipItemCollection _Items;
        public global::DevExpress.Utils.ToolTipItemCollection Items { get { return _Items ?? (_Items = new global::DevExpress.Utils.ToolTipItemCollection()); } set { _Items = value; } }
    }
    public class TextOptions
    {
        public global::DevExpress.Utils.HorzAlignment HAlignment { get; set; }
        public global::DevExpress.Utils.Trimming Trimming { get; set; }
        public global::DevExpress.Utils.VertAlignment VAlignment { get; set; }
        public global::DevExpress.Utils.WordWrap WordWrap { get; set; }
    }
    public class ToolTipItem
    {
        public string Text { get; set; }
    }
    public class ToolTipItemCollection
    {
        public object Add(global::DevExpress.Utils.ToolTipItem p0) { return default(object); }
        public object Add(global::DevExpress.Utils.ToolTipTitleItem p0) { return default(object); }
    }
    public class ToolTipTitleItem
    {
    }
    public enum Trimming { EllipsisCharacter }
    public enum VertAlignment { Bottom, Center, Top }
    public enum WordWrap { NoWrap, Wrap }
}
