// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.Nodes,
// only the types and members that the program uses.
using System.Collections.Generic;
using DevExpress.XtraTreeList.Columns;

namespace DevExpress.XtraTreeList.Nodes
{
    // One node of a TreeList. Bound nodes read and write their data record (a DataRowView/DataRow or
    // a list item); unbound nodes (AppendNode without a data source) keep their values here.
    public class TreeListNode
    {
        internal readonly TreeList owner;
        internal TreeListNode parent;
        internal readonly TreeListNodes nodes;
        internal object record;                       // list item (DataRowView, object) or null when unbound
        internal Dictionary<string, object> values;   // unbound values and values of fields the record lacks
        internal int id;
        internal bool expanded;
        internal object keyValue, parentValue;        // as read at the last rebuild
        internal System.Windows.Forms.TreeNode view;

        internal TreeListNode(TreeList owner, int id)
        {
            this.owner = owner;
            this.id = id;
            nodes = new TreeListNodes(owner, this);
        }

        public int Id { get { return id; } }
        public TreeListNode ParentNode { get { return parent; } }
        public int Level { get { int l = 0; for (var p = parent; p != null; p = p.parent) l++; return l; } }
        public bool HasChildren { get { return nodes.list.Count > 0; } }
        public bool Expanded
        {
            get { return expanded; }
            set { if (expanded != value) { expanded = value; owner.SyncExpanded(this); } }
        }

        public bool HasAsParent(TreeListNode node)
        {
            if (node == null) return false;
            for (var p = parent; p != null; p = p.parent) if (p == node) return true;
            return false;
        }

        // columnID: a TreeListColumn, a field name or a column index, as in DevExpress.
        public object GetValue(object columnID)
        {
            string field = owner.FieldOf(columnID);
            if (field == null) return null;
            bool found;
            object v = owner.GetRecordValue(this, field, out found);
            if (found) return v;
            object u;
            return values != null && values.TryGetValue(field, out u) ? u : null;
        }

        public void SetValue(object columnID, object value)
        {
            string field = owner.FieldOf(columnID);
            if (field == null) return;
            if (!owner.SetRecordValue(this, field, value))
            {
                if (values == null) values = new Dictionary<string, object>(System.StringComparer.OrdinalIgnoreCase);
                values[field] = value;
            }
            owner.NodeValueChanged(this, field);
        }

        public string GetDisplayText(object columnID)
        {
            return TreeList.FormatValue(GetValue(columnID));
        }

        // Removes the node with its children; a bound node deletes its data row, as DevExpress does.
        public void Remove() { owner.RemoveNode(this); }
    }

    public class TreeListNodes : IEnumerable<TreeListNode>
    {
        internal readonly List<TreeListNode> list = new List<TreeListNode>();
        internal readonly TreeList owner;
        internal readonly TreeListNode parentNode;
        internal TreeListNodes(TreeList owner, TreeListNode parentNode) { this.owner = owner; this.parentNode = parentNode; }

        public IEnumerator<TreeListNode> GetEnumerator()
        {
            if (parentNode == null) owner.EnsureNodes();
            return list.GetEnumerator();
        }
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }
}
