/*
 * Custom DevExpress form painter for the title bar. It fills the caption area with one fixed blue.
 * It draws the form's text in bold white Arial, trimmed with an ellipsis, with a shadow drawn
 * first and the text on top.
 */
using DevExpress.Utils.Drawing;
using System.Drawing;
using System.Windows.Forms;

namespace GARRIBEX_Updater
{
    public class MyFormPainter : DevExpress.Skins.XtraForm.FormPainter
    {
        public MyFormPainter(Control owner, DevExpress.Skins.ISkinProvider provider) : base(owner, provider) { }

        protected override void DrawBackground(GraphicsCache cache)
        {
            cache.FillRectangle(
                Color.FromArgb(78, 109, 156), CaptionBounds);
        }

        protected override void DrawText(GraphicsCache cache)
        {
            // Drawing is skipped when there is no text or the text area has zero size.
            if (!string.IsNullOrEmpty(this.Text) && !this.TextBounds.IsEmpty)
            {
                DevExpress.Utils.AppearanceObject appearance = new DevExpress.Utils.AppearanceObject(GetDefaultAppearance());
                appearance.Font = new Font("Arial", 11, FontStyle.Bold);
                appearance.ForeColor = Color.White;
                appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter;
                // The rectangle keeps the full text width but takes the height of one line in the
                // bold font, centred vertically within TextBounds.
                Rectangle rect = DevExpress.Skins.RectangleHelper.GetCenterBounds(this.TextBounds, new Size(this.TextBounds.Width, appearance.CalcDefaultTextSize(cache.Graphics).Height));
                DrawTextShadow(cache, appearance, rect);
                cache.DrawString(this.Text, appearance.Font, appearance.GetForeBrush(cache), rect, appearance.GetStringFormat());
            }
        }

    }
}
