// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.BandedGrid.Handler,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.BandedGrid.Handler
{
    public class BandedGridHandler
    {
        public BandedGridHandler(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridView p0) { }
        public BandedGridHandler() { }
    }
}
