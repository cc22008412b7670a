// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.Columns,
// only the types and members that the program uses.
namespace DevExpress.XtraTreeList.Columns
{
    public class TreeListBand
    {
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceHeader;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceHeader { get { return _AppearanceHeader ?? (_AppearanceHeader = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceHeader = value; } }
        private global::DevExpress.XtraTreeList.Columns.TreeListBandCollection _Bands;
        public global::DevExpress.XtraTreeList.Columns.TreeListBandCollection Bands { get { return _Bands ?? (_Bands = new global::DevExpress.XtraTreeList.Columns.TreeListBandCollection()); } set { _Bands = value; } }
        public string Caption { get; set; }
        private global::DevExpress.XtraTreeList.Columns.TreeListBandColumnCollection _Columns;
        public global::DevExpress.XtraTreeList.Columns.TreeListBandColumnCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.XtraTreeList.Columns.TreeListBandColumnCollection()); } set { _Columns = value; } }
        public int MinWidth { get; set; }
        public string Name { get; set; }
        private global::DevExpress.XtraTreeList.Columns.TreeListOptionsBand _OptionsBand;
        public global::DevExpress.XtraTreeList.Columns.TreeListOptionsBand OptionsBand { get { return _OptionsBand ?? (_OptionsBand = new global::DevExpress.XtraTreeList.Columns.TreeListOptionsBand()); } set { _OptionsBand = value; } }
        public bool Visible { get; set; }
        public int Width { get; set; }
    }
    public class TreeListBandCollection : System.Collections.Generic.List<global::DevExpress.XtraTreeList.Columns.TreeListBand>
    {
        public object AddRange(global::DevExpress.XtraTreeList.Columns.TreeListBand[] p0) { return default(object); }
    }
    public class TreeListBandColumnCollection
    {
        public object Add(global::DevExpress.XtraTreeList.Columns.TreeListColumn p0) { return default(object); }
    }
    public class TreeListColumn : System.ComponentModel.Component
    {
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceCell;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceCell { get { return _AppearanceCell ?? (_AppearanceCell = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceCell = value; } }
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceHeader;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceHeader { get { return _AppearanceHeader ?? (_AppearanceHeader = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceHeader = value; } }
        public string Caption { get; set; }
        public string FieldName { get; set; }
        private global::DevExpress.Utils.FormatInfo _Format;
        public global::DevExpress.Utils.FormatInfo Format { get { return _Format ?? (_Format = new global::DevExpress.Utils.FormatInfo()); } set { _Format = value; } }
        public int MaxWidth { get; set; }
        public int MinWidth { get; set; }
        public string Name { get; set; }
        public global::DevExpress.XtraGrid.ColumnSortMode SortMode { get; set; }
        public System.Windows.Forms.SortOrder SortOrder { get; set; }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; }
        public int VisibleWidth { get; set; }
        public int Width { get; set; }
    }
    public class TreeListColumnCollection : System.Collections.Generic.List<global::DevExpress.XtraTreeList.Columns.TreeListColumn>
    {
        public object AddRange(global::DevExpress.XtraTreeList.Columns.TreeListColumn[] p0) { return default(object); }
    }
    public class TreeListOptionsBand
    {
        public bool AllowSize { get; set; }
        public bool FixedWidth { get; set; }
    }
}
