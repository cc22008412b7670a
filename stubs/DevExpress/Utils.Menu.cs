// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Menu.
namespace DevExpress.Utils.Menu
{
    // What supplies context menus to an editor (RibbonControl assigned to RichEditControl.MenuManager).
    public interface IDXMenuManager { }
}
