// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.Base,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.Base
{
    public delegate void CustomColumnDisplayTextEventHandler(object sender, global::DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs e);
    public class BaseView : System.ComponentModel.Component
    {
        private global::DevExpress.XtraGrid.GridControl _GridControl;
        public global::DevExpress.XtraGrid.GridControl GridControl { get { return _GridControl ?? (_GridControl = new global::DevExpress.XtraGrid.GridControl()); } set { _GridControl = value; } }
        public string Name { get; set; }
        public int RowCount { get; set; }
        public object BeginUpdate() { return default(object); }
        public object EndUpdate() { return default(object); }
        public object Focus() { return default(object); }
        public event System.EventHandler Click;
        public event System.EventHandler DoubleClick;
        // override: ViewName Protected Overrides ReadOnly×1 property As String×1
    }
    public class ColumnView : global::DevExpress.XtraGrid.Views.Base.BaseView
    {
        private global::DevExpress.XtraGrid.Columns.GridColumnCollection _Columns;
        public global::DevExpress.XtraGrid.Columns.GridColumnCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.XtraGrid.Columns.GridColumnCollection()); } set { _Columns = value; } }
        public int FocusedRowHandle { get; set; }
        private global::DevExpress.XtraGrid.Columns.GridColumnSortInfoCollection _SortInfo;
        public global::DevExpress.XtraGrid.Columns.GridColumnSortInfoCollection SortInfo { get { return _SortInfo ?? (_SortInfo = new global::DevExpress.XtraGrid.Columns.GridColumnSortInfoCollection()); } set { _SortInfo = value; } }
        public object CreateIDataColumnInfoForFilter(global::DevExpress.XtraGrid.Columns.GridColumn p0) { return default(object); }
        public object GetDataRow(int p0) { return default(object); }
        public object GetFindToColumnsCollection() { return default(object); }
        public object GetRowCellDisplayText(int p0, global::DevExpress.XtraGrid.Columns.GridColumn p1) { return default(object); }
        public object GetRowCellValue(int p0, global::DevExpress.XtraGrid.Columns.GridColumn p1) { return default(object); }
        public object GetRowCellValue(int p0, global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p1) { return default(object); }
        public object GetRowCellValue(int p0, string p1) { return default(object); }
        public object LocateByDisplayText(int p0, global::DevExpress.XtraGrid.Columns.GridColumn p1, string p2) { return default(object); }
        public object RefreshRow(int p0) { return default(object); }
        public object SelectRow(int p0) { return default(object); }
        public object SetFocusedRowCellValue(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p0, System.DateTime p1) { return default(object); }
        public object SetFocusedRowCellValue(global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p0, string p1) { return default(object); }
        public object SetRowCellValue(int p0, global::DevExpress.XtraGrid.Columns.GridColumn p1, int p2) { return default(object); }
        public object SetRowCellValue(int p0, global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p1, int p2) { return default(object); }
        public object SetRowCellValue(int p0, global::DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn p1, string p2) { return default(object); }
        public event global::DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventHandler CustomColumnDisplayText;
        // override: GetFindToColumnsCollection Protected Overrides×1 () As Collections.Generic.List(Of DevExpress.Data.IDataColumnInfo)×1
    }
    public class CustomColumnDisplayTextEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraGrid.Columns.GridColumn _Column;
        public global::DevExpress.XtraGrid.Columns.GridColumn Column { get { return _Column ?? (_Column = new global::DevExpress.XtraGrid.Columns.GridColumn()); } set { _Column = value; } }
        public string DisplayText { get; set; }
    }
}
