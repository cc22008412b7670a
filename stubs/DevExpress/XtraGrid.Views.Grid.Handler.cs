// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.Grid.Handler,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.Grid.Handler
{
    public class GridHandler
    {
        public GridHandler(global::DevExpress.XtraGrid.Views.Grid.GridView p0) { }
        public GridHandler() { }
    }
}
