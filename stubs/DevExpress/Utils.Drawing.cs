// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Drawing,
// only the types and members that the program uses.
namespace DevExpress.Utils.Drawing
{
    public class GraphicsCache
    {
        public System.Drawing.Graphics Graphics { get; set; }
        public object DrawImage(System.Drawing.Image p0, System.Drawing.Rectangle p1) { return default(object); }
        public object DrawString(string p0, System.Drawing.Font p1, System.Drawing.Brush p2, System.Drawing.Rectangle p3, System.Drawing.StringFormat p4) { return default(object); }
        public object FillRectangle(System.Drawing.Color p0, System.Drawing.Rectangle p1) { return default(object); }
    }
}
