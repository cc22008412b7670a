// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Skins.XtraForm.
// FormPainter draws a form's caption in a skin. Forms here keep the plain Windows Forms border, so no form calls
// a painter; the drawing methods still draw on the GraphicsCache they are given.
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;

namespace DevExpress.Skins.XtraForm
{
    public class FormPainter
    {
        readonly Control owner;
        public FormPainter(Control owner, ISkinProvider provider) { this.owner = owner; }

        public string Text => owner?.Text ?? "";
        public Rectangle CaptionBounds => new Rectangle(0, 0, owner?.Width ?? 0, SystemInformation.CaptionHeight);
        public Rectangle TextBounds { get { var c = CaptionBounds; return new Rectangle(c.X + 8, c.Y, c.Width > 16 ? c.Width - 16 : 0, c.Height); } }

        public AppearanceObject GetDefaultAppearance()
        {
            var a = new AppearanceObject { Font = SystemFonts.CaptionFont ?? Control.DefaultFont, ForeColor = SystemColors.ActiveCaptionText };
            a.TextOptions.VAlignment = VertAlignment.Center;
            return a;
        }

        protected virtual void DrawBackground(GraphicsCache cache) { cache.FillRectangle(SystemColors.ActiveCaption, CaptionBounds); }

        protected virtual void DrawText(GraphicsCache cache)
        {
            var a = GetDefaultAppearance();
            cache.DrawString(Text, a.Font, a.GetForeBrush(cache), TextBounds, a.GetStringFormat());
        }

        // The skin's caption text shadow; the plain caption has none.
        public void DrawTextShadow(GraphicsCache cache, AppearanceObject appearance, Rectangle bounds) { }
    }
}
