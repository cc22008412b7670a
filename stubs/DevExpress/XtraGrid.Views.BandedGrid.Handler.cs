// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.BandedGrid.Handler.
namespace DevExpress.XtraGrid.Views.BandedGrid.Handler
{
    public class BandedGridHandler : global::DevExpress.XtraGrid.Views.Grid.Handler.GridHandler
    {
        public BandedGridHandler(BandedGridView gridView) : base(gridView) { }
    }
}
