// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Menu,
// only the types and members that the program uses.
namespace DevExpress.Utils.Menu
{
    public interface IDXMenuManager { }
}
