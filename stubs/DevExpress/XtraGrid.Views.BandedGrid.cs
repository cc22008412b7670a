// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.BandedGrid,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.BandedGrid
{
    public class BandedGridColumn : global::DevExpress.XtraGrid.Columns.GridColumn
    {
    }
    public class BandedGridColumnCollection : System.Collections.Generic.List<global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn>
    {
    }
    public class BandedGridView : global::DevExpress.XtraGrid.Views.Grid.GridView
    {
        public int BandPanelRowHeight { get; set; }
        private global::DevExpress.XtraGrid.Views.BandedGrid.GridBandCollection _Bands;
        public global::DevExpress.XtraGrid.Views.BandedGrid.GridBandCollection Bands { get { return _Bands ?? (_Bands = new global::DevExpress.XtraGrid.Views.BandedGrid.GridBandCollection()); } set { _Bands = value; } }
        private global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumnCollection _Columns;
        public global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumnCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumnCollection()); } set { _Columns = value; } }
    }
    public class GridBand
    {
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceHeader;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceHeader { get { return _AppearanceHeader ?? (_AppearanceHeader = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceHeader = value; } }
        public string Caption { get; set; }
        private global::DevExpress.XtraGrid.Views.BandedGrid.GridBandCollection _Children;
        public global::DevExpress.XtraGrid.Views.BandedGrid.GridBandCollection Children { get { return _Children ?? (_Children = new global::DevExpress.XtraGrid.Views.BandedGrid.GridBandCollection()); } set { _Children = value; } }
        private global::DevExpress.XtraGrid.Views.BandedGrid.GridBandColumnCollection _Columns;
        public global::DevExpress.XtraGrid.Views.BandedGrid.GridBandColumnCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.XtraGrid.Views.BandedGrid.GridBandColumnCollection()); } set { _Columns = value; } }
        public int MinWidth { get; set; }
        public string Name { get; set; }
        private global::DevExpress.XtraGrid.Views.BandedGrid.OptionsBand _OptionsBand;
        public global::DevExpress.XtraGrid.Views.BandedGrid.OptionsBand OptionsBand { get { return _OptionsBand ?? (_OptionsBand = new global::DevExpress.XtraGrid.Views.BandedGrid.OptionsBand()); } set { _OptionsBand = value; } }
        public int VisibleIndex { get; set; }
        public int Width { get; set; }
    }
    public class GridBandCollection : System.Collections.Generic.List<global::DevExpress.XtraGrid.Views.BandedGrid.GridBand>
    {
        public object AddRange(global::DevExpress.XtraGrid.Views.BandedGrid.GridBand[] p0) { return default(object); }
    }
    public class GridBandColumnCollection
    {
        public object Add(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p0) { return default(object); }
    }
    public class OptionsBand
    {
        public bool AllowSize { get; set; }
        public bool FixedWidth { get; set; }
    }
}
