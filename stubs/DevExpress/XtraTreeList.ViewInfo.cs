// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.ViewInfo,
// only the types and members that the program uses.
namespace DevExpress.XtraTreeList.ViewInfo
{
    // The row under a point (the program only tests it against Nothing).
    public class RowInfo
    {
        internal RowInfo() { }
    }

    public class TreeListViewInfo
    {
        private readonly TreeList treeList;
        internal TreeListViewInfo(TreeList treeList) { this.treeList = treeList; }

        public RowInfo GetRowInfoByPoint(System.Drawing.Point pt)
        {
            return treeList.NodeAt(pt) != null ? new RowInfo() : null;
        }
    }
}
