// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.Nodes,
// only the types and members that the program uses.
namespace DevExpress.XtraTreeList.Nodes
{
    public class TreeListNode
    {
        public bool HasChildren { get; set; }
        public int Id { get; set; }
        public int Level { get; set; }
        private global::DevExpress.XtraTreeList.Nodes.TreeListNode _ParentNode;
        public global::DevExpress.XtraTreeList.Nodes.TreeListNode ParentNode { get { return _ParentNode ?? (_ParentNode = new global::DevExpress.XtraTreeList.Nodes.TreeListNode()); } set { _ParentNode = value; } }
        public object GetDisplayText(string p0) { return default(object); }
        public object GetValue(global::DevExpress.XtraTreeList.Columns.TreeListColumn p0) { return default(object); }
        public object GetValue(string p0) { return default(object); }
        public object HasAsParent(global::DevExpress.XtraTreeList.Nodes.TreeListNode p0) { return default(object); }
        public object Remove() { return default(object); }
        public object SetValue(string p0, bool p1) { return default(object); }
        public object SetValue(string p0, System.DateTime p1) { return default(object); }
        public object SetValue(string p0, int p1) { return default(object); }
        public object SetValue(string p0, string p1) { return default(object); }
    }
    public class TreeListNodes
    {
    }
}
