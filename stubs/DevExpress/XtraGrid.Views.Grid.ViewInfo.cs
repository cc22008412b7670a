// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.Grid.ViewInfo,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    public class GridHitInfo
    {
        public bool InRow { get; set; }
        public int RowHandle { get; set; }
    }
}
