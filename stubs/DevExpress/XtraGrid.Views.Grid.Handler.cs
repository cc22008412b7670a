// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.Grid.Handler.
// The input handler of a GridView; here the GridControl handles input itself, so this only holds the view.
namespace DevExpress.XtraGrid.Views.Grid.Handler
{
    public class GridHandler
    {
        public GridHandler(GridView gridView) { View = gridView; }
        internal GridView View { get; private set; }
    }
}
