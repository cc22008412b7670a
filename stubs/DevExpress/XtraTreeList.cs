// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList,
// only the types and members that the program uses.
//
// TreeList is a Windows Forms TreeView that builds its nodes from a bound list (KeyFieldName/ParentFieldName,
// RootValue 0) and draws the shown columns of each row itself. The node model is rebuilt lazily: a change of
// the data source or of its rows only marks it stale, and the next call that reads nodes (or the next
// message-loop turn) rebuilds it, keeping the node objects of rows that are still there.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;
using DevExpress.XtraTreeList.Nodes.Operations;
using DevExpress.XtraTreeList.ViewInfo;

namespace DevExpress.XtraTreeList
{
    public delegate void CustomColumnSortEventHandler(object sender, CustomColumnSortEventArgs e);
    public delegate void CustomDrawNodeCellEventHandler(object sender, CustomDrawNodeCellEventArgs e);
    public delegate void GetCustomNodeCellEditEventHandler(object sender, GetCustomNodeCellEditEventArgs e);
    public delegate void GetCustomNodeCellStyleEventHandler(object sender, GetCustomNodeCellStyleEventArgs e);
    public delegate void GetSelectImageEventHandler(object sender, GetSelectImageEventArgs e);
    public delegate void GetStateImageEventHandler(object sender, GetStateImageEventArgs e);

    public class CustomColumnSortEventArgs : EventArgs
    {
        internal CustomColumnSortEventArgs(TreeListColumn column, object v1, object v2, int result) { Column = column; NodeValue1 = v1; NodeValue2 = v2; Result = result; }
        public TreeListColumn Column { get; private set; }
        public object NodeValue1 { get; private set; }
        public object NodeValue2 { get; private set; }
        public int Result { get; set; }
    }

    public class CustomDrawNodeCellEventArgs : EventArgs
    {
        internal CustomDrawNodeCellEventArgs(global::DevExpress.Utils.Drawing.GraphicsCache cache, Rectangle bounds, global::DevExpress.Utils.AppearanceObject appearance, TreeListNode node, TreeListColumn column, string text)
        { Cache = cache; Bounds = bounds; Appearance = appearance; Node = node; Column = column; CellText = text; }
        public global::DevExpress.Utils.AppearanceObject Appearance { get; private set; }
        public Rectangle Bounds { get; private set; }
        public global::DevExpress.Utils.Drawing.GraphicsCache Cache { get; private set; }
        public string CellText { get; set; }
        public TreeListColumn Column { get; private set; }
        public Graphics Graphics { get { return Cache.Graphics; } }
        public bool Handled { get; set; }
        public TreeListNode Node { get; private set; }
    }

    public enum DragNodesMode { None, Multiple }   // None is the default: no node dragging
    public enum DrawFocusRectStyle { CellFocus, None, RowFocus }
    public enum DropNodesMode { Default, Advanced }

    public class GetCustomNodeCellEditEventArgs : EventArgs
    {
        internal GetCustomNodeCellEditEventArgs(TreeListNode node, TreeListColumn column) { Node = node; Column = column; }
        public TreeListColumn Column { get; private set; }
        public TreeListNode Node { get; private set; }
        public global::DevExpress.XtraEditors.Repository.RepositoryItem RepositoryItem { get; set; }
    }

    public class GetCustomNodeCellStyleEventArgs : EventArgs
    {
        internal GetCustomNodeCellStyleEventArgs(TreeListNode node, TreeListColumn column, global::DevExpress.Utils.AppearanceObject appearance) { Node = node; Column = column; Appearance = appearance; }
        public global::DevExpress.Utils.AppearanceObject Appearance { get; private set; }
        public TreeListColumn Column { get; private set; }
        public TreeListNode Node { get; private set; }
    }

    public class GetSelectImageEventArgs : EventArgs
    {
        internal GetSelectImageEventArgs(TreeListNode node) { Node = node; NodeImageIndex = -1; }
        public TreeListNode Node { get; private set; }
        public int NodeImageIndex { get; set; }
    }

    public class GetStateImageEventArgs : EventArgs
    {
        internal GetStateImageEventArgs(TreeListNode node) { Node = node; NodeImageIndex = -1; }
        public TreeListNode Node { get; private set; }
        public int NodeImageIndex { get; set; }
    }

    /// <summary>
    /// Derives from the Windows Forms TreeView and draws each row's cells itself, with no column
    /// header row and no in-place cell editing. The DevExpress TreeList is a control of its own
    /// that shows column headers by default and can open editors in cells.
    /// </summary>
    public class TreeList : TreeView, ISupportInitialize
    {
        private object dataSource;
        private string dataMember = "";
        private System.Collections.IList list;          // the resolved bound list, null when unbound
        private PropertyDescriptorCollection itemProps;  // for lists of plain objects
        private bool bindingStale = true, nodesStale = true, rebuildPosted, initializing, syncing;
        private int updateLock;
        private readonly Dictionary<object, TreeListNode> nodeByRecord = new Dictionary<object, TreeListNode>();
        private Dictionary<object, TreeListNode> nodeByKey = new Dictionary<object, TreeListNode>(KeyComparer.Instance);
        private int nextUnboundId;
        private TreeListNode focusedNode;
        /// <summary>
        /// The root parent value is fixed here. DevExpress exposes it as the settable RootValue
        /// property.
        /// </summary>
        private readonly object rootValue = 0;

