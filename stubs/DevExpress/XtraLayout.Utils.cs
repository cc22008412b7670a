// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraLayout.Utils,
// only the types and members that the program uses.
namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never }
    public class Padding
    {
        public Padding(int p0, int p1, int p2, int p3) { }
        public Padding() { }
    }
}
