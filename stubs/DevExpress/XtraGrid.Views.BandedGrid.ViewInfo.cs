// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Views.BandedGrid.ViewInfo.
// The layout information of a BandedGridView; the hosted DataGridView does the layout, so this only holds the view.
namespace DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
{
    public class BandedGridViewInfo
    {
        public BandedGridViewInfo(BandedGridView gridView) { View = gridView; }
        internal BandedGridView View { get; private set; }
    }
}
