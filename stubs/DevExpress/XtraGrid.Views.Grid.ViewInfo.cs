// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.Grid.ViewInfo.
namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    // What a mouse position in the grid hits: a data row (InRow, RowHandle) or not.
    public class GridHitInfo
    {
        internal GridHitInfo(bool inRow, int rowHandle) { InRow = inRow; RowHandle = rowHandle; }
        public bool InRow { get; private set; }
        public int RowHandle { get; private set; }
    }
}
