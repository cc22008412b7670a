// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraBars.Docking2010.Views,
// only the types and members that the program uses.
namespace DevExpress.XtraBars.Docking2010.Views
{
    public class BaseView : System.ComponentModel.Component
    {
    }
}
