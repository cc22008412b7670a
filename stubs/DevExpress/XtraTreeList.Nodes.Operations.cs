// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.Nodes.Operations,
// only the types and members that the program uses.
using System.Collections.Generic;

namespace DevExpress.XtraTreeList.Nodes.Operations
{
    public class TreeListNodesIterator
    {
        private readonly TreeList treeList;
        internal TreeListNodesIterator(TreeList treeList) { this.treeList = treeList; }

        // Visits every node depth-first (a node, then its children), asking NeedsVisitChildren
        // before descending. Works on a snapshot, so an operation may change the tree.
        public void DoOperation(TreeListOperation operation)
        {
            treeList.EnsureNodes();
            Visit(new List<TreeListNode>(treeList.Nodes.list), operation);
        }

        private static void Visit(List<TreeListNode> nodes, TreeListOperation operation)
        {
            foreach (TreeListNode node in nodes)
            {
                operation.Execute(node);
                if (node.nodes.list.Count > 0 && operation.NeedsVisitChildren(node))
                    Visit(new List<TreeListNode>(node.nodes.list), operation);
            }
        }
    }

    public abstract class TreeListOperation
    {
        public abstract void Execute(TreeListNode node);
        public virtual bool NeedsVisitChildren(TreeListNode node) { return true; }
    }
}
