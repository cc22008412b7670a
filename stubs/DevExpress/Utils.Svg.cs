// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Svg,
// only the types and members that the program uses.
namespace DevExpress.Utils.Svg
{
    public class SvgImage
    {
    }
}
