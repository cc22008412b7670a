// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Skins,
// only the types and members that the program uses.
namespace DevExpress.Skins
{
    public interface ISkinProvider { }
    public class RectangleHelper
    {
        public static object GetCenterBounds(System.Drawing.Rectangle p0, System.Drawing.Size p1) { return default(object); }
    }
}
