// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.LookAndFeel.
using System.Drawing;

namespace DevExpress.LookAndFeel
{
    // The skin settings of a form or control (XtraForm.LookAndFeel); the plain Windows Forms look is used.
    public class UserLookAndFeel : Skins.ISkinProvider { }

    public static class DXSkinColors
    {
        // Fill colours of the skin palette.
        public static class FillColors
        {
            public static Color Question => Color.FromArgb(165, 108, 198);
        }
    }
}
