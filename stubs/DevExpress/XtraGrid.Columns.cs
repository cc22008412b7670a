// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Columns,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Columns
{
    public class GridColumn : System.ComponentModel.Component
    {
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceCell;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceCell { get { return _AppearanceCell ?? (_AppearanceCell = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceCell = value; } }
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceHeader;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceHeader { get { return _AppearanceHeader ?? (_AppearanceHeader = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceHeader = value; } }
        public string Caption { get; set; }
        public string FieldName { get; set; }
        public int GroupIndex { get; set; }
        public int MinWidth { get; set; }
        public string Name { get; set; }
        private global::DevExpress.XtraGrid.Columns.OptionsColumn _OptionsColumn;
        public global::DevExpress.XtraGrid.Columns.OptionsColumn OptionsColumn { get { return _OptionsColumn ?? (_OptionsColumn = new global::DevExpress.XtraGrid.Columns.OptionsColumn()); } set { _OptionsColumn = value; } }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; }
        public int Width { get; set; }
        public object GetBestWidth() { return default(object); }
    }
    public class GridColumnCollection : System.Collections.Generic.List<global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn>
    {
        public object AddRange(global::DevExpress.XtraGrid.Columns.GridColumn[] p0) { return default(object); }
        public object AddRange(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn[] p0) { return default(object); }
    }
    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p0, global::DevExpress.Data.ColumnSortOrder p1) { }
        public GridColumnSortInfo() { }
    }
    public class GridColumnSortInfoCollection : System.Collections.Generic.List<global::DevExpress.XtraGrid.Columns.GridColumnSortInfo>
    {
        public object AddRange(global::DevExpress.XtraGrid.Columns.GridColumnSortInfo[] p0) { return default(object); }
    }
    public class OptionsColumn
    {
        public bool FixedWidth { get; set; }
    }
}