        public TreeList()
        {
            Nodes = new TreeListNodes(this, null);
            Columns = new TreeListColumnCollection(this);
            Selection = new TreeListMultiSelection();
            NodesIterator = new TreeListNodesIterator(this);
            ViewInfo = new TreeListViewInfo(this);
            DrawMode = TreeViewDrawMode.OwnerDrawText;
            HideSelection = false;
            FullRowSelect = true;
            KeyFieldName = "ID";
            ParentFieldName = "ParentID";
        }

        // ---- properties ------------------------------------------------------------------------------
        private TreeListAppearanceCollection _Appearance;
        public TreeListAppearanceCollection Appearance { get { return _Appearance ?? (_Appearance = new TreeListAppearanceCollection()); } }
        private TreeListBandCollection _Bands;
        public TreeListBandCollection Bands { get { return _Bands ?? (_Bands = new TreeListBandCollection()); } }
        public TreeListColumnCollection Columns { get; private set; }
        public Rectangle CustomizationFormBounds { get; set; }
        public string DataMember { get { return dataMember; } set { dataMember = value ?? ""; BindingChanged(); } }
        public object DataSource { get { return dataSource; } set { dataSource = value; BindingChanged(); } }
        public string KeyFieldName { get; set; }
        public string ParentFieldName { get; set; }
        public int FixedLineWidth { get; set; }
        public int HorzScrollStep { get; set; }
        public int MinWidth { get; set; }
        public new TreeListNodes Nodes { get; private set; }
        public TreeListNodesIterator NodesIterator { get; private set; }
        private TreeListOptionsBehavior _OptionsBehavior;
        public TreeListOptionsBehavior OptionsBehavior { get { return _OptionsBehavior ?? (_OptionsBehavior = new TreeListOptionsBehavior()); } }
        private TreeListOptionsCustomization _OptionsCustomization;
        public TreeListOptionsCustomization OptionsCustomization { get { return _OptionsCustomization ?? (_OptionsCustomization = new TreeListOptionsCustomization()); } }
        private TreeListOptionsDragAndDrop _OptionsDragAndDrop;
        public TreeListOptionsDragAndDrop OptionsDragAndDrop { get { return _OptionsDragAndDrop ?? (_OptionsDragAndDrop = new TreeListOptionsDragAndDrop()); } }
        private TreeListOptionsMenu _OptionsMenu;
        public TreeListOptionsMenu OptionsMenu { get { return _OptionsMenu ?? (_OptionsMenu = new TreeListOptionsMenu()); } }
        private TreeListOptionsSelection _OptionsSelection;
        public TreeListOptionsSelection OptionsSelection { get { return _OptionsSelection ?? (_OptionsSelection = new TreeListOptionsSelection()); } }
        private TreeListOptionsView _OptionsView;
        public TreeListOptionsView OptionsView { get { return _OptionsView ?? (_OptionsView = new TreeListOptionsView()); } }
        private global::DevExpress.XtraEditors.Repository.RepositoryItemCollection _RepositoryItems;
        public global::DevExpress.XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get { return _RepositoryItems ?? (_RepositoryItems = new global::DevExpress.XtraEditors.Repository.RepositoryItemCollection()); } }
        public int RowHeight { get { return ItemHeight; } set { if (value > 0) ItemHeight = Math.Min(value, short.MaxValue); } }
        public TreeListMultiSelection Selection { get; private set; }
        public new object StateImageList { get; set; }
        /// <summary>
        /// This value is only stored: the TreeView indent does not follow it. DevExpress uses it as
        /// the width of each level's indent.
        /// </summary>
        public int TreeLevelWidth { get; set; }
        public TreeListViewInfo ViewInfo { get; private set; }

        public TreeListNode FocusedNode
        {
            get { EnsureNodes(); return focusedNode; }
            set { EnsureNodes(); SetFocus(value, true); }
        }

        // The index, among the shown rows, of the row at the top of the view.
        public int TopVisibleNodeIndex
        {
            get
            {
                EnsureNodes();
                var top = IsHandleCreated ? base.TopNode : null;
                var node = top != null ? top.Tag as TreeListNode : null;
                return node != null ? Math.Max(0, GetVisibleIndexByNode(node)) : 0;
            }
            set
            {
                var node = GetNodeByVisibleIndex(value);
                if (node != null && node.view != null && IsHandleCreated) { syncing = true; try { base.TopNode = node.view; } finally { syncing = false; } }
            }
        }

        // ---- ISupportInitialize --------------------------------------------------------------------------
        public void BeginInit() { initializing = true; }
        public void EndInit() { initializing = false; BindingChanged(); }

