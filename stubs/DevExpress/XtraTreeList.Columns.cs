// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraTreeList.Columns,
// only the types and members that the program uses.
using System.Collections.Generic;
using System.Windows.Forms;

namespace DevExpress.XtraTreeList.Columns
{
    public class TreeListBand
    {
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceHeader;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceHeader { get { return _AppearanceHeader ?? (_AppearanceHeader = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceHeader = value; } }
        private TreeListBandCollection _Bands;
        public TreeListBandCollection Bands { get { return _Bands ?? (_Bands = new TreeListBandCollection()); } }
        public string Caption { get; set; }
        private TreeListBandColumnCollection _Columns;
        public TreeListBandColumnCollection Columns { get { return _Columns ?? (_Columns = new TreeListBandColumnCollection()); } }
        public int MinWidth { get; set; }
        public string Name { get; set; }
        private TreeListOptionsBand _OptionsBand;
        public TreeListOptionsBand OptionsBand { get { return _OptionsBand ?? (_OptionsBand = new TreeListOptionsBand()); } }
        public bool Visible { get; set; } = true;
        public int Width { get; set; }
    }

    public class TreeListBandCollection : IEnumerable<TreeListBand>
    {
        private readonly List<TreeListBand> list = new List<TreeListBand>();
        /// <summary>
        /// Bands can only be read by position or enumerated here, and AddRange is the only way to
        /// add them. The real band collection also has Add, Count and Remove.
        /// </summary>
        public TreeListBand this[int index] { get { return list[index]; } }
        public void AddRange(TreeListBand[] bands) { list.AddRange(bands); }
        public IEnumerator<TreeListBand> GetEnumerator() { return list.GetEnumerator(); }
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class TreeListBandColumnCollection
    {
        private readonly List<TreeListColumn> list = new List<TreeListColumn>();
        /// <summary>
        /// Columns added to a band here are only stored, and this stub never reads the list back.
        /// The real band column collection can also be counted, indexed and enumerated.
        /// </summary>
        public void Add(TreeListColumn column) { list.Add(column); }
    }

    public class TreeListColumn : System.ComponentModel.Component
    {
        internal TreeList treeList;
        internal int sortSequence;        // order in which sorting was switched on: earlier = higher priority
        private static int sortCounter;
        private bool visible;
        private int visibleIndex = -1;
        private int width = 75;
        private SortOrder sortOrder;
        internal int layoutWidth = -1;    // width after AutoWidth, set when the tree draws

        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceCell;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceCell { get { return _AppearanceCell ?? (_AppearanceCell = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceCell = value; } }
        private global::DevExpress.Utils.AppearanceObjectEx _AppearanceHeader;
        public global::DevExpress.Utils.AppearanceObjectEx AppearanceHeader { get { return _AppearanceHeader ?? (_AppearanceHeader = new global::DevExpress.Utils.AppearanceObjectEx()); } set { _AppearanceHeader = value; } }
        public string Caption { get; set; }
        public string FieldName { get; set; }
        private global::DevExpress.Utils.FormatInfo _Format;
        public global::DevExpress.Utils.FormatInfo Format { get { return _Format ?? (_Format = new global::DevExpress.Utils.FormatInfo()); } }
        public int MaxWidth { get; set; }
        public int MinWidth { get; set; }
        public string Name { get; set; }
        public global::DevExpress.XtraGrid.ColumnSortMode SortMode { get; set; }
        public SortOrder SortOrder
        {
            get { return sortOrder; }
            set
            {
                if (value != SortOrder.None && sortOrder == SortOrder.None) sortSequence = ++sortCounter;
                sortOrder = value;
                Changed(true);
            }
        }
        // A column shows when Visible is set; VisibleIndex orders the shown columns.
        public bool Visible { get { return visible; } set { visible = value; if (value && visibleIndex < 0) visibleIndex = int.MaxValue; Changed(false); } }
        public int VisibleIndex { get { return visible ? visibleIndex : -1; } set { visibleIndex = value; visible = value >= 0; Changed(false); } }
        public int VisibleWidth { get { return visible ? (layoutWidth >= 0 ? layoutWidth : Width) : 0; } }
        public int Width
        {
            get { return width; }
            set { width = value; Changed(false); }
        }

        internal int ClampedWidth(int w)
        {
            if (MinWidth > 0 && w < MinWidth) w = MinWidth;
            if (MaxWidth > 0 && w > MaxWidth) w = MaxWidth;
            return w;
        }

        private void Changed(bool order) { if (treeList != null) treeList.ColumnChanged(order); }
    }

    public class TreeListColumnCollection : IEnumerable<TreeListColumn>
    {
        private readonly List<TreeListColumn> list = new List<TreeListColumn>();
        private readonly TreeList treeList;
        internal TreeListColumnCollection(TreeList treeList) { this.treeList = treeList; }

        public int Count { get { return list.Count; } }
        public TreeListColumn this[int index] { get { return list[index]; } }
        // By field name first, then by the column's Name; null when none matches.
        public TreeListColumn this[string fieldName]
        {
            get
            {
                foreach (var c in list) if (string.Equals(c.FieldName, fieldName, System.StringComparison.Ordinal)) return c;
                foreach (var c in list) if (string.Equals(c.FieldName, fieldName, System.StringComparison.OrdinalIgnoreCase)) return c;
                foreach (var c in list) if (string.Equals(c.Name, fieldName, System.StringComparison.Ordinal)) return c;
                return null;
            }
        }
        public void AddRange(TreeListColumn[] columns)
        {
            foreach (var c in columns) { c.treeList = treeList; list.Add(c); }
            treeList.ColumnChanged(true);
        }
        public IEnumerator<TreeListColumn> GetEnumerator() { return list.GetEnumerator(); }
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class TreeListOptionsBand
    {
        public bool AllowSize { get; set; } = true;
        public bool FixedWidth { get; set; }
    }
}
