// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid.Columns.
using System.Collections.ObjectModel;
using System.ComponentModel;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Columns
{
    public class GridColumn : Component
    {
        private string _caption, _fieldName = "";
        private bool _visible;
        private int _visibleIndex = -1, _width = 75;
        internal ColumnView View;

        private AppearanceObjectEx _appearanceCell, _appearanceHeader;
        public AppearanceObjectEx AppearanceCell { get { return _appearanceCell ?? (_appearanceCell = new AppearanceObjectEx()); } }
        public AppearanceObjectEx AppearanceHeader { get { return _appearanceHeader ?? (_appearanceHeader = new AppearanceObjectEx()); } }
        private OptionsColumn _optionsColumn;
        public OptionsColumn OptionsColumn { get { return _optionsColumn ?? (_optionsColumn = new OptionsColumn()); } }

        public string Caption { get { return _caption ?? ""; } set { _caption = value; Changed(); } }
        public string FieldName { get { return _fieldName; } set { _fieldName = value ?? ""; Changed(); } }
        public int GroupIndex { get; set; } = -1;
        public int MinWidth { get; set; } = 20;
        public string Name { get; set; } = "";

        // Visible and VisibleIndex go together: a shown column has an index >= 0, a hidden one -1.
        public bool Visible
        {
            get { return _visible; }
            set
            {
                if (_visible == value) return;
                _visible = value;
                _visibleIndex = value ? (View != null ? View.NextVisibleIndex() : 0) : -1;
                Changed();
            }
        }
        public int VisibleIndex
        {
            get { return _visibleIndex; }
            set { _visibleIndex = value < 0 ? -1 : value; _visible = value >= 0; Changed(); }
        }
        public int Width { get { return _width; } set { _width = value; Changed(); } }

        /// <summary>
        /// Without a view on a grid control this stub just returns Width, whereas DevExpress
        /// measures the header and cell content to work out the best width.
        /// </summary>
        public int GetBestWidth()
        {
            return View != null && View.GridControl != null ? View.GridControl.BestWidth(this) : Width;
        }

        private void Changed() { if (View != null) View.LayoutChanged(); }
    }

    public class GridColumnCollection : Collection<GridColumn>
    {
        internal readonly ColumnView View;
        internal GridColumnCollection(ColumnView view) { View = view; }

        // Looks a column up by its FieldName (an exact match first, then ignoring case).
        public GridColumn this[string fieldName]
        {
            get
            {
                foreach (var c in this) if (c.FieldName == fieldName) return c;
                foreach (var c in this) if (string.Equals(c.FieldName, fieldName, System.StringComparison.OrdinalIgnoreCase)) return c;
                return null;
            }
        }

        public void AddRange(GridColumn[] columns)
        {
            if (View != null) View.BeginUpdate();
            foreach (var c in columns) Add(c);
            if (View != null) View.EndUpdate();
        }

        protected override void InsertItem(int index, GridColumn item) { base.InsertItem(index, item); item.View = View; Changed(); }
        protected override void SetItem(int index, GridColumn item) { this[index].View = null; base.SetItem(index, item); item.View = View; Changed(); }
        protected override void RemoveItem(int index) { this[index].View = null; base.RemoveItem(index); Changed(); }
        protected override void ClearItems() { foreach (var c in this) c.View = null; base.ClearItems(); Changed(); }
        private void Changed() { if (View != null) View.LayoutChanged(); }
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        /// <summary>
        /// Internal in this stub, whereas DevExpress exposes Column and SortOrder as public
        /// properties.
        /// </summary>
        internal GridColumn Column { get; private set; }
        internal ColumnSortOrder SortOrder { get; private set; }
    }

    public class GridColumnSortInfoCollection : Collection<GridColumnSortInfo>
    {
        private readonly ColumnView _view;
        internal GridColumnSortInfoCollection(ColumnView view) { _view = view; }

        public void AddRange(GridColumnSortInfo[] sortInfos) { foreach (var s in sortInfos) Items.Add(s); Changed(); }

        protected override void InsertItem(int index, GridColumnSortInfo item) { base.InsertItem(index, item); Changed(); }
        protected override void SetItem(int index, GridColumnSortInfo item) { base.SetItem(index, item); Changed(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed(); }
        protected override void ClearItems() { base.ClearItems(); Changed(); }
        private void Changed() { if (_view != null) _view.SortChanged(); }
    }

    /// <summary>
    /// Only FixedWidth is modelled here; the DevExpress OptionsColumn carries many more settings,
    /// such as AllowEdit.
    /// </summary>
    public class OptionsColumn
    {
        public bool FixedWidth { get; set; }
    }
}
