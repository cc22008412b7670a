// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraDataLayout,
// only the types and members that the program uses.
namespace DevExpress.XtraDataLayout
{
    public class DataLayoutControl : global::DevExpress.XtraLayout.LayoutControl
    {
    }
}
