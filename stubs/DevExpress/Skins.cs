// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Skins.
using System.Drawing;

namespace DevExpress.Skins
{
    // What supplies a skin to a painter (XtraForm.LookAndFeel).
    public interface ISkinProvider { }

    public static class RectangleHelper
    {
        // A rectangle of the given size centred in bounds.
        public static Rectangle GetCenterBounds(Rectangle bounds, Size size) =>
            new Rectangle(bounds.X + (bounds.Width - size.Width) / 2, bounds.Y + (bounds.Height - size.Height) / 2, size.Width, size.Height);
    }
}
