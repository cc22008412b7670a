// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraGrid,
// only the types and members that the program uses.
namespace DevExpress.XtraGrid
{
    public enum ColumnSortMode { Custom }
    public class GridControl : System.Windows.Forms.Control
    {
        public string DataMember { get; set; }
        public object DataSource { get; set; }
        private global::DevExpress.XtraEditors.ControlNavigator _EmbeddedNavigator;
        public global::DevExpress.XtraEditors.ControlNavigator EmbeddedNavigator { get { return _EmbeddedNavigator ?? (_EmbeddedNavigator = new global::DevExpress.XtraEditors.ControlNavigator()); } set { _EmbeddedNavigator = value; } }
        private global::DevExpress.XtraGrid.Views.Base.BaseView _MainView;
        public global::DevExpress.XtraGrid.Views.Base.BaseView MainView { get { return _MainView ?? (_MainView = new global::DevExpress.XtraGrid.Views.Base.BaseView()); } set { _MainView = value; } }
        private global::DevExpress.XtraEditors.Repository.RepositoryItemCollection _RepositoryItems;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get { return _RepositoryItems ?? (_RepositoryItems = new global::DevExpress.XtraEditors.Repository.RepositoryItemCollection()); } set { _RepositoryItems = value; } }
        private global::DevExpress.XtraGrid.Repository.ViewRepositoryCollection _ViewCollection;
        public global::DevExpress.XtraGrid.Repository.ViewRepositoryCollection ViewCollection { get { return _ViewCollection ?? (_ViewCollection = new global::DevExpress.XtraGrid.Repository.ViewRepositoryCollection()); } set { _ViewCollection = value; } }
        public object RefreshDataSource() { return default(object); }
    }
}
