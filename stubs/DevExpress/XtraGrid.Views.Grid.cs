// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid.Views.Grid,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid.Views.Grid
{
    public delegate void CustomRowCellEditEventHandler(object sender, global::DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs e);
    public delegate void PopupMenuShowingEventHandler(object sender, global::DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs e);
    public delegate void RowCellStyleEventHandler(object sender, global::DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs e);
    public delegate void RowClickEventHandler(object sender, global::DevExpress.XtraGrid.Views.Grid.RowClickEventArgs e);
    public class CustomRowCellEditEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraGrid.Columns.GridColumn _Column;
        public global::DevExpress.XtraGrid.Columns.GridColumn Column { get { return _Column ?? (_Column = new global::DevExpress.XtraGrid.Columns.GridColumn()); } set { _Column = value; } }
        private global::DevExpress.XtraEditors.Repository.RepositoryItem _RepositoryItem;
        public global::DevExpress.XtraEditors.Repository.RepositoryItem RepositoryItem { get { return _RepositoryItem ?? (_RepositoryItem = new global::DevExpress.XtraEditors.Repository.RepositoryItem()); } set { _RepositoryItem = value; } }
        public int RowHandle { get; set; }
    }
    public enum DrawFocusRectStyle { CellFocus, None, RowFocus }
    public enum GridMenuType { Column }
    public class GridOptionsBehavior
    {
        public bool AutoExpandAllGroups { get; set; }
        public bool Editable { get; set; }
    }
    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; }
    }
    public class GridOptionsView
    {
        public bool ColumnAutoWidth { get; set; }
        public global::DevExpress.Utils.DefaultBoolean ColumnHeaderAutoHeight { get; set; }
        public bool ShowAutoFilterRow { get; set; }
        public bool ShowGroupPanel { get; set; }
    }
    public class GridView : global::DevExpress.XtraGrid.Views.Base.ColumnView
    {
        public GridView(global::DevExpress.XtraGrid.GridControl p0) { }
        public GridView() { }
        private global::DevExpress.XtraGrid.Views.Grid.GridViewAppearances _Appearance;
        public global::DevExpress.XtraGrid.Views.Grid.GridViewAppearances Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.XtraGrid.Views.Grid.GridViewAppearances()); } set { _Appearance = value; } }
        public int ColumnPanelRowHeight { get; set; }
        public int DetailHeight { get; set; }
        public global::DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle FocusRectStyle { get; set; }
        public int GroupRowHeight { get; set; }
        private global::DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior _OptionsBehavior;
        public global::DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior OptionsBehavior { get { return _OptionsBehavior ?? (_OptionsBehavior = new global::DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior()); } set { _OptionsBehavior = value; } }
        private global::DevExpress.XtraGrid.Views.Grid.GridOptionsSelection _OptionsSelection;
        public global::DevExpress.XtraGrid.Views.Grid.GridOptionsSelection OptionsSelection { get { return _OptionsSelection ?? (_OptionsSelection = new global::DevExpress.XtraGrid.Views.Grid.GridOptionsSelection()); } set { _OptionsSelection = value; } }
        private global::DevExpress.XtraGrid.Views.Grid.GridOptionsView _OptionsView;
        public global::DevExpress.XtraGrid.Views.Grid.GridOptionsView OptionsView { get { return _OptionsView ?? (_OptionsView = new global::DevExpress.XtraGrid.Views.Grid.GridOptionsView()); } set { _OptionsView = value; } }
        public int RowHeight { get; set; }
        public event global::DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventHandler CustomRowCellEdit;
        public event global::DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventHandler PopupMenuShowing;
        public event global::DevExpress.XtraGrid.Views.Grid.RowCellStyleEventHandler RowCellStyle;
        public event global::DevExpress.XtraGrid.Views.Grid.RowClickEventHandler RowClick;
    }
    public class GridViewAppearances
    {
        private global::DevExpress.Utils.AppearanceObject _GroupRow;
        public global::DevExpress.Utils.AppearanceObject GroupRow { get { return _GroupRow ?? (_GroupRow = new global::DevExpress.Utils.AppearanceObject()); } set { _GroupRow = value; } }
        private global::DevExpress.Utils.AppearanceObject _HeaderPanel;
        public global::DevExpress.Utils.AppearanceObject HeaderPanel { get { return _HeaderPanel ?? (_HeaderPanel = new global::DevExpress.Utils.AppearanceObject()); } set { _HeaderPanel = value; } }
        private global::DevExpress.Utils.AppearanceObject _Row;
        public global::DevExpress.Utils.AppearanceObject Row { get { return _Row ?? (_Row = new global::DevExpress.Utils.AppearanceObject()); } set { _Row = value; } }
    }
    public class PopupMenuShowingEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo _HitInfo;
        public global::DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo HitInfo { get { return _HitInfo ?? (_HitInfo = new global::DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()); } set { _HitInfo = value; } }
        public global::DevExpress.XtraGrid.Views.Grid.GridMenuType MenuType { get; set; }
    }
    public class RowCellStyleEventArgs : System.EventArgs
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        private global::DevExpress.XtraGrid.Columns.GridColumn _Column;
        public global::DevExpress.XtraGrid.Columns.GridColumn Column { get { return _Column ?? (_Column = new global::DevExpress.XtraGrid.Columns.GridColumn()); } set { _Column = value; } }
        public int RowHandle { get; set; }
    }
    public class RowClickEventArgs : System.EventArgs
    {
        public int RowHandle { get; set; }
    }
}