        // ---- methods the program calls -------------------------------------------------------------------
        // Adds a node under parentNode; values fill the columns in their collection order. Bound, it adds a
        // row to the bound table (parent field = the parent's key) and returns that row's node.
        public TreeListNode AppendNode(object nodeData, TreeListNode parentNode)
        {
            EnsureNodes();
            object[] values = nodeData as object[] ?? new object[0];
            DataTable table = BoundTable();
            if (table != null)
            {
                DataRow row = table.NewRow();
                for (int i = 0; i < values.Length && i < Columns.Count; i++)
                {
                    DataColumn col = FindColumn(table, Columns[i].FieldName);
                    if (col != null && values[i] != null) SetRowValue(row, col, values[i]);
                }
                DataColumn pcol = FindColumn(table, ParentFieldName);
                if (pcol != null) SetRowValue(row, pcol, parentNode != null ? parentNode.GetValue(KeyFieldName) : rootValue);
                DataColumn kcol = FindColumn(table, KeyFieldName);
                if (kcol != null && (row[kcol] == DBNull.Value || kcol.AutoIncrement) && IsNumeric(kcol.DataType))
                {
                    // A fresh key (max + 1), so the node can be found by key until the next refill.
                    decimal max = 0;
                    foreach (DataRow r in table.Rows)
                        if (r.RowState != DataRowState.Deleted && r[kcol] != DBNull.Value) max = Math.Max(max, Convert.ToDecimal(r[kcol]));
                    SetRowValue(row, kcol, max + 1);
                }
                foreach (DataColumn c in table.Columns)   // keep NOT NULL columns from failing the add
                    if (!c.AllowDBNull && row[c] == DBNull.Value && !c.AutoIncrement && c.Expression.Length == 0) SetRowValue(row, c, DefaultOf(c.DataType));
                table.Rows.Add(row);
                nodesStale = true;
                EnsureNodes();
                foreach (var n in AllNodes()) if (RowOf(n.record) == row) return n;
                return null;
            }
            var node = new TreeListNode(this, list == null ? nextUnboundId++ : -1 - nextUnboundId++);
            node.values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            for (int i = 0; i < values.Length && i < Columns.Count; i++)
                if (!string.IsNullOrEmpty(Columns[i].FieldName)) node.values[Columns[i].FieldName] = values[i];
            node.parent = parentNode;
            (parentNode != null ? parentNode.nodes : Nodes).list.Add(node);
            RebuildView();
            return node;
        }

        public new void BeginUpdate() { updateLock++; base.BeginUpdate(); }
        public new void EndUpdate()
        {
            if (updateLock > 0) updateLock--;
            base.EndUpdate();
            if (updateLock == 0) Invalidate();
        }

        /// <summary>
        /// Only Node is filled in. The DevExpress hit info also reports the column under the point
        /// and the kind of element that was hit.
        /// </summary>
        public TreeListHitInfo CalcHitInfo(Point pt) { return new TreeListHitInfo(NodeAt(pt)); }

        public new void ExpandAll()
        {
            EnsureNodes();
            foreach (var n in AllNodes()) n.expanded = true;
            SyncAllExpanded();
        }

        // Expands every node whose Level is at most level (0 = the root nodes).
        public void ExpandToLevel(int level)
        {
            EnsureNodes();
            foreach (var n in AllNodes()) if (n.Level <= level) n.expanded = true;
            SyncAllExpanded();
        }

        public TreeListNode FindNodeByFieldValue(string fieldName, object cellValue)
        {
            EnsureNodes();
            foreach (var n in AllNodes()) if (KeyComparer.Instance.Equals(n.GetValue(fieldName), cellValue)) return n;
            return null;
        }

        public TreeListNode FindNodeByID(int nodeID)
        {
            EnsureNodes();
            foreach (var n in AllNodes()) if (n.id == nodeID) return n;
            return null;
        }

        public TreeListNode FindNodeByKeyID(object keyID)
        {
            EnsureNodes();
            TreeListNode n;
            if (keyID == null || keyID is DBNull) return null;
            if (list != null) return nodeByKey.TryGetValue(keyID, out n) ? n : null;
            return FindNodeByFieldValue(KeyFieldName, keyID);
        }

        // Index of the node in its parent's child list (or among the roots).
        public int GetNodeIndex(TreeListNode node)
        {
            EnsureNodes();
            if (node == null) return -1;
            return (node.parent != null ? node.parent.nodes : Nodes).list.IndexOf(node);
        }

        public void SetNodeIndex(TreeListNode node, int index)
        {
            EnsureNodes();
            if (node == null) return;
            var siblings = (node.parent != null ? node.parent.nodes : Nodes).list;
            if (!siblings.Remove(node)) return;
            siblings.Insert(Math.Max(0, Math.Min(index, siblings.Count)), node);
            RebuildView();
        }

        // Every node, depth-first.
        public List<TreeListNode> GetNodeList()
        {
            EnsureNodes();
            return AllNodes().ToList();
        }

        // Shown rows: the roots and the children of expanded nodes, top to bottom.
        public TreeListNode GetNodeByVisibleIndex(int index)
        {
            EnsureNodes();
            return index < 0 ? null : VisibleNodes().Skip(index).FirstOrDefault();
        }

        public int GetVisibleIndexByNode(TreeListNode node)
        {
            EnsureNodes();
            int i = 0;
            foreach (var n in VisibleNodes()) { if (n == node) return i; i++; }
            return -1;
        }

        // No auto-filter row here.
        public bool IsAutoFilterNode(TreeListNode node) { return false; }

        public void RefreshCell(TreeListNode node, TreeListColumn column)
        {
            if (node != null && node.view != null) { UpdateNodeText(node); Invalidate(); }
        }

        // Re-reads the bound list and rebuilds the nodes.
        public void RefreshDataSource()
        {
            bindingStale = true;
            nodesStale = true;
            EnsureNodes();
        }

        public void SelectNode(TreeListNode node)
        {
            EnsureNodes();
            if (node == null) return;
            if (!OptionsSelection.MultiSelect) { SetFocus(node, true); return; }
            if (!Selection.list.Contains(node)) Selection.list.Add(node);
            Invalidate();
        }

        public void SetFocusedNode(TreeListNode node) { FocusedNode = node; }

        // ---- events ----------------------------------------------------------------------------------
        public event CustomColumnSortEventHandler CustomColumnSort;
        public event CustomDrawNodeCellEventHandler CustomDrawNodeCell;
        public event GetCustomNodeCellEditEventHandler CustomNodeCellEdit;
        public event GetSelectImageEventHandler GetSelectImage;
        public event GetStateImageEventHandler GetStateImage;
        public event GetCustomNodeCellStyleEventHandler NodeCellStyle;

