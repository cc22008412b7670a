// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.LookAndFeel,
// only the types and members that the program uses.
namespace DevExpress.LookAndFeel
{
    public class DXSkinColors
    {
    public class FillColors
    {
        public static System.Drawing.Color Question { get; set; }
    }
    }
    public class UserLookAndFeel : global::DevExpress.Skins.ISkinProvider
    {
    }
}
