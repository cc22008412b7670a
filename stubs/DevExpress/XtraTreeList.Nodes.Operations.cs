// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.Nodes.Operations,
// only the types and members that the program uses.
namespace DevExpress.XtraTreeList.Nodes.Operations
{
    public class TreeListNodesIterator
    {
        public object DoOperation(System.Windows.Forms.Form p0) { return default(object); }
    }
    public class TreeListOperation
    {
        // override: Execute Public Overrides×2 (DevExpress.XtraTreeList.Nodes.TreeListNode)×2
        // override: NeedsVisitChildren Public Overrides×2 (DevExpress.XtraTreeList.Nodes.TreeListNode) As Boolean×2
    }
}