        // ---- binding ---------------------------------------------------------------------------------
        private void BindingChanged()
        {
            bindingStale = true;
            nodesStale = true;
            PostRebuild();
        }

        private void ResolveBinding()
        {
            bindingStale = false;
            var bl = list as IBindingList;
            if (bl != null) bl.ListChanged -= OnListChanged;
            list = null; itemProps = null;
            if (dataSource == null) return;
            try { list = ListBindingHelper.GetList(dataSource, dataMember) as System.Collections.IList; }
            catch (ArgumentException) { list = null; }
            if (list == null) return;
            itemProps = ListBindingHelper.GetListItemProperties(list);
            bl = list as IBindingList;
            if (bl != null) bl.ListChanged += OnListChanged;
        }

        private void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemChanged && !nodesStale && e.NewIndex >= 0 && e.NewIndex < list.Count)
            {
                TreeListNode node;
                if (nodeByRecord.TryGetValue(Identity(list[e.NewIndex]), out node)) { NodeDataChanged(node); return; }
            }
            if (e.ListChangedType == ListChangedType.PropertyDescriptorAdded || e.ListChangedType == ListChangedType.PropertyDescriptorChanged || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted)
                itemProps = ListBindingHelper.GetListItemProperties(list);
            nodesStale = true;
            PostRebuild();
        }

        private void PostRebuild()
        {
            if (rebuildPosted || initializing || !IsHandleCreated) return;
            rebuildPosted = true;
            BeginInvoke((MethodInvoker)delegate { rebuildPosted = false; EnsureNodes(); });
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            rebuildPosted = false;
            if (nodesStale || bindingStale) PostRebuild();
            else RebuildView();
        }

        internal void EnsureNodes()
        {
            if (initializing) return;
            if (bindingStale) ResolveBinding();
            if (!nodesStale) return;
            nodesStale = false;
            if (list == null) { RebuildView(); return; }

            var old = new Dictionary<object, TreeListNode>(nodeByRecord);
            nodeByRecord.Clear();
            var keyMap = new Dictionary<object, TreeListNode>(KeyComparer.Instance);
            var all = new List<TreeListNode>();
            for (int i = 0; i < list.Count; i++)
            {
                object item = list[i];
                object identity = Identity(item);
                TreeListNode node;
                if (identity == null || nodeByRecord.ContainsKey(identity)) continue;
                if (!old.TryGetValue(identity, out node)) node = new TreeListNode(this, i);
                node.id = i;
                node.record = item;
                node.parent = null;
                node.nodes.list.Clear();
                node.keyValue = node.GetValue(KeyFieldName);
                node.parentValue = node.GetValue(ParentFieldName);
                nodeByRecord[identity] = node;
                if (node.keyValue != null && !(node.keyValue is DBNull) && !keyMap.ContainsKey(node.keyValue)) keyMap[node.keyValue] = node;
                all.Add(node);
            }
            Nodes.list.Clear();
            foreach (var node in all)
            {
                TreeListNode parent = null;
                object pv = node.parentValue;
                if (pv != null && !(pv is DBNull) && !KeyComparer.Instance.Equals(pv, rootValue)) keyMap.TryGetValue(pv, out parent);
                for (var p = parent; p != null; p = p.parent) if (p == node) { parent = null; break; }   // no cycles
                node.parent = parent;
                (parent != null ? parent.nodes : Nodes).list.Add(node);
            }
            nodeByKey = keyMap;
            SortNodes(Nodes.list);

            Selection.list.RemoveAll(n => !IsLive(n));
            if (focusedNode != null && !IsLive(focusedNode)) focusedNode = null;
            if (focusedNode == null && Nodes.list.Count > 0) focusedNode = Nodes.list[0];
            if (Selection.list.Count == 0 && focusedNode != null) Selection.list.Add(focusedNode);
            RebuildView();
        }

        private bool IsLive(TreeListNode n)
        {
            if (n.record == null) return false;
            TreeListNode m;
            return nodeByRecord.TryGetValue(Identity(n.record), out m) && m == n;
        }

        private static object Identity(object item)
        {
            var drv = item as DataRowView;
            return drv != null ? drv.Row : item;
        }

        private static DataRow RowOf(object record)
        {
            var drv = record as DataRowView;
            return drv != null ? drv.Row : record as DataRow;
        }

        private DataTable BoundTable()
        {
            if (bindingStale) ResolveBinding();
            var dv = list as DataView;
            if (dv != null) return dv.Table;
            var bs = list as BindingSource;
            if (bs != null && bs.List is DataView) return ((DataView)bs.List).Table;
            return null;
        }

        private static DataColumn FindColumn(DataTable table, string name)
        {
            return string.IsNullOrEmpty(name) || !table.Columns.Contains(name) ? null : table.Columns[name];
        }

        internal string FieldOf(object columnID)
        {
            var col = columnID as TreeListColumn;
            if (col != null) return col.FieldName;
            if (columnID is int) { int i = (int)columnID; return i >= 0 && i < Columns.Count ? Columns[i].FieldName : null; }
            return columnID as string;
        }

        // found = false when the record has no such field (the node's own values are used then).
        internal object GetRecordValue(TreeListNode node, string field, out bool found)
        {
            found = false;
            if (node.record == null) return null;
            DataRow row = RowOf(node.record);
            if (row != null)
            {
                DataColumn col = FindColumn(row.Table, field);
                if (col == null) return null;
                found = true;
                if (row.RowState == DataRowState.Deleted) return row.HasVersion(DataRowVersion.Original) ? row[col, DataRowVersion.Original] : DBNull.Value;
                if (row.RowState == DataRowState.Detached && !row.HasVersion(DataRowVersion.Proposed)) return DBNull.Value;
                return row[col];
            }
            var pd = itemProps != null ? itemProps.Find(field, true) : null;
            if (pd == null) return null;
            found = true;
            return pd.GetValue(node.record);
        }

        // Writes through to the record; false when the record has no such field.
        internal bool SetRecordValue(TreeListNode node, string field, object value)
        {
            if (node.record == null) return false;
            DataRow row = RowOf(node.record);
            if (row != null)
            {
                DataColumn col = FindColumn(row.Table, field);
                if (col == null || row.RowState == DataRowState.Deleted) return false;
                SetRowValue(row, col, value);
                return true;
            }
            var pd = itemProps != null ? itemProps.Find(field, true) : null;
            if (pd == null || pd.IsReadOnly) return false;
            pd.SetValue(node.record, value);
            return true;
        }

        private static void SetRowValue(DataRow row, DataColumn col, object value)
        {
            if (value == null || (value is string && ((string)value).Length == 0 && col.DataType != typeof(string) && col.AllowDBNull)) value = DBNull.Value;
            bool ro = col.ReadOnly;
            if (ro) col.ReadOnly = false;
            try { row[col] = value; }
            finally { if (ro) col.ReadOnly = true; }
        }

        private static bool IsNumeric(Type t)
        {
            switch (Type.GetTypeCode(t))
            {
                case TypeCode.Byte: case TypeCode.SByte: case TypeCode.Int16: case TypeCode.UInt16: case TypeCode.Int32: case TypeCode.UInt32:
                case TypeCode.Int64: case TypeCode.UInt64: case TypeCode.Single: case TypeCode.Double: case TypeCode.Decimal: return true;
            }
            return false;
        }

        private static object DefaultOf(Type t)
        {
            if (t == typeof(string)) return "";
            if (t == typeof(DateTime)) return DateTime.Today;
            return t.IsValueType ? Activator.CreateInstance(t) : (object)DBNull.Value;
        }

        // A value written through a node: a new key or parent restructures the tree, anything else redraws.
        internal void NodeValueChanged(TreeListNode node, string field)
        {
            if (string.Equals(field, KeyFieldName, StringComparison.OrdinalIgnoreCase) || string.Equals(field, ParentFieldName, StringComparison.OrdinalIgnoreCase))
            {
                if (node.record != null) { nodesStale = true; EnsureNodes(); }
            }
            else if (node.view != null) { UpdateNodeText(node); Invalidate(); }
        }

        private void NodeDataChanged(TreeListNode node)
        {
            if (!KeyComparer.Instance.Equals(node.GetValue(KeyFieldName), node.keyValue) || !KeyComparer.Instance.Equals(node.GetValue(ParentFieldName), node.parentValue))
            {
                nodesStale = true;
                PostRebuild();
            }
            else if (node.view != null) { UpdateNodeText(node); Invalidate(); }
        }

        internal void RemoveNode(TreeListNode node)
        {
            EnsureNodes();
            if (node.record != null)
            {
                DataRow row = RowOf(node.record);
                if (row != null) { if (row.RowState != DataRowState.Deleted && row.RowState != DataRowState.Detached) row.Delete(); }
                else if (!list.IsReadOnly && !list.IsFixedSize) list.Remove(node.record);
                nodesStale = true;
                EnsureNodes();
                return;
            }
            (node.parent != null ? node.parent.nodes : Nodes).list.Remove(node);
            var gone = new HashSet<TreeListNode>(Walk(new[] { node }));
            Selection.list.RemoveAll(gone.Contains);
            if (focusedNode != null && gone.Contains(focusedNode)) focusedNode = node.parent ?? Nodes.list.FirstOrDefault();
            node.parent = null;
            RebuildView();
        }

        internal void ColumnChanged(bool order)
        {
            if (order) { nodesStale = true; PostRebuild(); }
            else Invalidate();
        }

        // ---- sorting ---------------------------------------------------------------------------------
        private void SortNodes(List<TreeListNode> nodes)
        {
            var sortColumns = Columns.Where(c => c.SortOrder != SortOrder.None && !string.IsNullOrEmpty(c.FieldName)).OrderBy(c => c.sortSequence).ToList();
            if (sortColumns.Count > 0 && nodes.Count > 1)
            {
                var sorted = nodes.OrderBy(n => n, Comparer<TreeListNode>.Create((a, b) => CompareNodes(a, b, sortColumns))).ToList();
                nodes.Clear();
                nodes.AddRange(sorted);
            }
            foreach (var n in nodes) SortNodes(n.nodes.list);
        }

        private int CompareNodes(TreeListNode a, TreeListNode b, List<TreeListColumn> sortColumns)
        {
            foreach (var col in sortColumns)
            {
                object v1 = a.GetValue(col.FieldName) ?? DBNull.Value, v2 = b.GetValue(col.FieldName) ?? DBNull.Value;
                int r = CompareValues(v1, v2);
                if (col.SortMode == global::DevExpress.XtraGrid.ColumnSortMode.Custom && CustomColumnSort != null)
                {
                    var e = new CustomColumnSortEventArgs(col, v1, v2, r);
                    CustomColumnSort(this, e);
                    r = e.Result;
                }
                if (col.SortOrder == SortOrder.Descending) r = -r;
                if (r != 0) return r;
            }
            return a.id.CompareTo(b.id);
        }

        private static int CompareValues(object a, object b)
        {
            bool na = a is DBNull, nb = b is DBNull;
            if (na || nb) return na == nb ? 0 : (na ? -1 : 1);
            if (a.GetType() == b.GetType() && a is IComparable) return ((IComparable)a).CompareTo(b);
            if (IsNumeric(a.GetType()) && IsNumeric(b.GetType())) return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b));
            return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture);
        }

        // ---- walking ---------------------------------------------------------------------------------
        internal IEnumerable<TreeListNode> AllNodes() { return Walk(Nodes.list); }

        private static IEnumerable<TreeListNode> Walk(IEnumerable<TreeListNode> nodes)
        {
            foreach (var n in nodes.ToList())
            {
                yield return n;
                foreach (var c in Walk(n.nodes.list)) yield return c;
            }
        }

        private IEnumerable<TreeListNode> VisibleNodes()
        {
            var stack = new Stack<TreeListNode>(Enumerable.Reverse(Nodes.list));
            while (stack.Count > 0)
            {
                var n = stack.Pop();
                yield return n;
                if (n.expanded) for (int i = n.nodes.list.Count - 1; i >= 0; i--) stack.Push(n.nodes.list[i]);
            }
        }

        // ---- focus and selection ---------------------------------------------------------------------
        private void SetFocus(TreeListNode node, bool resetSelection)
        {
            focusedNode = node;
            if (resetSelection) { Selection.list.Clear(); if (node != null) Selection.list.Add(node); }
            if (node != null && node.view != null && base.SelectedNode != node.view)
            {
                syncing = true;
                try { base.SelectedNode = node.view; } finally { syncing = false; }
            }
            Invalidate();
        }

        protected override void OnAfterSelect(TreeViewEventArgs e)
        {
            base.OnAfterSelect(e);
            if (syncing || e.Node == null) return;
            var node = e.Node.Tag as TreeListNode;
            if (node == null) return;
            // Shift adds just the clicked node here, whereas DevExpress selects the whole range
            // from the focused node to the clicked one.
            bool add = OptionsSelection.MultiSelect && (ModifierKeys & (Keys.Control | Keys.Shift)) != 0;
            if (add)
            {
                if (Selection.list.Contains(node) && (ModifierKeys & Keys.Control) != 0 && Selection.list.Count > 1) Selection.list.Remove(node);
                else if (!Selection.list.Contains(node)) Selection.list.Add(node);
                focusedNode = node;
                Invalidate();
            }
            else SetFocus(node, true);
        }

        protected override void OnAfterExpand(TreeViewEventArgs e)
        {
            base.OnAfterExpand(e);
            var node = e.Node.Tag as TreeListNode;
            if (!syncing && node != null) node.expanded = true;
        }

        protected override void OnAfterCollapse(TreeViewEventArgs e)
        {
            base.OnAfterCollapse(e);
            var node = e.Node.Tag as TreeListNode;
            if (!syncing && node != null) node.expanded = false;
        }

        // ---- the TreeView ----------------------------------------------------------------------------
        internal TreeListNode NodeAt(Point pt)
        {
            if (!IsHandleCreated || pt.Y < 0 || pt.Y >= ClientSize.Height) return null;
            var tn = base.GetNodeAt(Math.Max(0, Math.Min(pt.X, ClientSize.Width - 1)), pt.Y);
            return tn != null && tn.Bounds.Top <= pt.Y && pt.Y < tn.Bounds.Top + ItemHeight ? tn.Tag as TreeListNode : null;
        }

        private void RebuildView()
        {
            syncing = true;
            base.BeginUpdate();
            try
            {
                base.Nodes.Clear();
                foreach (var n in Nodes.list) base.Nodes.Add(BuildView(n));
                foreach (var n in AllNodes()) if (n.expanded && n.view != null && n.nodes.list.Count > 0) n.view.Expand();
                if (focusedNode != null && focusedNode.view != null) base.SelectedNode = focusedNode.view;
            }
            finally { base.EndUpdate(); syncing = false; }
        }

        private TreeNode BuildView(TreeListNode node)
        {
            var tn = new TreeNode { Tag = node };
            node.view = tn;
            UpdateNodeText(node);
            foreach (var c in node.nodes.list) tn.Nodes.Add(BuildView(c));
            return tn;
        }

        // The TreeView text is the first shown column's text (the rest of the row is drawn in OnDrawNode).
        private void UpdateNodeText(TreeListNode node)
        {
            var first = ShownColumns().FirstOrDefault();
            string text = first != null ? node.GetDisplayText(first.FieldName) : FormatValue(node.GetValue(KeyFieldName));
            if (node.view.Text != text) node.view.Text = text;
        }

        internal void SyncExpanded(TreeListNode node)
        {
            if (node.view == null) return;
            syncing = true;
            try { if (node.expanded) node.view.Expand(); else node.view.Collapse(); }
            finally { syncing = false; }
        }

        private void SyncAllExpanded()
        {
            syncing = true;
            base.BeginUpdate();
            try { foreach (var n in AllNodes()) if (n.view != null && n.nodes.list.Count > 0) { if (n.expanded) n.view.Expand(); else n.view.Collapse(); } }
            finally { base.EndUpdate(); syncing = false; }
        }

        private List<TreeListColumn> ShownColumns()
        {
            return Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
        }

        internal static string FormatValue(object v)
        {
            if (v == null || v is DBNull) return "";
            if (v is DateTime) { var d = (DateTime)v; return d.TimeOfDay == TimeSpan.Zero ? d.ToShortDateString() : d.ToString(); }
            return Convert.ToString(v, System.Globalization.CultureInfo.CurrentCulture);
        }

        // Column layout: AutoWidth (the default) shares the client width in proportion to the widths.
        private void LayoutColumns(List<TreeListColumn> cols)
        {
            int total = cols.Sum(c => Math.Max(1, c.Width));
            int avail = ClientSize.Width;
            foreach (var c in cols)
                c.layoutWidth = c.ClampedWidth(OptionsView.AutoWidth && total > 0 && avail > 0 ? Math.Max(1, c.Width) * avail / total : c.Width);
        }

        // Draws the whole row: selection background, then each shown column's cell. NodeCellStyle (per cell),
        // CustomNodeCellEdit and CustomDrawNodeCell are raised here as DevExpress raises them when painting.
        protected override void OnDrawNode(DrawTreeNodeEventArgs e)
        {
            var node = e.Node.Tag as TreeListNode;
            if (node == null || e.Bounds.IsEmpty) { e.DrawDefault = true; base.OnDrawNode(e); return; }
            var cols = ShownColumns();
            LayoutColumns(cols);
            var rowFont = Appearance.Row.Font ?? Font;
            bool selected = Selection.list.Contains(node) || node == focusedNode;
            var g = e.Graphics;
            var rowRect = new Rectangle(e.Bounds.X, e.Bounds.Y, Math.Max(e.Bounds.Width, ClientSize.Width - e.Bounds.X), e.Bounds.Height);
            Color back = selected ? (Focused || node == focusedNode ? SystemColors.Highlight : SystemColors.ControlLight) : BackColor;
            using (var b = new SolidBrush(back)) g.FillRectangle(b, rowRect);

            var cache = new global::DevExpress.Utils.Drawing.GraphicsCache { Graphics = g };
            // Node images: GetSelectImage (no select image list here) and GetStateImage, whose index picks
            // an image of StateImageList, drawn before the first cell.
            if (GetSelectImage != null) Safe(() => GetSelectImage(this, new GetSelectImageEventArgs(node)));
            int imageRoom = 0;
            var images = StateImageList as global::DevExpress.Utils.ImageCollection;
            if (GetStateImage != null && images != null)
            {
                var se = new GetStateImageEventArgs(node);
                Image img = null;
                if (Safe(() => GetStateImage(this, se)) && se.NodeImageIndex >= 0) Safe(() => img = images.Images[se.NodeImageIndex]);
                if (img != null)
                {
                    g.DrawImage(img, new Rectangle(e.Bounds.X + 1, e.Bounds.Y + (e.Bounds.Height - 16) / 2, 16, 16));
                    imageRoom = 18;
                }
            }
            int x = 0;
            for (int i = 0; i < cols.Count; i++)
            {
                var col = cols[i];
                int w = col.VisibleWidth;
                int left = i == 0 ? e.Bounds.X + imageRoom : x;
                int right = x + w;
                x = right;
                if (i == 0 && right < left + 40) right = left + 40;     // deep levels keep some room
                if (right <= left) continue;
                var cell = new Rectangle(left, e.Bounds.Y, right - left, e.Bounds.Height);
                string text = node.GetDisplayText(col.FieldName);
                // Only the font of Appearance.Row is taken; the row starts with the control's fore
                // color. DevExpress also applies the colors set in Appearance.Row.
                var appearance = new global::DevExpress.Utils.AppearanceObject { Font = rowFont, ForeColor = ForeColor, BackColor = back };
                if (NodeCellStyle != null) Safe(() => NodeCellStyle(this, new GetCustomNodeCellStyleEventArgs(node, col, appearance)));
                if (appearance.Font == null) appearance.Font = rowFont;
                if (selected) appearance.BackColor = back;
                else if (appearance.BackColor != back) using (var b = new SolidBrush(appearance.BackColor)) g.FillRectangle(b, cell);
                Color fore = selected ? SystemColors.HighlightText : (appearance.ForeColor.IsEmpty ? ForeColor : appearance.ForeColor);
                appearance.ForeColor = fore;

                // Any RepositoryItem subclass that a handler assigns is ignored, and the cell is
                // drawn as plain text. DevExpress paints and edits the cell with that item's
                // editor.
                var edit = new GetCustomNodeCellEditEventArgs(node, col);
                if (CustomNodeCellEdit != null) Safe(() => CustomNodeCellEdit(this, edit));
                // A plain RepositoryItem (no editor) shows nothing, which the program uses to blank cells.
                if (edit.RepositoryItem != null && edit.RepositoryItem.GetType() == typeof(global::DevExpress.XtraEditors.Repository.RepositoryItem)) continue;

                var draw = new CustomDrawNodeCellEventArgs(cache, cell, appearance, node, col, text);
                if (CustomDrawNodeCell != null)
                {
                    var state = g.Save();
                    bool ok = Safe(() => CustomDrawNodeCell(this, draw));
                    g.Restore(state);
                    if (ok && draw.Handled) continue;
                }
                TextRenderer.DrawText(g, draw.CellText ?? "", appearance.Font ?? rowFont, cell, fore,
                    TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.NoPrefix | TextFormatFlags.Left);
            }
            if (cols.Count == 0) TextRenderer.DrawText(g, e.Node.Text, rowFont, rowRect, selected ? SystemColors.HighlightText : ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
            e.DrawDefault = false;
            base.OnDrawNode(e);
        }

        private static bool Safe(Action a)
        {
            try { a(); return true; }
            catch (Exception ex) { System.Diagnostics.Debug.WriteLine("TreeList paint event: " + ex.Message); return false; }
        }

        protected override void OnResize(EventArgs e) { base.OnResize(e); Invalidate(); }

        // ---- drag and drop of nodes ------------------------------------------------------------------
        protected override void OnItemDrag(ItemDragEventArgs e)
        {
            base.OnItemDrag(e);
            var tn = e.Item as TreeNode;
            var node = tn != null ? tn.Tag as TreeListNode : null;
            // Even in Multiple mode only the node under the mouse is dragged. DevExpress drags all
            // selected nodes in that mode.
            if (node != null && OptionsDragAndDrop.DragNodesMode != DragNodesMode.None)
                DoDragDrop(new DataObject(typeof(TreeListNode).FullName, node), DragDropEffects.Move);
        }

        protected override void OnDragEnter(DragEventArgs e) { SetDropEffect(e); base.OnDragEnter(e); }
        protected override void OnDragOver(DragEventArgs e) { SetDropEffect(e); base.OnDragOver(e); }

        private void SetDropEffect(DragEventArgs e)
        {
            var dragged = e.Data != null ? e.Data.GetData(typeof(TreeListNode)) as TreeListNode : null;
            if (dragged == null || dragged.owner != this) return;
            var target = NodeAt(PointToClient(new Point(e.X, e.Y)));
            e.Effect = target != null && target != dragged && !target.HasAsParent(dragged) ? DragDropEffects.Move : DragDropEffects.None;
        }

        // The DragDrop event runs first; if it leaves the effect at Move, the node moves under the target
        // (bound: its parent field takes the target's key).
        protected override void OnDragDrop(DragEventArgs e)
        {
            base.OnDragDrop(e);
            var dragged = e.Data != null ? e.Data.GetData(typeof(TreeListNode)) as TreeListNode : null;
            if (dragged == null || dragged.owner != this || e.Effect != DragDropEffects.Move) return;
            var target = NodeAt(PointToClient(new Point(e.X, e.Y)));
            if (target == null || target == dragged || target.HasAsParent(dragged)) return;
            // DropNodesMode is not read here, so a drop always makes the dragged node a child of
            // the target. DevExpress in Advanced mode can also insert it before or after the
            // target.
            if (dragged.record != null) { dragged.SetValue(ParentFieldName, target.GetValue(KeyFieldName)); return; }
            (dragged.parent != null ? dragged.parent.nodes : Nodes).list.Remove(dragged);
            dragged.parent = target;
            target.nodes.list.Add(dragged);
            RebuildView();
        }

        // Keys compare by value across numeric types (an Int32 ID matches an Int64 or Decimal parent ID).
        private sealed class KeyComparer : IEqualityComparer<object>
        {
            public static readonly KeyComparer Instance = new KeyComparer();
            private static object Norm(object v)
            {
                if (v == null || v is DBNull) return null;
                if (v is bool || v is string || v is char) return v;
                if (v is IConvertible && IsNumeric(v.GetType())) return Convert.ToDecimal(v);
                return v;
            }
            public new bool Equals(object a, object b) { return object.Equals(Norm(a), Norm(b)); }
            public int GetHashCode(object v) { var n = Norm(v); return n == null ? 0 : n.GetHashCode(); }
        }
    }

    public class TreeListAppearanceCollection
    {
        private global::DevExpress.Utils.AppearanceObject _Caption;
        public global::DevExpress.Utils.AppearanceObject Caption { get { return _Caption ?? (_Caption = new global::DevExpress.Utils.AppearanceObject()); } }
        private global::DevExpress.Utils.AppearanceObject _Row;
        public global::DevExpress.Utils.AppearanceObject Row { get { return _Row ?? (_Row = new global::DevExpress.Utils.AppearanceObject()); } }
    }

    public class TreeListHitInfo
    {
        internal TreeListHitInfo(TreeListNode node) { Node = node; }
        public TreeListNode Node { get; private set; }
    }

    public class TreeListMultiSelection : IEnumerable<TreeListNode>
    {
        internal readonly List<TreeListNode> list = new List<TreeListNode>();
        public int Count { get { return list.Count; } }
        public TreeListNode this[int index] { get { return list[index]; } }
        // Over a copy, so a loop body may change the selection.
        public IEnumerator<TreeListNode> GetEnumerator() { return list.ToList().GetEnumerator(); }
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class TreeListOptionsBehavior
    {
        /// <summary>
        /// This TreeList never opens a cell editor, so Editable and ReadOnly change nothing.
        /// DevExpress lets the user edit cells in place when Editable is true and ReadOnly is
        /// false.
        /// </summary>
        public bool Editable { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class TreeListOptionsCustomization
    {
        /// <summary>
        /// There is no header row to click here, so AllowSort changes nothing. DevExpress lets the
        /// user sort by clicking a column header when it is true.
        /// </summary>
        public bool AllowSort { get; set; } = true;
    }

    public class TreeListOptionsDragAndDrop
    {
        public DragNodesMode DragNodesMode { get; set; }
        public DropNodesMode DropNodesMode { get; set; }
    }

    public class TreeListOptionsMenu
    {
        /// <summary>
        /// This stub shows no context menus, so these flags change nothing. DevExpress shows the
        /// corresponding menus when they are true.
        /// </summary>
        public bool EnableColumnMenu { get; set; } = true;
        public bool EnableFooterMenu { get; set; } = true;
        public bool EnableNodeMenu { get; set; } = true;
    }

    public class TreeListOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool MultiSelect { get; set; }
    }

    public class TreeListOptionsView
    {
        public bool AutoWidth { get; set; } = true;
        public global::DevExpress.Utils.DefaultBoolean ColumnHeaderAutoHeight { get; set; }
        public DrawFocusRectStyle FocusRectStyle { get; set; }
    }
}
