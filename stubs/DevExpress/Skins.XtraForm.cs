// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Skins.XtraForm,
// only the types and members that the program uses.
namespace DevExpress.Skins.XtraForm
{
    public class FormPainter
    {
        public FormPainter(System.Windows.Forms.Control p0, global::DevExpress.Skins.ISkinProvider p1) { }
        public FormPainter() { }
        public System.Drawing.Rectangle CaptionBounds { get; set; }
        public string Text { get; set; }
        public System.Drawing.Rectangle TextBounds { get; set; }
        public object DrawTextShadow(global::DevExpress.Utils.Drawing.GraphicsCache p0, global::DevExpress.Utils.AppearanceObject p1, System.Drawing.Rectangle p2) { return default(object); }
        public object GetDefaultAppearance() { return default(object); }
        // override: DrawBackground Protected Overrides×1; protected override×1 (DevExpress.Utils.Drawing.GraphicsCache)×2
        // override: DrawText Protected Overrides×1; protected override×1 (DevExpress.Utils.Drawing.GraphicsCache)×2
    }
}
