// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList,
// only the types and members that the program uses.
namespace DevExpress.XtraTreeList
{
    public delegate void CustomColumnSortEventHandler(object sender, global::DevExpress.XtraTreeList.CustomColumnSortEventArgs e);
    public delegate void CustomDrawNodeCellEventHandler(object sender, global::DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs e);
    public delegate void GetCustomNodeCellEditEventHandler(object sender, global::DevExpress.XtraTreeList.GetCustomNodeCellEditEventArgs e);
    public delegate void GetCustomNodeCellStyleEventHandler(object sender, global::DevExpress.XtraTreeList.GetCustomNodeCellStyleEventArgs e);
    public delegate void GetSelectImageEventHandler(object sender, global::DevExpress.XtraTreeList.GetSelectImageEventArgs e);
    public delegate void GetStateImageEventHandler(object sender, global::DevExpress.XtraTreeList.GetStateImageEventArgs e);
    public class CustomColumnSortEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraTreeList.Columns.TreeListColumn _Column;
        public global::DevExpress.XtraTreeList.Columns.TreeListColumn Column { get { return _Column ?? (_Column = new global::DevExpress.XtraTreeList.Columns.TreeListColumn()); } set { _Column = value; } }
        public object NodeValue1 { get; set; }
        public object NodeValue2 { get; set; }
        public int Result { get; set; }
    }
    public class CustomDrawNodeCellEventArgs : System.EventArgs
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        public System.Drawing.Rectangle Bounds { get; set; }
        private global::DevExpress.Utils.Drawing.GraphicsCache _Cache;
        public global::DevExpress.Utils.Drawing.GraphicsCache Cache { get { return _Cache ?? (_Cache = new global::DevExpress.Utils.Drawing.GraphicsCache()); } set { _Cache = value; } }
        public string CellText { get; set; }
        private global::DevExpress.XtraTreeList.Columns.TreeListColumn _Column;
        public global::DevExpress.XtraTreeList.Columns.TreeListColumn Column { get { return _Column ?? (_Column = new global::DevExpress.XtraTreeList.Columns.TreeListColumn()); } set { _Column = value; } }
        public System.Drawing.Graphics Graphics { get; set; }
        public bool Handled { get; set; }
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _Node;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode Node { get { return _Node ?? (_Node = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _Node = value; } }
    }
    public enum DragNodesMode { Multiple }
    public enum DrawFocusRectStyle { CellFocus, None, RowFocus }
    public enum DropNodesMode { Advanced }
    public class GetCustomNodeCellEditEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraTreeList.Columns.TreeListColumn _Column;
        public global::DevExpress.XtraTreeList.Columns.TreeListColumn Column { get { return _Column ?? (_Column = new global::DevExpress.XtraTreeList.Columns.TreeListColumn()); } set { _Column = value; } }
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _Node;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode Node { get { return _Node ?? (_Node = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _Node = value; } }
        private global::DevExpress.XtraEditors.Repository.RepositoryItem _RepositoryItem;
        public global::DevExpress.XtraEditors.Repository.RepositoryItem RepositoryItem { get { return _RepositoryItem ?? (_RepositoryItem = new global::DevExpress.XtraEditors.Repository.RepositoryItem()); } set { _RepositoryItem = value; } }
    }
    public class GetCustomNodeCellStyleEventArgs : System.EventArgs
    {
        private global::DevExpress.Utils.AppearanceObject _Appearance;
        public global::DevExpress.Utils.AppearanceObject Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.Utils.AppearanceObject()); } set { _Appearance = value; } }
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _Node;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode Node { get { return _Node ?? (_Node = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _Node = value; } }
    }
    public class GetSelectImageEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _Node;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode Node { get { return _Node ?? (_Node = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _Node = value; } }
        public int NodeImageIndex { get; set; }
    }
    public class GetStateImageEventArgs : System.EventArgs
    {
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _Node;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode Node { get { return _Node ?? (_Node = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _Node = value; } }
        public int NodeImageIndex { get; set; }
    }
    public class TreeList : System.Windows.Forms.Control
    {
        private global::DevExpress.XtraTreeList.TreeListAppearanceCollection _Appearance;
        public global::DevExpress.XtraTreeList.TreeListAppearanceCollection Appearance { get { return _Appearance ?? (_Appearance = new global::DevExpress.XtraTreeList.TreeListAppearanceCollection()); } set { _Appearance = value; } }
        private global::DevExpress.XtraTreeList.Columns.TreeListBandCollection _Bands;
        public global::DevExpress.XtraTreeList.Columns.TreeListBandCollection Bands { get { return _Bands ?? (_Bands = new global::DevExpress.XtraTreeList.Columns.TreeListBandCollection()); } set { _Bands = value; } }
        private global::DevExpress.XtraTreeList.Columns.TreeListColumnCollection _Columns;
        public global::DevExpress.XtraTreeList.Columns.TreeListColumnCollection Columns { get { return _Columns ?? (_Columns = new global::DevExpress.XtraTreeList.Columns.TreeListColumnCollection()); } set { _Columns = value; } }
        public System.Drawing.Rectangle CustomizationFormBounds { get; set; }
        public string DataMember { get; set; }
        public object DataSource { get; set; }
        public int FixedLineWidth { get; set; }
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _FocusedNode;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode FocusedNode { get { return _FocusedNode ?? (_FocusedNode = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _FocusedNode = value; } }
        public int HorzScrollStep { get; set; }
        public int MinWidth { get; set; }
        private global::DevExpress.XtraTreeList.Nodes.TreeListNodes _Nodes;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNodes Nodes { get { return _Nodes ?? (_Nodes = new global::DevExpress.XtraTreeList.Nodes.TreeListNodes()); } set { _Nodes = value; } }
        private global::DevExpress.XtraTreeList.Nodes.Operations.TreeListNodesIterator _NodesIterator;
        public global::DevExpress.XtraTreeList.Nodes.Operations.TreeListNodesIterator NodesIterator { get { return _NodesIterator ?? (_NodesIterator = new global::DevExpress.XtraTreeList.Nodes.Operations.TreeListNodesIterator()); } set { _NodesIterator = value; } }
        private global::DevExpress.XtraTreeList.TreeListOptionsBehavior _OptionsBehavior;
        public global::DevExpress.XtraTreeList.TreeListOptionsBehavior OptionsBehavior { get { return _OptionsBehavior ?? (_OptionsBehavior = new global::DevExpress.XtraTreeList.TreeListOptionsBehavior()); } set { _OptionsBehavior = value; } }
        private global::DevExpress.XtraTreeList.TreeListOptionsCustomization _OptionsCustomization;
        public global::DevExpress.XtraTreeList.TreeListOptionsCustomization OptionsCustomization { get { return _OptionsCustomization ?? (_OptionsCustomization = new global::DevExpress.XtraTreeList.TreeListOptionsCustomization()); } set { _OptionsCustomization = value; } }
        private global::DevExpress.XtraTreeList.TreeListOptionsDragAndDrop _OptionsDragAndDrop;
        public global::DevExpress.XtraTreeList.TreeListOptionsDragAndDrop OptionsDragAndDrop { get { return _OptionsDragAndDrop ?? (_OptionsDragAndDrop = new global::DevExpress.XtraTreeList.TreeListOptionsDragAndDrop()); } set { _OptionsDragAndDrop = value; } }
        private global::DevExpress.XtraTreeList.TreeListOptionsMenu _OptionsMenu;
        public global::DevExpress.XtraTreeList.TreeListOptionsMenu OptionsMenu { get { return _OptionsMenu ?? (_OptionsMenu = new global::DevExpress.XtraTreeList.TreeListOptionsMenu()); } set { _OptionsMenu = value; } }
        private global::DevExpress.XtraTreeList.TreeListOptionsSelection _OptionsSelection;
        public global::DevExpress.XtraTreeList.TreeListOptionsSelection OptionsSelection { get { return _OptionsSelection ?? (_OptionsSelection = new global::DevExpress.XtraTreeList.TreeListOptionsSelection()); } set { _OptionsSelection = value; } }
        private global::DevExpress.XtraTreeList.TreeListOptionsView _OptionsView;
        public global::DevExpress.XtraTreeList.TreeListOptionsView OptionsView { get { return _OptionsView ?? (_OptionsView = new global::DevExpress.XtraTreeList.TreeListOptionsView()); } set { _OptionsView = value; } }
        private global::DevExpress.XtraEditors.Repository.RepositoryItemCollection _RepositoryItems;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get { return _RepositoryItems ?? (_RepositoryItems = new global::DevExpress.XtraEditors.Repository.RepositoryItemCollection()); } set { _RepositoryItems = value; } }
        public int RowHeight { get; set; }
        private global::DevExpress.XtraTreeList.TreeListMultiSelection _Selection;
        public global::DevExpress.XtraTreeList.TreeListMultiSelection Selection { get { return _Selection ?? (_Selection = new global::DevExpress.XtraTreeList.TreeListMultiSelection()); } set { _Selection = value; } }
        public object StateImageList { get; set; }
        public int TreeLevelWidth { get; set; }
        private global::DevExpress.XtraTreeList.ViewInfo.TreeListViewInfo _ViewInfo;
        public global::DevExpress.XtraTreeList.ViewInfo.TreeListViewInfo ViewInfo { get { return _ViewInfo ?? (_ViewInfo = new global::DevExpress.XtraTreeList.ViewInfo.TreeListViewInfo()); } set { _ViewInfo = value; } }
        public object AppendNode(object[] p0, global::DevExpress.XtraTreeList.Nodes.TreeListNode p1) { return default(object); }
        public object BeginUpdate() { return default(object); }
        public object CalcHitInfo(System.Drawing.Point p0) { return default(object); }
        public object EndUpdate() { return default(object); }
        public object ExpandAll() { return default(object); }
        public object ExpandToLevel(int p0) { return default(object); }
        public object FindNodeByFieldValue(string p0, int p1) { return default(object); }
        public object FindNodeByID(int p0) { return default(object); }
        public object GetNodeIndex(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0) { return default(object); }
        public object GetNodeList() { return default(object); }
        public object IsAutoFilterNode(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0) { return default(object); }
        public object RefreshCell(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0, global::DevExpress.XtraTreeList.Columns.TreeListColumn p1) { return default(object); }
        public object RefreshDataSource() { return default(object); }
        public object SelectNode(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0) { return default(object); }
        public object SetFocusedNode(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0) { return default(object); }
        public object SetNodeIndex(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0, int p1) { return default(object); }
        public event global::DevExpress.XtraTreeList.CustomColumnSortEventHandler CustomColumnSort;
        public event global::DevExpress.XtraTreeList.CustomDrawNodeCellEventHandler CustomDrawNodeCell;
        public event global::DevExpress.XtraTreeList.GetCustomNodeCellEditEventHandler CustomNodeCellEdit;
        public event global::DevExpress.XtraTreeList.GetSelectImageEventHandler GetSelectImage;
        public event global::DevExpress.XtraTreeList.GetStateImageEventHandler GetStateImage;
        public event global::DevExpress.XtraTreeList.GetCustomNodeCellStyleEventHandler NodeCellStyle;
    }
    public class TreeListAppearanceCollection
    {
        private global::DevExpress.Utils.AppearanceObject _Caption;
        public global::DevExpress.Utils.AppearanceObject Caption { get { return _Caption ?? (_Caption = new global::DevExpress.Utils.AppearanceObject()); } set { _Caption = value; } }
        private global::DevExpress.Utils.AppearanceObject _Row;
        public global::DevExpress.Utils.AppearanceObject Row { get { return _Row ?? (_Row = new global::DevExpress.Utils.AppearanceObject()); } set { _Row = value; } }
    }
    public class TreeListHitInfo
    {
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _Node;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode Node { get { return _Node ?? (_Node = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _Node = value; } }
    }
    public class TreeListMultiSelection : System.Collections.Generic.List<global::DevExpress.XtraTreeList.Nodes.TreeListNode>
    {
        public int Count { get; set; }
    }
    public class TreeListOptionsBehavior
    {
        public bool Editable { get; set; }
        public bool ReadOnly { get; set; }
    }
    public class TreeListOptionsCustomization
    {
        public bool AllowSort { get; set; }
    }
    public class TreeListOptionsDragAndDrop
    {
        public global::DevExpress.XtraTreeList.DragNodesMode DragNodesMode { get; set; }
        public global::DevExpress.XtraTreeList.DropNodesMode DropNodesMode { get; set; }
    }
    public class TreeListOptionsMenu
    {
        public bool EnableColumnMenu { get; set; }
        public bool EnableFooterMenu { get; set; }
        public bool EnableNodeMenu { get; set; }
    }
    public class TreeListOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; }
        public bool MultiSelect { get; set; }
    }
    public class TreeListOptionsView
    {
        public bool AutoWidth { get; set; }
        public global::DevExpress.Utils.DefaultBoolean ColumnHeaderAutoHeight { get; set; }
        public global::DevExpress.XtraTreeList.DrawFocusRectStyle FocusRectStyle { get; set; }
    }
}
