// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTab,
// only the types and members that the program uses.
namespace DevExpress.XtraTab
{
    public class XtraTabControl : System.Windows.Forms.TabControl
    {
    }
    public class XtraTabPage : System.Windows.Forms.TabPage
    {
    }
}
