// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.BandedGrid.ViewInfo,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
{
    public class BandedGridViewInfo
    {
        public BandedGridViewInfo(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridView p0) { }
        public BandedGridViewInfo() { }
    }
}
